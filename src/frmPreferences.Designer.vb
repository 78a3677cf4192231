<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreferences))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.WrittenHelpLogo = New System.Windows.Forms.PictureBox()
        Me.MsgText2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DesignerSettings = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Scale_Measure = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Scale_Amount = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Col2Heading = New System.Windows.Forms.TextBox()
        Me.Col3Heading = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Path_LogoFile = New System.Windows.Forms.TextBox()
        Me.Path_Collection = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RevisionDate_Text = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_Collection = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Copyright_Text = New System.Windows.Forms.TextBox()
        Me.Button_Logo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_objFGOnly = New System.Windows.Forms.CheckBox()
        Me.CheckBox_timeFGOnly = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Copyright = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ObjectiveBlock = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Borders = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SyncPageRefs = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Revision = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Updates = New System.Windows.Forms.CheckBox()
        Me.CheckBox_OddPage = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LessonColumnBorders = New System.Windows.Forms.CheckBox()
        Me.CheckBox_TimeBlock = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_Restart = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Absolute = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Sequential = New System.Windows.Forms.RadioButton()
        Me.EventLog1 = New System.Diagnostics.EventLog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DesignerSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'WrittenHelpLogo
        '
        resources.ApplyResources(Me.WrittenHelpLogo, "WrittenHelpLogo")
        Me.WrittenHelpLogo.Image = Global.DrateVel.My.Resources.Resources.LGP_Plus_Small1
        Me.WrittenHelpLogo.Name = "WrittenHelpLogo"
        Me.WrittenHelpLogo.TabStop = False
        '
        'MsgText2
        '
        resources.ApplyResources(Me.MsgText2, "MsgText2")
        Me.MsgText2.ForeColor = System.Drawing.Color.Blue
        Me.MsgText2.Name = "MsgText2"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.DesignerSettings)
        Me.Panel4.Controls.Add(Me.GroupBox5)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Name = "Panel4"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'DesignerSettings
        '
        Me.DesignerSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DesignerSettings.Image = Global.DrateVel.My.Resources.Resources.LGPro_Designer
        resources.ApplyResources(Me.DesignerSettings, "DesignerSettings")
        Me.DesignerSettings.Name = "DesignerSettings"
        Me.DesignerSettings.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Scale_Measure)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Scale_Amount)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Scale_Measure
        '
        resources.ApplyResources(Me.Scale_Measure, "Scale_Measure")
        Me.Scale_Measure.Name = "Scale_Measure"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Scale_Amount
        '
        resources.ApplyResources(Me.Scale_Amount, "Scale_Amount")
        Me.Scale_Amount.Name = "Scale_Amount"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Col2Heading)
        Me.GroupBox2.Controls.Add(Me.Col3Heading)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Col2Heading
        '
        resources.ApplyResources(Me.Col2Heading, "Col2Heading")
        Me.Col2Heading.Name = "Col2Heading"
        '
        'Col3Heading
        '
        resources.ApplyResources(Me.Col3Heading, "Col3Heading")
        Me.Col3Heading.Name = "Col3Heading"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Path_LogoFile)
        Me.GroupBox4.Controls.Add(Me.Path_Collection)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.RevisionDate_Text)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Button_Collection)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Copyright_Text)
        Me.GroupBox4.Controls.Add(Me.Button_Logo)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Path_LogoFile
        '
        resources.ApplyResources(Me.Path_LogoFile, "Path_LogoFile")
        Me.Path_LogoFile.Name = "Path_LogoFile"
        '
        'Path_Collection
        '
        resources.ApplyResources(Me.Path_Collection, "Path_Collection")
        Me.Path_Collection.Name = "Path_Collection"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'RevisionDate_Text
        '
        resources.ApplyResources(Me.RevisionDate_Text, "RevisionDate_Text")
        Me.RevisionDate_Text.Name = "RevisionDate_Text"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Button_Collection
        '
        resources.ApplyResources(Me.Button_Collection, "Button_Collection")
        Me.Button_Collection.Name = "Button_Collection"
        Me.Button_Collection.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Copyright_Text
        '
        resources.ApplyResources(Me.Copyright_Text, "Copyright_Text")
        Me.Copyright_Text.Name = "Copyright_Text"
        '
        'Button_Logo
        '
        resources.ApplyResources(Me.Button_Logo, "Button_Logo")
        Me.Button_Logo.Name = "Button_Logo"
        Me.Button_Logo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.CheckBox_objFGOnly)
        Me.GroupBox3.Controls.Add(Me.CheckBox_timeFGOnly)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Copyright)
        Me.GroupBox3.Controls.Add(Me.CheckBox_ObjectiveBlock)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Borders)
        Me.GroupBox3.Controls.Add(Me.CheckBox_SyncPageRefs)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Revision)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Updates)
        Me.GroupBox3.Controls.Add(Me.CheckBox_OddPage)
        Me.GroupBox3.Controls.Add(Me.CheckBox_LessonColumnBorders)
        Me.GroupBox3.Controls.Add(Me.CheckBox_TimeBlock)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckBox_objFGOnly
        '
        resources.ApplyResources(Me.CheckBox_objFGOnly, "CheckBox_objFGOnly")
        Me.CheckBox_objFGOnly.Checked = True
        Me.CheckBox_objFGOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_objFGOnly.Name = "CheckBox_objFGOnly"
        Me.CheckBox_objFGOnly.UseVisualStyleBackColor = True
        '
        'CheckBox_timeFGOnly
        '
        resources.ApplyResources(Me.CheckBox_timeFGOnly, "CheckBox_timeFGOnly")
        Me.CheckBox_timeFGOnly.Checked = True
        Me.CheckBox_timeFGOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_timeFGOnly.Name = "CheckBox_timeFGOnly"
        Me.CheckBox_timeFGOnly.UseVisualStyleBackColor = True
        '
        'CheckBox_Copyright
        '
        resources.ApplyResources(Me.CheckBox_Copyright, "CheckBox_Copyright")
        Me.CheckBox_Copyright.Checked = True
        Me.CheckBox_Copyright.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Copyright.Name = "CheckBox_Copyright"
        Me.CheckBox_Copyright.UseVisualStyleBackColor = True
        '
        'CheckBox_ObjectiveBlock
        '
        resources.ApplyResources(Me.CheckBox_ObjectiveBlock, "CheckBox_ObjectiveBlock")
        Me.CheckBox_ObjectiveBlock.Name = "CheckBox_ObjectiveBlock"
        Me.CheckBox_ObjectiveBlock.UseVisualStyleBackColor = True
        '
        'CheckBox_Borders
        '
        resources.ApplyResources(Me.CheckBox_Borders, "CheckBox_Borders")
        Me.CheckBox_Borders.Name = "CheckBox_Borders"
        Me.CheckBox_Borders.UseVisualStyleBackColor = True
        '
        'CheckBox_SyncPageRefs
        '
        resources.ApplyResources(Me.CheckBox_SyncPageRefs, "CheckBox_SyncPageRefs")
        Me.CheckBox_SyncPageRefs.Name = "CheckBox_SyncPageRefs"
        Me.CheckBox_SyncPageRefs.UseVisualStyleBackColor = True
        '
        'CheckBox_Revision
        '
        Me.CheckBox_Revision.Checked = True
        Me.CheckBox_Revision.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox_Revision, "CheckBox_Revision")
        Me.CheckBox_Revision.Name = "CheckBox_Revision"
        Me.CheckBox_Revision.UseVisualStyleBackColor = True
        '
        'CheckBox_Updates
        '
        Me.CheckBox_Updates.Checked = True
        Me.CheckBox_Updates.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox_Updates, "CheckBox_Updates")
        Me.CheckBox_Updates.Name = "CheckBox_Updates"
        Me.CheckBox_Updates.UseVisualStyleBackColor = True
        '
        'CheckBox_OddPage
        '
        resources.ApplyResources(Me.CheckBox_OddPage, "CheckBox_OddPage")
        Me.CheckBox_OddPage.Name = "CheckBox_OddPage"
        Me.CheckBox_OddPage.UseVisualStyleBackColor = True
        '
        'CheckBox_LessonColumnBorders
        '
        Me.CheckBox_LessonColumnBorders.Checked = True
        Me.CheckBox_LessonColumnBorders.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox_LessonColumnBorders, "CheckBox_LessonColumnBorders")
        Me.CheckBox_LessonColumnBorders.Name = "CheckBox_LessonColumnBorders"
        Me.CheckBox_LessonColumnBorders.UseVisualStyleBackColor = True
        '
        'CheckBox_TimeBlock
        '
        resources.ApplyResources(Me.CheckBox_TimeBlock, "CheckBox_TimeBlock")
        Me.CheckBox_TimeBlock.Name = "CheckBox_TimeBlock"
        Me.CheckBox_TimeBlock.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.RadioButton_Restart)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Absolute)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Sequential)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadioButton_Restart
        '
        resources.ApplyResources(Me.RadioButton_Restart, "RadioButton_Restart")
        Me.RadioButton_Restart.Name = "RadioButton_Restart"
        Me.RadioButton_Restart.UseVisualStyleBackColor = True
        '
        'RadioButton_Absolute
        '
        resources.ApplyResources(Me.RadioButton_Absolute, "RadioButton_Absolute")
        Me.RadioButton_Absolute.Name = "RadioButton_Absolute"
        Me.RadioButton_Absolute.UseVisualStyleBackColor = True
        '
        'RadioButton_Sequential
        '
        resources.ApplyResources(Me.RadioButton_Sequential, "RadioButton_Sequential")
        Me.RadioButton_Sequential.Checked = True
        Me.RadioButton_Sequential.Name = "RadioButton_Sequential"
        Me.RadioButton_Sequential.TabStop = True
        Me.RadioButton_Sequential.UseVisualStyleBackColor = True
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'frmPreferences
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.MsgText2)
        Me.Controls.Add(Me.WrittenHelpLogo)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmPreferences"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DesignerSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents WrittenHelpLogo As System.Windows.Forms.PictureBox
    Friend WithEvents MsgText2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Scale_Measure As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Scale_Amount As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Col2Heading As System.Windows.Forms.TextBox
    Friend WithEvents Col3Heading As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Path_LogoFile As System.Windows.Forms.TextBox
    Friend WithEvents Path_Collection As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RevisionDate_Text As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_Collection As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Copyright_Text As System.Windows.Forms.TextBox
    Friend WithEvents Button_Logo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Copyright As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ObjectiveBlock As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Borders As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SyncPageRefs As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Revision As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Updates As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_OddPage As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LessonColumnBorders As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TimeBlock As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Restart As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Absolute As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Sequential As System.Windows.Forms.RadioButton
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DesignerSettings As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox_objFGOnly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_timeFGOnly As System.Windows.Forms.CheckBox
End Class
