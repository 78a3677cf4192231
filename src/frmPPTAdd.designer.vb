<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPPTAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPPTAdd))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ImgInCol3 = New System.Windows.Forms.RadioButton()
        Me.ImgInCol2 = New System.Windows.Forms.RadioButton()
        Me.ImgInCol1 = New System.Windows.Forms.RadioButton()
        Me.NotesGroup = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NoNotes = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NotesBelow = New System.Windows.Forms.RadioButton()
        Me.NotesInCol3 = New System.Windows.Forms.RadioButton()
        Me.NotesInCol2 = New System.Windows.Forms.RadioButton()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.VideoHelp = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Help_Button = New System.Windows.Forms.Button()
        Me.Advanced_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.NotesGroup.SuspendLayout()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VideoHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(307, 495)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 56)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = "Okay Button"
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(6, 6)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(134, 44)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.OK_Button, "Click to begin the slide importing process.")
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = "Cancel Button"
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(152, 6)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(134, 44)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, "Click to cancel the slide importing process.")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ImgInCol3)
        Me.GroupBox3.Controls.Add(Me.ImgInCol2)
        Me.GroupBox3.Controls.Add(Me.ImgInCol1)
        Me.GroupBox3.Location = New System.Drawing.Point(36, 44)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox3.Size = New System.Drawing.Size(200, 198)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Image in Column"
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "Based on the guidebook layout, 2 or 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "columns, where will the image be inserted?")
        '
        'ImgInCol3
        '
        Me.ImgInCol3.AutoSize = True
        Me.ImgInCol3.Location = New System.Drawing.Point(21, 121)
        Me.ImgInCol3.Margin = New System.Windows.Forms.Padding(6)
        Me.ImgInCol3.Name = "ImgInCol3"
        Me.ImgInCol3.Size = New System.Drawing.Size(99, 29)
        Me.ImgInCol3.TabIndex = 2
        Me.ImgInCol3.Text = "Three"
        Me.ImgInCol3.UseVisualStyleBackColor = True
        '
        'ImgInCol2
        '
        Me.ImgInCol2.AutoSize = True
        Me.ImgInCol2.Checked = True
        Me.ImgInCol2.Location = New System.Drawing.Point(21, 80)
        Me.ImgInCol2.Margin = New System.Windows.Forms.Padding(6)
        Me.ImgInCol2.Name = "ImgInCol2"
        Me.ImgInCol2.Size = New System.Drawing.Size(83, 29)
        Me.ImgInCol2.TabIndex = 1
        Me.ImgInCol2.TabStop = True
        Me.ImgInCol2.Text = "Two"
        Me.ImgInCol2.UseVisualStyleBackColor = True
        '
        'ImgInCol1
        '
        Me.ImgInCol1.AutoSize = True
        Me.ImgInCol1.Location = New System.Drawing.Point(21, 39)
        Me.ImgInCol1.Margin = New System.Windows.Forms.Padding(6)
        Me.ImgInCol1.Name = "ImgInCol1"
        Me.ImgInCol1.Size = New System.Drawing.Size(83, 29)
        Me.ImgInCol1.TabIndex = 0
        Me.ImgInCol1.Text = "One"
        Me.ImgInCol1.UseVisualStyleBackColor = True
        '
        'NotesGroup
        '
        Me.NotesGroup.Controls.Add(Me.Label5)
        Me.NotesGroup.Controls.Add(Me.NoNotes)
        Me.NotesGroup.Controls.Add(Me.Label1)
        Me.NotesGroup.Controls.Add(Me.NotesBelow)
        Me.NotesGroup.Controls.Add(Me.NotesInCol3)
        Me.NotesGroup.Controls.Add(Me.NotesInCol2)
        Me.NotesGroup.Location = New System.Drawing.Point(257, 44)
        Me.NotesGroup.Margin = New System.Windows.Forms.Padding(6)
        Me.NotesGroup.Name = "NotesGroup"
        Me.NotesGroup.Padding = New System.Windows.Forms.Padding(6)
        Me.NotesGroup.Size = New System.Drawing.Size(253, 198)
        Me.NotesGroup.TabIndex = 0
        Me.NotesGroup.TabStop = False
        Me.NotesGroup.Text = "PPT Notes in Column"
        Me.ToolTip1.SetToolTip(Me.NotesGroup, "Cooresponding slide notes. Where" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will they be placed?")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(62, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 25)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "or"
        '
        'NoNotes
        '
        Me.NoNotes.AutoSize = True
        Me.NoNotes.Location = New System.Drawing.Point(109, 146)
        Me.NoNotes.Margin = New System.Windows.Forms.Padding(6)
        Me.NoNotes.Name = "NoNotes"
        Me.NoNotes.Size = New System.Drawing.Size(132, 29)
        Me.NoNotes.TabIndex = 4
        Me.NoNotes.Text = "No Notes"
        Me.ToolTip1.SetToolTip(Me.NoNotes, "Use if you don't want to import any " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PPT slide notes from the file.")
        Me.NoNotes.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 50)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "or in a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "new row"
        '
        'NotesBelow
        '
        Me.NotesBelow.AutoSize = True
        Me.NotesBelow.Location = New System.Drawing.Point(109, 91)
        Me.NotesBelow.Margin = New System.Windows.Forms.Padding(6)
        Me.NotesBelow.Name = "NotesBelow"
        Me.NotesBelow.Size = New System.Drawing.Size(123, 29)
        Me.NotesBelow.TabIndex = 2
        Me.NotesBelow.Text = "Beneath"
        Me.ToolTip1.SetToolTip(Me.NotesBelow, "Following the slide image, a special Content Block" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for slide notes is added to your guidebook.")
        Me.NotesBelow.UseVisualStyleBackColor = True
        '
        'NotesInCol3
        '
        Me.NotesInCol3.AutoSize = True
        Me.NotesInCol3.Location = New System.Drawing.Point(109, 40)
        Me.NotesInCol3.Margin = New System.Windows.Forms.Padding(6)
        Me.NotesInCol3.Name = "NotesInCol3"
        Me.NotesInCol3.Size = New System.Drawing.Size(99, 29)
        Me.NotesInCol3.TabIndex = 1
        Me.NotesInCol3.Text = "Three"
        Me.NotesInCol3.UseVisualStyleBackColor = True
        '
        'NotesInCol2
        '
        Me.NotesInCol2.AutoSize = True
        Me.NotesInCol2.Location = New System.Drawing.Point(14, 40)
        Me.NotesInCol2.Margin = New System.Windows.Forms.Padding(6)
        Me.NotesInCol2.Name = "NotesInCol2"
        Me.NotesInCol2.Size = New System.Drawing.Size(83, 29)
        Me.NotesInCol2.TabIndex = 0
        Me.NotesInCol2.Text = "Two"
        Me.NotesInCol2.UseVisualStyleBackColor = True
        '
        'MsgText
        '
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Location = New System.Drawing.Point(65, 430)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(467, 57)
        Me.MsgText.TabIndex = 5
        Me.MsgText.Text = "111"
        '
        'LGProLogo
        '
        Me.LGProLogo.AccessibleDescription = "SyvaTec Pro Logo, click for help."
        Me.LGProLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LGProLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.Location = New System.Drawing.Point(15, 506)
        Me.LGProLogo.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(174, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 2
        Me.LGProLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProLogo, "Click for ""how to"" help with this form.")
        '
        'VideoHelp
        '
        Me.VideoHelp.AccessibleDescription = "Video instructions"
        Me.VideoHelp.Image = My.Resources.Resources.LGP_Help_Video
        Me.VideoHelp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VideoHelp.Location = New System.Drawing.Point(195, 361)
        Me.VideoHelp.Margin = New System.Windows.Forms.Padding(6)
        Me.VideoHelp.Name = "VideoHelp"
        Me.VideoHelp.Size = New System.Drawing.Size(48, 48)
        Me.VideoHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.VideoHelp.TabIndex = 4
        Me.VideoHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VideoHelp, "Help video on adding PowerPoint slides.")
        '
        'Help_Button
        '
        Me.Help_Button.Location = New System.Drawing.Point(12, 12)
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.Size = New System.Drawing.Size(130, 50)
        Me.Help_Button.TabIndex = 48
        Me.Help_Button.Text = "Instructions"
        Me.ToolTip1.SetToolTip(Me.Help_Button, "Click for ""how to"" help with this form.")
        Me.Help_Button.UseVisualStyleBackColor = True
        '
        'Advanced_Button
        '
        Me.Advanced_Button.Location = New System.Drawing.Point(43, 361)
        Me.Advanced_Button.Name = "Advanced_Button"
        Me.Advanced_Button.Size = New System.Drawing.Size(114, 44)
        Me.Advanced_Button.TabIndex = 54
        Me.Advanced_Button.Text = "Options"
        Me.ToolTip1.SetToolTip(Me.Advanced_Button, "Optional setting for the slide import.")
        Me.Advanced_Button.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(169, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(411, 25)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "For ""how to"" help click Instructions button."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.NotesGroup)
        Me.GroupBox1.Location = New System.Drawing.Point(43, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 261)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Indicate where to put images and notes."
        '
        'frmPPTAdd
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(614, 566)
        Me.Controls.Add(Me.Advanced_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Help_Button)
        Me.Controls.Add(Me.VideoHelp)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MaximizeBox = False
        Me.Name = "frmPPTAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add PowerPoint Images"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.NotesGroup.ResumeLayout(False)
        Me.NotesGroup.PerformLayout()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VideoHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ImgInCol3 As System.Windows.Forms.RadioButton
    Friend WithEvents ImgInCol2 As System.Windows.Forms.RadioButton
    Friend WithEvents ImgInCol1 As System.Windows.Forms.RadioButton
    Friend WithEvents NotesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NotesBelow As System.Windows.Forms.RadioButton
    Friend WithEvents NotesInCol3 As System.Windows.Forms.RadioButton
    Friend WithEvents NotesInCol2 As System.Windows.Forms.RadioButton
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
    Friend WithEvents VideoHelp As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Help_Button As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NoNotes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Advanced_Button As System.Windows.Forms.Button

End Class
