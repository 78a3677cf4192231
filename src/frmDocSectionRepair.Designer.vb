<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocSectionRepair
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocSectionRepair))
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.OK_Button = New System.Windows.Forms.Button()
		Me.Cancel_Button = New System.Windows.Forms.Button()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.ListBox1 = New System.Windows.Forms.ListBox()
		Me.TextBox_Sections = New System.Windows.Forms.TextBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Panel3 = New System.Windows.Forms.Panel()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Button_Section4 = New System.Windows.Forms.Button()
		Me.Button_Section3 = New System.Windows.Forms.Button()
		Me.TextBox_Section4 = New System.Windows.Forms.TextBox()
		Me.TextBox_Section3 = New System.Windows.Forms.TextBox()
		Me.Button_Section2 = New System.Windows.Forms.Button()
		Me.Button_Section1 = New System.Windows.Forms.Button()
		Me.TextBox_Section2 = New System.Windows.Forms.TextBox()
		Me.TextBox_Section1 = New System.Windows.Forms.TextBox()
		Me.MsgText = New System.Windows.Forms.Label()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.TableLayoutPanel1.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TableLayoutPanel2.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.Panel3.SuspendLayout()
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
		Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
		Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 1)
		Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 1)
		Me.TableLayoutPanel2.Controls.Add(Me.MsgText, 0, 2)
		Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
		'
		'Panel1
		'
		Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
		Me.Panel1.Controls.Add(Me.RichTextBox1)
		Me.Panel1.Controls.Add(Me.Label1)
		resources.ApplyResources(Me.Panel1, "Panel1")
		Me.Panel1.Name = "Panel1"
		'
		'RichTextBox1
		'
		Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
		resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
		Me.RichTextBox1.Name = "RichTextBox1"
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.Name = "Label1"
		'
		'Panel2
		'
		resources.ApplyResources(Me.Panel2, "Panel2")
		Me.Panel2.Controls.Add(Me.TextBox1)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.ListBox1)
		Me.Panel2.Controls.Add(Me.TextBox_Sections)
		Me.Panel2.Controls.Add(Me.Label2)
		Me.Panel2.Name = "Panel2"
		'
		'TextBox1
		'
		resources.ApplyResources(Me.TextBox1, "TextBox1")
		Me.TextBox1.Name = "TextBox1"
		'
		'Label4
		'
		resources.ApplyResources(Me.Label4, "Label4")
		Me.Label4.Name = "Label4"
		'
		'ListBox1
		'
		Me.ListBox1.FormattingEnabled = True
		resources.ApplyResources(Me.ListBox1, "ListBox1")
		Me.ListBox1.Name = "ListBox1"
		'
		'TextBox_Sections
		'
		resources.ApplyResources(Me.TextBox_Sections, "TextBox_Sections")
		Me.TextBox_Sections.Name = "TextBox_Sections"
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.Name = "Label2"
		'
		'Panel3
		'
		Me.Panel3.Controls.Add(Me.Label3)
		Me.Panel3.Controls.Add(Me.Button_Section4)
		Me.Panel3.Controls.Add(Me.Button_Section3)
		Me.Panel3.Controls.Add(Me.TextBox_Section4)
		Me.Panel3.Controls.Add(Me.TextBox_Section3)
		Me.Panel3.Controls.Add(Me.Button_Section2)
		Me.Panel3.Controls.Add(Me.Button_Section1)
		Me.Panel3.Controls.Add(Me.TextBox_Section2)
		Me.Panel3.Controls.Add(Me.TextBox_Section1)
		resources.ApplyResources(Me.Panel3, "Panel3")
		Me.Panel3.Name = "Panel3"
		'
		'Label3
		'
		resources.ApplyResources(Me.Label3, "Label3")
		Me.Label3.Name = "Label3"
		'
		'Button_Section4
		'
		resources.ApplyResources(Me.Button_Section4, "Button_Section4")
		Me.Button_Section4.Name = "Button_Section4"
		Me.Button_Section4.UseVisualStyleBackColor = True
		'
		'Button_Section3
		'
		resources.ApplyResources(Me.Button_Section3, "Button_Section3")
		Me.Button_Section3.Name = "Button_Section3"
		Me.Button_Section3.UseVisualStyleBackColor = True
		'
		'TextBox_Section4
		'
		resources.ApplyResources(Me.TextBox_Section4, "TextBox_Section4")
		Me.TextBox_Section4.Name = "TextBox_Section4"
		Me.TextBox_Section4.ReadOnly = True
		'
		'TextBox_Section3
		'
		resources.ApplyResources(Me.TextBox_Section3, "TextBox_Section3")
		Me.TextBox_Section3.Name = "TextBox_Section3"
		Me.TextBox_Section3.ReadOnly = True
		'
		'Button_Section2
		'
		resources.ApplyResources(Me.Button_Section2, "Button_Section2")
		Me.Button_Section2.Name = "Button_Section2"
		Me.Button_Section2.UseVisualStyleBackColor = True
		'
		'Button_Section1
		'
		resources.ApplyResources(Me.Button_Section1, "Button_Section1")
		Me.Button_Section1.Name = "Button_Section1"
		Me.Button_Section1.UseVisualStyleBackColor = True
		'
		'TextBox_Section2
		'
		resources.ApplyResources(Me.TextBox_Section2, "TextBox_Section2")
		Me.TextBox_Section2.Name = "TextBox_Section2"
		Me.TextBox_Section2.ReadOnly = True
		'
		'TextBox_Section1
		'
		resources.ApplyResources(Me.TextBox_Section1, "TextBox_Section1")
		Me.TextBox_Section1.Name = "TextBox_Section1"
		Me.TextBox_Section1.ReadOnly = True
		'
		'MsgText
		'
		resources.ApplyResources(Me.MsgText, "MsgText")
		Me.TableLayoutPanel2.SetColumnSpan(Me.MsgText, 2)
		Me.MsgText.ForeColor = System.Drawing.Color.Blue
		Me.MsgText.Name = "MsgText"
		'
		'frmDocSectionRepair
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
		Me.MinimizeBox = False
		Me.Name = "frmDocSectionRepair"
		Me.TableLayoutPanel1.ResumeLayout(False)
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TableLayoutPanel2.ResumeLayout(False)
		Me.TableLayoutPanel2.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.Panel3.ResumeLayout(False)
		Me.Panel3.PerformLayout()
		Me.ResumeLayout(False)

    End Sub
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents OK_Button As System.Windows.Forms.Button
	Friend WithEvents Cancel_Button As System.Windows.Forms.Button
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button_Section2 As System.Windows.Forms.Button
    Friend WithEvents Button_Section1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Section2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Section1 As System.Windows.Forms.TextBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_Section4 As System.Windows.Forms.Button
    Friend WithEvents Button_Section3 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Section4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Section3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sections As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
