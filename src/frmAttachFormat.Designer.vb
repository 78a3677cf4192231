<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttachFormat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttachFormat))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button_Orient_Landscape = New System.Windows.Forms.RadioButton()
        Me.Button_Orient_Portrait = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button_Column_Three = New System.Windows.Forms.RadioButton()
        Me.Button_Column_Two = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Virtual = New System.Windows.Forms.CheckBox()
        Me.Button_Type_Participant = New System.Windows.Forms.RadioButton()
        Me.Button_Type_Facilitator = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_CollName = New System.Windows.Forms.ComboBox()
        Me.Button_Collection_Custom = New System.Windows.Forms.RadioButton()
        Me.Button_Collection_Default = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.VideoHelpIcon = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button_Orient_Landscape)
        Me.GroupBox5.Controls.Add(Me.Button_Orient_Portrait)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Button_Orient_Landscape
        '
        resources.ApplyResources(Me.Button_Orient_Landscape, "Button_Orient_Landscape")
        Me.Button_Orient_Landscape.Name = "Button_Orient_Landscape"
        Me.Button_Orient_Landscape.UseVisualStyleBackColor = True
        '
        'Button_Orient_Portrait
        '
        resources.ApplyResources(Me.Button_Orient_Portrait, "Button_Orient_Portrait")
        Me.Button_Orient_Portrait.Checked = True
        Me.Button_Orient_Portrait.Name = "Button_Orient_Portrait"
        Me.Button_Orient_Portrait.TabStop = True
        Me.Button_Orient_Portrait.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button_Column_Three)
        Me.GroupBox3.Controls.Add(Me.Button_Column_Two)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'Button_Column_Three
        '
        resources.ApplyResources(Me.Button_Column_Three, "Button_Column_Three")
        Me.Button_Column_Three.Name = "Button_Column_Three"
        Me.Button_Column_Three.UseVisualStyleBackColor = True
        '
        'Button_Column_Two
        '
        resources.ApplyResources(Me.Button_Column_Two, "Button_Column_Two")
        Me.Button_Column_Two.Name = "Button_Column_Two"
        Me.Button_Column_Two.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_Virtual)
        Me.GroupBox2.Controls.Add(Me.Button_Type_Participant)
        Me.GroupBox2.Controls.Add(Me.Button_Type_Facilitator)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'CheckBox_Virtual
        '
        resources.ApplyResources(Me.CheckBox_Virtual, "CheckBox_Virtual")
        Me.CheckBox_Virtual.Name = "CheckBox_Virtual"
        Me.CheckBox_Virtual.UseVisualStyleBackColor = True
        '
        'Button_Type_Participant
        '
        resources.ApplyResources(Me.Button_Type_Participant, "Button_Type_Participant")
        Me.Button_Type_Participant.Name = "Button_Type_Participant"
        Me.Button_Type_Participant.UseVisualStyleBackColor = True
        '
        'Button_Type_Facilitator
        '
        resources.ApplyResources(Me.Button_Type_Facilitator, "Button_Type_Facilitator")
        Me.Button_Type_Facilitator.Name = "Button_Type_Facilitator"
        Me.Button_Type_Facilitator.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.RichTextBox1)
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox_CollName)
        Me.GroupBox6.Controls.Add(Me.Button_Collection_Custom)
        Me.GroupBox6.Controls.Add(Me.Button_Collection_Default)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'ComboBox_CollName
        '
        resources.ApplyResources(Me.ComboBox_CollName, "ComboBox_CollName")
        Me.ComboBox_CollName.FormattingEnabled = True
        Me.ComboBox_CollName.Name = "ComboBox_CollName"
        '
        'Button_Collection_Custom
        '
        resources.ApplyResources(Me.Button_Collection_Custom, "Button_Collection_Custom")
        Me.Button_Collection_Custom.Name = "Button_Collection_Custom"
        Me.Button_Collection_Custom.UseVisualStyleBackColor = True
        '
        'Button_Collection_Default
        '
        resources.ApplyResources(Me.Button_Collection_Default, "Button_Collection_Default")
        Me.Button_Collection_Default.Checked = True
        Me.Button_Collection_Default.Name = "Button_Collection_Default"
        Me.Button_Collection_Default.TabStop = True
        Me.Button_Collection_Default.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel3, 4)
        Me.Panel3.Controls.Add(Me.MsgText)
        Me.Panel3.Name = "Panel3"
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'VideoHelpIcon
        '
        resources.ApplyResources(Me.VideoHelpIcon, "VideoHelpIcon")
        Me.VideoHelpIcon.Image = My.Resources.Resources.LGP_Help_Video
        Me.VideoHelpIcon.Name = "VideoHelpIcon"
        Me.VideoHelpIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VideoHelpIcon, resources.GetString("VideoHelpIcon.ToolTip"))
        '
        'frmAttachFormat
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.VideoHelpIcon)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAttachFormat"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button_Type_Participant As RadioButton
    Friend WithEvents Button_Type_Facilitator As RadioButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button_Column_Three As RadioButton
    Friend WithEvents Button_Column_Two As RadioButton
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button_Orient_Landscape As RadioButton
    Friend WithEvents Button_Orient_Portrait As RadioButton
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents ComboBox_CollName As ComboBox
    Friend WithEvents Button_Collection_Custom As RadioButton
    Friend WithEvents Button_Collection_Default As RadioButton
    Friend WithEvents MsgText As Label
    Friend WithEvents VideoHelpIcon As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CheckBox_Virtual As CheckBox
    Friend WithEvents ToolTip1 As ToolTip
End Class
