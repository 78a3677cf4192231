<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLibrarianRegistrySelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLibrarianRegistrySelection))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButLibBoth = New System.Windows.Forms.RadioButton()
        Me.ButLibMaster = New System.Windows.Forms.RadioButton()
        Me.ButLibLocal = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButTypeSelfpaced = New System.Windows.Forms.RadioButton()
        Me.ButTypeVirtual = New System.Windows.Forms.RadioButton()
        Me.ButTypeClass = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButNo = New System.Windows.Forms.RadioButton()
        Me.ButYes = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Name = "Label1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButLibBoth)
        Me.GroupBox2.Controls.Add(Me.ButLibMaster)
        Me.GroupBox2.Controls.Add(Me.ButLibLocal)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ButLibBoth
        '
        resources.ApplyResources(Me.ButLibBoth, "ButLibBoth")
        Me.ButLibBoth.Name = "ButLibBoth"
        Me.ButLibBoth.UseVisualStyleBackColor = True
        '
        'ButLibMaster
        '
        resources.ApplyResources(Me.ButLibMaster, "ButLibMaster")
        Me.ButLibMaster.Name = "ButLibMaster"
        Me.ButLibMaster.UseVisualStyleBackColor = True
        '
        'ButLibLocal
        '
        resources.ApplyResources(Me.ButLibLocal, "ButLibLocal")
        Me.ButLibLocal.Checked = True
        Me.ButLibLocal.Name = "ButLibLocal"
        Me.ButLibLocal.TabStop = True
        Me.ButLibLocal.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButTypeSelfpaced)
        Me.GroupBox1.Controls.Add(Me.ButTypeVirtual)
        Me.GroupBox1.Controls.Add(Me.ButTypeClass)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ButTypeSelfpaced
        '
        resources.ApplyResources(Me.ButTypeSelfpaced, "ButTypeSelfpaced")
        Me.ButTypeSelfpaced.Name = "ButTypeSelfpaced"
        Me.ButTypeSelfpaced.UseVisualStyleBackColor = True
        '
        'ButTypeVirtual
        '
        resources.ApplyResources(Me.ButTypeVirtual, "ButTypeVirtual")
        Me.ButTypeVirtual.Name = "ButTypeVirtual"
        Me.ButTypeVirtual.UseVisualStyleBackColor = True
        '
        'ButTypeClass
        '
        resources.ApplyResources(Me.ButTypeClass, "ButTypeClass")
        Me.ButTypeClass.Checked = True
        Me.ButTypeClass.Name = "ButTypeClass"
        Me.ButTypeClass.TabStop = True
        Me.ButTypeClass.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButNo)
        Me.GroupBox3.Controls.Add(Me.ButYes)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ButNo
        '
        resources.ApplyResources(Me.ButNo, "ButNo")
        Me.ButNo.Name = "ButNo"
        Me.ButNo.TabStop = True
        Me.ButNo.UseVisualStyleBackColor = True
        '
        'ButYes
        '
        resources.ApplyResources(Me.ButYes, "ButYes")
        Me.ButYes.Checked = True
        Me.ButYes.Name = "ButYes"
        Me.ButYes.TabStop = True
        Me.ButYes.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Name = "Label2"
        '
        'frmLibrarianRegistrySelection
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLibrarianRegistrySelection"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ButLibBoth As RadioButton
    Friend WithEvents ButLibMaster As RadioButton
    Friend WithEvents ButLibLocal As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ButTypeSelfpaced As RadioButton
    Friend WithEvents ButTypeVirtual As RadioButton
    Friend WithEvents ButTypeClass As RadioButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ButNo As RadioButton
    Friend WithEvents ButYes As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
End Class
