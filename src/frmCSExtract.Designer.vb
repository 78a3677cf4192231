<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCSExtract
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCSExtract))
            Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
            Me.OK_Button = New System.Windows.Forms.Button()
            Me.Cancel_Button = New System.Windows.Forms.Button()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.extCustomSelect = New System.Windows.Forms.CheckBox()
            Me.extHandouts = New System.Windows.Forms.CheckBox()
            Me.extCase = New System.Windows.Forms.CheckBox()
            Me.extAssess = New System.Windows.Forms.CheckBox()
            Me.PicManual = New System.Windows.Forms.PictureBox()
            Me.PicHand = New System.Windows.Forms.PictureBox()
            Me.PicCase = New System.Windows.Forms.PictureBox()
            Me.PicEval = New System.Windows.Forms.PictureBox()
            Me.PictureBox1 = New System.Windows.Forms.PictureBox()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.TableLayoutPanel1.SuspendLayout()
            CType(Me.PicManual, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PicHand, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PicCase, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PicEval, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'TableLayoutPanel1
            '
            resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
            Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
            Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
            Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
            '
            'OK_Button
            '
            resources.ApplyResources(Me.OK_Button, "OK_Button")
            Me.OK_Button.Name = "OK_Button"
            '
            'Cancel_Button
            '
            resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
            Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Cancel_Button.Name = "Cancel_Button"
            '
            'Label1
            '
            resources.ApplyResources(Me.Label1, "Label1")
            Me.Label1.Name = "Label1"
            '
            'Label2
            '
            resources.ApplyResources(Me.Label2, "Label2")
            Me.Label2.Name = "Label2"
            '
            'extCustomSelect
            '
            resources.ApplyResources(Me.extCustomSelect, "extCustomSelect")
            Me.extCustomSelect.Name = "extCustomSelect"
            Me.extCustomSelect.UseVisualStyleBackColor = True
            '
            'extHandouts
            '
            resources.ApplyResources(Me.extHandouts, "extHandouts")
            Me.extHandouts.Name = "extHandouts"
            Me.extHandouts.UseVisualStyleBackColor = True
            '
            'extCase
            '
            resources.ApplyResources(Me.extCase, "extCase")
            Me.extCase.Name = "extCase"
            Me.extCase.UseVisualStyleBackColor = True
            '
            'extAssess
            '
            resources.ApplyResources(Me.extAssess, "extAssess")
            Me.extAssess.Name = "extAssess"
            Me.extAssess.UseVisualStyleBackColor = True
            '
            'PicManual
            '
            Me.PicManual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.PicManual.Image = My.Resources.Resources.LGP_Pencil
            resources.ApplyResources(Me.PicManual, "PicManual")
            Me.PicManual.Name = "PicManual"
            Me.PicManual.TabStop = False
            '
            'PicHand
            '
            Me.PicHand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.PicHand.Image = My.Resources.Resources.LGP_Handout
            resources.ApplyResources(Me.PicHand, "PicHand")
            Me.PicHand.Name = "PicHand"
            Me.PicHand.TabStop = False
            '
            'PicCase
            '
            Me.PicCase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.PicCase.Image = My.Resources.Resources.LGP_CaseStudy
            resources.ApplyResources(Me.PicCase, "PicCase")
            Me.PicCase.Name = "PicCase"
            Me.PicCase.TabStop = False
            '
            'PicEval
            '
            Me.PicEval.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.PicEval.Image = My.Resources.Resources.zRib_zLGPIconAssessment
            resources.ApplyResources(Me.PicEval, "PicEval")
            Me.PicEval.Name = "PicEval"
            Me.PicEval.TabStop = False
            '
            'PictureBox1
            '
            resources.ApplyResources(Me.PictureBox1, "PictureBox1")
            Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
            Me.PictureBox1.Name = "PictureBox1"
            Me.PictureBox1.TabStop = False
            '
            'frmCSExtract
            '
            Me.AcceptButton = Me.OK_Button
            resources.ApplyResources(Me, "$this")
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.CancelButton = Me.Cancel_Button
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.PictureBox1)
            Me.Controls.Add(Me.extCustomSelect)
            Me.Controls.Add(Me.extHandouts)
            Me.Controls.Add(Me.extCase)
            Me.Controls.Add(Me.TableLayoutPanel1)
            Me.Controls.Add(Me.extAssess)
            Me.Controls.Add(Me.PicEval)
            Me.Controls.Add(Me.PicManual)
            Me.Controls.Add(Me.PicCase)
            Me.Controls.Add(Me.PicHand)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "frmCSExtract"
            Me.TopMost = True
            Me.TableLayoutPanel1.ResumeLayout(False)
            CType(Me.PicManual, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PicHand, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PicCase, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PicEval, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents extCustomSelect As System.Windows.Forms.CheckBox
    Friend WithEvents extHandouts As System.Windows.Forms.CheckBox
    Friend WithEvents extCase As System.Windows.Forms.CheckBox
    Friend WithEvents extAssess As System.Windows.Forms.CheckBox
    Friend WithEvents PicManual As PictureBox
    Friend WithEvents PicHand As PictureBox
    Friend WithEvents PicCase As PictureBox
    Friend WithEvents PicEval As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
