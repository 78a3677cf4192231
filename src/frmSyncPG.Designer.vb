<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSyncPG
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSyncPG))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CheckBox_DestPG = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DestLG = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SrcePG = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SrceLG = New System.Windows.Forms.CheckBox()
        Me.TextBox_Destination = New System.Windows.Forms.TextBox()
        Me.Textbox_Source = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SelectDest = New System.Windows.Forms.Button()
        Me.Browse = New System.Windows.Forms.Button()
        Me.SelectSource = New System.Windows.Forms.Button()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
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
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MsgText, 0, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ListBox1)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.Name = "ListBox1"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Name = "Panel1"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBox_DestPG)
        Me.Panel4.Controls.Add(Me.CheckBox_DestLG)
        Me.Panel4.Controls.Add(Me.CheckBox_SrcePG)
        Me.Panel4.Controls.Add(Me.CheckBox_SrceLG)
        Me.Panel4.Controls.Add(Me.TextBox_Destination)
        Me.Panel4.Controls.Add(Me.Textbox_Source)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'CheckBox_DestPG
        '
        resources.ApplyResources(Me.CheckBox_DestPG, "CheckBox_DestPG")
        Me.CheckBox_DestPG.Name = "CheckBox_DestPG"
        Me.CheckBox_DestPG.UseVisualStyleBackColor = True
        '
        'CheckBox_DestLG
        '
        resources.ApplyResources(Me.CheckBox_DestLG, "CheckBox_DestLG")
        Me.CheckBox_DestLG.Name = "CheckBox_DestLG"
        Me.CheckBox_DestLG.UseVisualStyleBackColor = True
        '
        'CheckBox_SrcePG
        '
        resources.ApplyResources(Me.CheckBox_SrcePG, "CheckBox_SrcePG")
        Me.CheckBox_SrcePG.Name = "CheckBox_SrcePG"
        Me.CheckBox_SrcePG.UseVisualStyleBackColor = True
        '
        'CheckBox_SrceLG
        '
        resources.ApplyResources(Me.CheckBox_SrceLG, "CheckBox_SrceLG")
        Me.CheckBox_SrceLG.Name = "CheckBox_SrceLG"
        Me.CheckBox_SrceLG.UseVisualStyleBackColor = True
        '
        'TextBox_Destination
        '
        resources.ApplyResources(Me.TextBox_Destination, "TextBox_Destination")
        Me.TextBox_Destination.Name = "TextBox_Destination"
        Me.TextBox_Destination.ReadOnly = True
        '
        'Textbox_Source
        '
        resources.ApplyResources(Me.Textbox_Source, "Textbox_Source")
        Me.Textbox_Source.Name = "Textbox_Source"
        Me.Textbox_Source.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.SelectDest)
        Me.Panel3.Controls.Add(Me.Browse)
        Me.Panel3.Controls.Add(Me.SelectSource)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'SelectDest
        '
        resources.ApplyResources(Me.SelectDest, "SelectDest")
        Me.SelectDest.Name = "SelectDest"
        Me.SelectDest.UseVisualStyleBackColor = True
        '
        'Browse
        '
        resources.ApplyResources(Me.Browse, "Browse")
        Me.Browse.Name = "Browse"
        Me.Browse.UseVisualStyleBackColor = True
        '
        'SelectSource
        '
        resources.ApplyResources(Me.SelectSource, "SelectSource")
        Me.SelectSource.Name = "SelectSource"
        Me.SelectSource.UseVisualStyleBackColor = True
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.TableLayoutPanel2.SetColumnSpan(Me.MsgText, 3)
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'frmSyncPG
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSyncPG"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents SelectSource As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SelectDest As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Destination As System.Windows.Forms.TextBox
    Friend WithEvents Textbox_Source As System.Windows.Forms.TextBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DestPG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DestLG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SrcePG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SrceLG As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
