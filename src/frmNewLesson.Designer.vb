<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewLesson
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
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.NbrAdding = New System.Windows.Forms.Label()
        Me.AddLesson_No = New System.Windows.Forms.RadioButton()
        Me.AddLesson_Yes = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lesson_Objective = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lesson_Minute = New System.Windows.Forms.TextBox()
        Me.Lesson_Hour = New System.Windows.Forms.TextBox()
        Me.Lesson_Name = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LGProLogo
        '
        Me.LGProLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LGProLogo.Image = My.Resources.LGP_Plus_Small1
        Me.LGProLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LGProLogo.Location = New System.Drawing.Point(15, 579)
        Me.LGProLogo.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(174, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 18
        Me.LGProLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProLogo, "Click for ""how to"" help with this form.")
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(264, 568)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 56)
        Me.TableLayoutPanel1.TabIndex = 17
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.OK_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OK_Button.Location = New System.Drawing.Point(6, 6)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(134, 44)
        Me.OK_Button.TabIndex = 7
        Me.OK_Button.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.OK_Button, "Based on the form's content, changes are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "applied to t" &
        "he guidebook and the form closes.")
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cancel_Button.Location = New System.Drawing.Point(152, 6)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(134, 44)
        Me.Cancel_Button.TabIndex = 8
        Me.Cancel_Button.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, "Closes this form without any further actions.")
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'NbrAdding
        '
        Me.NbrAdding.AutoSize = True
        Me.NbrAdding.Location = New System.Drawing.Point(317, 299)
        Me.NbrAdding.Name = "NbrAdding"
        Me.NbrAdding.Size = New System.Drawing.Size(173, 25)
        Me.NbrAdding.TabIndex = 0
        Me.NbrAdding.Text = "Adding 1 Lesson"
        '
        'AddLesson_No
        '
        Me.AddLesson_No.AutoSize = True
        Me.AddLesson_No.Location = New System.Drawing.Point(105, 295)
        Me.AddLesson_No.Name = "AddLesson_No"
        Me.AddLesson_No.Size = New System.Drawing.Size(70, 29)
        Me.AddLesson_No.TabIndex = 6
        Me.AddLesson_No.Text = "No"
        Me.ToolTip1.SetToolTip(Me.AddLesson_No, "You can add more than one lesson" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at a time. We recommend " &
        "giving each" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a unique name.")
        Me.AddLesson_No.UseVisualStyleBackColor = True
        '
        'AddLesson_Yes
        '
        Me.AddLesson_Yes.AutoSize = True
        Me.AddLesson_Yes.Location = New System.Drawing.Point(6, 295)
        Me.AddLesson_Yes.Name = "AddLesson_Yes"
        Me.AddLesson_Yes.Size = New System.Drawing.Size(81, 29)
        Me.AddLesson_Yes.TabIndex = 5
        Me.AddLesson_Yes.Text = "Yes"
        Me.ToolTip1.SetToolTip(Me.AddLesson_Yes, "You can add more than one lesson" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at a time. We recommend " &
        "giving each" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a unique name.")
        Me.AddLesson_Yes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1, 258)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(267, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Add Another Lesson Now?"
        Me.ToolTip1.SetToolTip(Me.Label4, "You can add more than one lesson" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at a time. We recommend " &
        "giving each" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a unique name.")
        '
        'Lesson_Objective
        '
        Me.Lesson_Objective.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lesson_Objective.Location = New System.Drawing.Point(6, 61)
        Me.Lesson_Objective.Name = "Lesson_Objective"
        Me.Lesson_Objective.Size = New System.Drawing.Size(514, 81)
        Me.Lesson_Objective.TabIndex = 2
        Me.Lesson_Objective.Text = "{Lesson Objective}"
        Me.ToolTip1.SetToolTip(Me.Lesson_Objective, "Preference setting of automatically inserting a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lesson obje" &
        "ctive block is required for this to work.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(357, 25)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "What is the objective of this lesson?"
        Me.ToolTip1.SetToolTip(Me.Label3, "Preference setting of automatically inserting a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lesson obje" &
        "ctive block is required for this to work.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(489, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Double click in the textboxes to clear the prompts."
        '
        'Lesson_Minute
        '
        Me.Lesson_Minute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lesson_Minute.Location = New System.Drawing.Point(57, 202)
        Me.Lesson_Minute.Name = "Lesson_Minute"
        Me.Lesson_Minute.Size = New System.Drawing.Size(45, 31)
        Me.Lesson_Minute.TabIndex = 4
        Me.Lesson_Minute.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Lesson_Minute, "Preference setting of automatically inserting a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lesson time " &
        "block is required for this to work.")
        '
        'Lesson_Hour
        '
        Me.Lesson_Hour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lesson_Hour.Location = New System.Drawing.Point(6, 202)
        Me.Lesson_Hour.Name = "Lesson_Hour"
        Me.Lesson_Hour.Size = New System.Drawing.Size(45, 31)
        Me.Lesson_Hour.TabIndex = 3
        Me.Lesson_Hour.Text = "hh"
        Me.ToolTip1.SetToolTip(Me.Lesson_Hour, "Preference setting of automatically inserting a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lesson time " &
        "block is required for this to work.")
        '
        'Lesson_Name
        '
        Me.Lesson_Name.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lesson_Name.Location = New System.Drawing.Point(12, 48)
        Me.Lesson_Name.Name = "Lesson_Name"
        Me.Lesson_Name.Size = New System.Drawing.Size(400, 31)
        Me.Lesson_Name.TabIndex = 1
        Me.Lesson_Name.Text = "{New Lesson Name}"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(405, 25)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "What is the time estimate for this lesson?"
        Me.ToolTip1.SetToolTip(Me.Label7, "Preference setting of automatically inserting a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lesson time " &
        "block is required for this to work.")
        '
        'MsgText
        '
        Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MsgText.Location = New System.Drawing.Point(15, 494)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(536, 64)
        Me.MsgText.TabIndex = 0
        Me.MsgText.Text = "111" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 385)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Optional Controls"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "These controls are available when the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Module/Lesson Assistant " &
        "preference is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set to allow.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Lesson_Objective)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.NbrAdding)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Lesson_Minute)
        Me.GroupBox2.Controls.Add(Me.AddLesson_No)
        Me.GroupBox2.Controls.Add(Me.AddLesson_Yes)
        Me.GroupBox2.Controls.Add(Me.Lesson_Hour)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(531, 337)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        '
        'frmNewLesson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(571, 634)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lesson_Name)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewLesson"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add a New Lesson"
        Me.TopMost = True
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents NbrAdding As System.Windows.Forms.Label
    Friend WithEvents AddLesson_No As System.Windows.Forms.RadioButton
    Friend WithEvents AddLesson_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lesson_Objective As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lesson_Minute As System.Windows.Forms.TextBox
    Friend WithEvents Lesson_Hour As System.Windows.Forms.TextBox
    Friend WithEvents Lesson_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
