<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesignGuide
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
        Me.MsgText = New System.Windows.Forms.Label()
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.LO_Box = New System.Windows.Forms.RichTextBox()
        Me.D2_Button = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LGProSave = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.D6_Button = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.D1_Button = New System.Windows.Forms.RadioButton()
        Me.D5_Button = New System.Windows.Forms.RadioButton()
        Me.D4_Button = New System.Windows.Forms.RadioButton()
        Me.StructureBox = New System.Windows.Forms.RichTextBox()
        Me.D3_Button = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Help_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LGProSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MsgText
        '
        Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MsgText.Location = New System.Drawing.Point(203, 614)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(561, 50)
        Me.MsgText.TabIndex = 16
        Me.MsgText.Text = "111" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LGProLogo
        '
        Me.LGProLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LGProLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LGProLogo.Location = New System.Drawing.Point(17, 619)
        Me.LGProLogo.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(174, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 18
        Me.LGProLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProLogo, "Click for ""how to"" help with this form.")
        '
        'LO_Box
        '
        Me.LO_Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO_Box.Location = New System.Drawing.Point(614, 92)
        Me.LO_Box.Name = "LO_Box"
        Me.LO_Box.Size = New System.Drawing.Size(400, 371)
        Me.LO_Box.TabIndex = 4
        Me.LO_Box.Text = ""
        Me.ToolTip1.SetToolTip(Me.LO_Box, "Optionally, add a Module Goal and Lesson Time. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double-click th" & _
        "e curly bracket ""{"" to select the item. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click Instructions button" & _
        " for additional help.")
        Me.LO_Box.WordWrap = False
        '
        'D2_Button
        '
        Me.D2_Button.Location = New System.Drawing.Point(18, 148)
        Me.D2_Button.Name = "D2_Button"
        Me.D2_Button.Size = New System.Drawing.Size(208, 77)
        Me.D2_Button.TabIndex = 5
        Me.D2_Button.Text = "Single Objective," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "60-90 minutes."
        Me.D2_Button.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LGProSave)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.D6_Button)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LO_Box)
        Me.GroupBox1.Controls.Add(Me.D1_Button)
        Me.GroupBox1.Controls.Add(Me.D5_Button)
        Me.GroupBox1.Controls.Add(Me.D4_Button)
        Me.GroupBox1.Controls.Add(Me.StructureBox)
        Me.GroupBox1.Controls.Add(Me.D3_Button)
        Me.GroupBox1.Controls.Add(Me.D2_Button)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1042, 501)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a guidebook template to insert."
        '
        'LGProSave
        '
        Me.LGProSave.Image = My.Resources.Resources.LGPro_Save
        Me.LGProSave.Location = New System.Drawing.Point(966, 30)
        Me.LGProSave.Name = "LGProSave"
        Me.LGProSave.Size = New System.Drawing.Size(48, 48)
        Me.LGProSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProSave.TabIndex = 49
        Me.LGProSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProSave, "Save your edited outline to a custom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "template for reuse later.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(41, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 25)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Design Templates"
        '
        'D6_Button
        '
        Me.D6_Button.Location = New System.Drawing.Point(18, 402)
        Me.D6_Button.Name = "D6_Button"
        Me.D6_Button.Size = New System.Drawing.Size(263, 61)
        Me.D6_Button.TabIndex = 47
        Me.D6_Button.Text = "My Custom Templates"
        Me.D6_Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(336, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(528, 25)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Module and Lesson outline, including a goal and time."
        '
        'D1_Button
        '
        Me.D1_Button.Location = New System.Drawing.Point(18, 88)
        Me.D1_Button.Name = "D1_Button"
        Me.D1_Button.Size = New System.Drawing.Size(243, 70)
        Me.D1_Button.TabIndex = 9
        Me.D1_Button.Text = "Manual, single" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Module and Lesson."
        Me.D1_Button.UseVisualStyleBackColor = True
        '
        'D5_Button
        '
        Me.D5_Button.Location = New System.Drawing.Point(18, 337)
        Me.D5_Button.Name = "D5_Button"
        Me.D5_Button.Size = New System.Drawing.Size(243, 70)
        Me.D5_Button.TabIndex = 44
        Me.D5_Button.Text = "Multiple Objectives," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5-6 hours."
        Me.D5_Button.UseVisualStyleBackColor = True
        '
        'D4_Button
        '
        Me.D4_Button.Location = New System.Drawing.Point(18, 276)
        Me.D4_Button.Name = "D4_Button"
        Me.D4_Button.Size = New System.Drawing.Size(243, 70)
        Me.D4_Button.TabIndex = 7
        Me.D4_Button.Text = "Multiple Objectives," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3-4 hours."
        Me.D4_Button.UseVisualStyleBackColor = True
        '
        'StructureBox
        '
        Me.StructureBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StructureBox.Location = New System.Drawing.Point(287, 92)
        Me.StructureBox.Name = "StructureBox"
        Me.StructureBox.Size = New System.Drawing.Size(311, 371)
        Me.StructureBox.TabIndex = 42
        Me.StructureBox.TabStop = False
        Me.StructureBox.Text = ""
        Me.ToolTip1.SetToolTip(Me.StructureBox, "Optionally, add, delete, and edit Module and Lesson names. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Indenting the of le" & _
        "sson name is critical. For more detailed " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "information click the Instructions button.")
        Me.StructureBox.WordWrap = False
        '
        'D3_Button
        '
        Me.D3_Button.Location = New System.Drawing.Point(18, 211)
        Me.D3_Button.Name = "D3_Button"
        Me.D3_Button.Size = New System.Drawing.Size(208, 70)
        Me.D3_Button.TabIndex = 6
        Me.D3_Button.Text = "Single Objective," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "90-120 minutes."
        Me.D3_Button.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(776, 608)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 56)
        Me.TableLayoutPanel1.TabIndex = 45
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.OK_Button.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.OK_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OK_Button.Location = New System.Drawing.Point(6, 6)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(134, 44)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.OK_Button, "Click this button to insert the design" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "outline, as shown, into your document.")
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cancel_Button.Location = New System.Drawing.Point(152, 6)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(134, 44)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, "Closes this form. Click Instructions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "button for additional informati" & _
        "on.")
        '
        'Help_Button
        '
        Me.Help_Button.Location = New System.Drawing.Point(35, 13)
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.Size = New System.Drawing.Size(130, 50)
        Me.Help_Button.TabIndex = 46
        Me.Help_Button.Text = "Instructions"
        Me.ToolTip1.SetToolTip(Me.Help_Button, "Click for ""how to"" help with this form.")
        Me.Help_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(192, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(411, 25)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "For ""how to"" help click Instructions button."
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 500
        '
        'frmDesignGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1083, 679)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Help_Button)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.MaximizeBox = False
        Me.Name = "frmDesignGuide"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guidebook Design Template"
        Me.TopMost = True
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LGProSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LO_Box As System.Windows.Forms.RichTextBox
    Friend WithEvents D2_Button As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents D3_Button As System.Windows.Forms.RadioButton
    Friend WithEvents D1_Button As System.Windows.Forms.RadioButton
    Friend WithEvents D5_Button As System.Windows.Forms.RadioButton
    Friend WithEvents D4_Button As System.Windows.Forms.RadioButton
    Friend WithEvents StructureBox As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Help_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents D6_Button As System.Windows.Forms.RadioButton
    Friend WithEvents LGProSave As System.Windows.Forms.PictureBox
End Class
