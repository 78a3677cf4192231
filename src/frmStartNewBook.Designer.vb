<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartNewBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartNewBook))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.WrittenHelpLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_CourseID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_ProgramName = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button_Type_Reference = New System.Windows.Forms.RadioButton()
        Me.CheckBox_ContentPart = New System.Windows.Forms.CheckBox()
        Me.Button_Type_Participant = New System.Windows.Forms.RadioButton()
        Me.Button_Type_Facilitator = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Col3Heading = New System.Windows.Forms.TextBox()
        Me.Button_Column_Three = New System.Windows.Forms.RadioButton()
        Me.Button_Column_Two = New System.Windows.Forms.RadioButton()
        Me.Col2Heading = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button_Print_2Sided = New System.Windows.Forms.RadioButton()
        Me.Button_Print_1Sided = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button_Collection_Express = New System.Windows.Forms.RadioButton()
        Me.ComboBox_CollName = New System.Windows.Forms.ComboBox()
        Me.Button_Collection_Custom = New System.Windows.Forms.RadioButton()
        Me.Button_Collection_Default = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button_Preferences = New System.Windows.Forms.Button()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VideoHelpIcon = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel5.SuspendLayout()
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
        Me.ToolTip1.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, resources.GetString("Cancel_Button.ToolTip"))
        '
        'WrittenHelpLogo
        '
        resources.ApplyResources(Me.WrittenHelpLogo, "WrittenHelpLogo")
        Me.WrittenHelpLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.WrittenHelpLogo.Name = "WrittenHelpLogo"
        Me.WrittenHelpLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WrittenHelpLogo, resources.GetString("WrittenHelpLogo.ToolTip"))
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_CourseID)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_ProgramName)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBox_CourseID
        '
        resources.ApplyResources(Me.TextBox_CourseID, "TextBox_CourseID")
        Me.TextBox_CourseID.Name = "TextBox_CourseID"
        Me.ToolTip1.SetToolTip(Me.TextBox_CourseID, resources.GetString("TextBox_CourseID.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBox_ProgramName
        '
        resources.ApplyResources(Me.TextBox_ProgramName, "TextBox_ProgramName")
        Me.TextBox_ProgramName.Name = "TextBox_ProgramName"
        Me.ToolTip1.SetToolTip(Me.TextBox_ProgramName, resources.GetString("TextBox_ProgramName.ToolTip"))
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button_Type_Reference)
        Me.GroupBox2.Controls.Add(Me.CheckBox_ContentPart)
        Me.GroupBox2.Controls.Add(Me.Button_Type_Participant)
        Me.GroupBox2.Controls.Add(Me.Button_Type_Facilitator)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'Button_Type_Reference
        '
        resources.ApplyResources(Me.Button_Type_Reference, "Button_Type_Reference")
        Me.Button_Type_Reference.Name = "Button_Type_Reference"
        Me.Button_Type_Reference.UseVisualStyleBackColor = True
        '
        'CheckBox_ContentPart
        '
        resources.ApplyResources(Me.CheckBox_ContentPart, "CheckBox_ContentPart")
        Me.CheckBox_ContentPart.Name = "CheckBox_ContentPart"
        Me.CheckBox_ContentPart.UseVisualStyleBackColor = True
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
        Me.Button_Type_Facilitator.Checked = True
        Me.Button_Type_Facilitator.Name = "Button_Type_Facilitator"
        Me.Button_Type_Facilitator.TabStop = True
        Me.Button_Type_Facilitator.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Col3Heading)
        Me.GroupBox3.Controls.Add(Me.Button_Column_Three)
        Me.GroupBox3.Controls.Add(Me.Button_Column_Two)
        Me.GroupBox3.Controls.Add(Me.Col2Heading)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Col3Heading
        '
        resources.ApplyResources(Me.Col3Heading, "Col3Heading")
        Me.Col3Heading.Name = "Col3Heading"
        '
        'Button_Column_Three
        '
        resources.ApplyResources(Me.Button_Column_Three, "Button_Column_Three")
        Me.Button_Column_Three.Checked = True
        Me.Button_Column_Three.Name = "Button_Column_Three"
        Me.Button_Column_Three.TabStop = True
        Me.Button_Column_Three.UseVisualStyleBackColor = True
        '
        'Button_Column_Two
        '
        resources.ApplyResources(Me.Button_Column_Two, "Button_Column_Two")
        Me.Button_Column_Two.Name = "Button_Column_Two"
        Me.Button_Column_Two.UseVisualStyleBackColor = True
        '
        'Col2Heading
        '
        resources.ApplyResources(Me.Col2Heading, "Col2Heading")
        Me.Col2Heading.Name = "Col2Heading"
        '
        'Panel6
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel6, 2)
        Me.Panel6.Controls.Add(Me.GroupBox8)
        Me.Panel6.Controls.Add(Me.GroupBox6)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button_Print_2Sided)
        Me.GroupBox8.Controls.Add(Me.Button_Print_1Sided)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'Button_Print_2Sided
        '
        resources.ApplyResources(Me.Button_Print_2Sided, "Button_Print_2Sided")
        Me.Button_Print_2Sided.Checked = True
        Me.Button_Print_2Sided.Name = "Button_Print_2Sided"
        Me.Button_Print_2Sided.TabStop = True
        Me.Button_Print_2Sided.UseVisualStyleBackColor = True
        '
        'Button_Print_1Sided
        '
        resources.ApplyResources(Me.Button_Print_1Sided, "Button_Print_1Sided")
        Me.Button_Print_1Sided.Name = "Button_Print_1Sided"
        Me.Button_Print_1Sided.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.ComboBox_CollName)
        Me.GroupBox6.Controls.Add(Me.Button_Collection_Custom)
        Me.GroupBox6.Controls.Add(Me.Button_Collection_Default)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button_Collection_Express)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Button_Collection_Express
        '
        resources.ApplyResources(Me.Button_Collection_Express, "Button_Collection_Express")
        Me.Button_Collection_Express.Name = "Button_Collection_Express"
        Me.Button_Collection_Express.UseVisualStyleBackColor = True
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
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Controls.Add(Me.Button_Preferences)
        Me.Panel5.Controls.Add(Me.MsgText)
        Me.Panel5.Name = "Panel5"
        '
        'Button_Preferences
        '
        resources.ApplyResources(Me.Button_Preferences, "Button_Preferences")
        Me.Button_Preferences.Name = "Button_Preferences"
        Me.ToolTip1.SetToolTip(Me.Button_Preferences, resources.GetString("Button_Preferences.ToolTip"))
        Me.Button_Preferences.UseVisualStyleBackColor = True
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
        'frmStartNewBook
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.VideoHelpIcon)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.WrittenHelpLogo)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmStartNewBook"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents WrittenHelpLogo As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_ProgramName As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_ContentPart As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Type_Participant As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Type_Facilitator As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Column_Three As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Column_Two As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_CollName As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Collection_Custom As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Collection_Express As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Collection_Default As System.Windows.Forms.RadioButton
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Print_2Sided As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Print_1Sided As System.Windows.Forms.RadioButton
    Friend WithEvents Col3Heading As System.Windows.Forms.TextBox
    Friend WithEvents Col2Heading As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Preferences As System.Windows.Forms.Button
    Friend WithEvents TextBox_CourseID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Type_Reference As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents VideoHelpIcon As System.Windows.Forms.PictureBox
End Class
