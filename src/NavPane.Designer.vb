<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavPane
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim ColumnHeader1 As System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Close_Button = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.GoModule = New System.Windows.Forms.PictureBox()
        Me.GoTOC = New System.Windows.Forms.PictureBox()
        Me.GoLesson = New System.Windows.Forms.PictureBox()
        Me.GoTAG = New System.Windows.Forms.PictureBox()
        Me.ModuleLabel = New System.Windows.Forms.Label()
        Me.LessonLabel = New System.Windows.Forms.Label()
        Me.TOCLabel = New System.Windows.Forms.Label()
        Me.TAGLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Repeat = New System.Windows.Forms.PictureBox()
        Me.Button_Refresh = New System.Windows.Forms.PictureBox()
        Me.RepeatLabel = New System.Windows.Forms.Label()
        Me.RefreshLabel = New System.Windows.Forms.Label()
        ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoModule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoTOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoLesson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoTAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Button_Repeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Button_Refresh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "These are in the document."
        ColumnHeader1.Width = 999
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = My.Resources.Resources.LGP24_Help
        Me.PictureBox6.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(68, 66)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 35
        Me.PictureBox6.TabStop = False
        '
        'MsgText
        '
        Me.MsgText.AutoSize = True
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Location = New System.Drawing.Point(10, 77)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(48, 25)
        Me.MsgText.TabIndex = 36
        Me.MsgText.Text = "111"
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Button.Location = New System.Drawing.Point(196, 28)
        Me.Close_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(150, 44)
        Me.Close_Button.TabIndex = 37
        Me.Close_Button.Text = "Close"
        Me.Close_Button.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(21, 385)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(6)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(330, 693)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'GoModule
        '
        Me.GoModule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoModule.Image = My.Resources.Resources.LGPro_NewModule
        Me.GoModule.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GoModule.Location = New System.Drawing.Point(21, 220)
        Me.GoModule.Margin = New System.Windows.Forms.Padding(6)
        Me.GoModule.Name = "GoModule"
        Me.GoModule.Size = New System.Drawing.Size(48, 45)
        Me.GoModule.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GoModule.TabIndex = 38
        Me.GoModule.TabStop = False
        '
        'GoTOC
        '
        Me.GoTOC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoTOC.Image = My.Resources.Resources.LGP24_NavTOC
        Me.GoTOC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GoTOC.Location = New System.Drawing.Point(21, 161)
        Me.GoTOC.Margin = New System.Windows.Forms.Padding(6)
        Me.GoTOC.Name = "GoTOC"
        Me.GoTOC.Size = New System.Drawing.Size(48, 45)
        Me.GoTOC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GoTOC.TabIndex = 39
        Me.GoTOC.TabStop = False
        '
        'GoLesson
        '
        Me.GoLesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoLesson.Image = My.Resources.Resources.LGPro_NewLesson
        Me.GoLesson.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GoLesson.Location = New System.Drawing.Point(186, 219)
        Me.GoLesson.Margin = New System.Windows.Forms.Padding(6)
        Me.GoLesson.Name = "GoLesson"
        Me.GoLesson.Size = New System.Drawing.Size(48, 45)
        Me.GoLesson.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GoLesson.TabIndex = 40
        Me.GoLesson.TabStop = False
        '
        'GoTAG
        '
        Me.GoTAG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoTAG.Image = My.Resources.Resources.LGP24_NavTaG
        Me.GoTAG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GoTAG.Location = New System.Drawing.Point(186, 161)
        Me.GoTAG.Margin = New System.Windows.Forms.Padding(6)
        Me.GoTAG.Name = "GoTAG"
        Me.GoTAG.Size = New System.Drawing.Size(48, 45)
        Me.GoTAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GoTAG.TabIndex = 41
        Me.GoTAG.TabStop = False
        '
        'ModuleLabel
        '
        Me.ModuleLabel.Location = New System.Drawing.Point(80, 220)
        Me.ModuleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ModuleLabel.Name = "ModuleLabel"
        Me.ModuleLabel.Size = New System.Drawing.Size(96, 56)
        Me.ModuleLabel.TabIndex = 42
        Me.ModuleLabel.Text = "Next Module"
        '
        'LessonLabel
        '
        Me.LessonLabel.Location = New System.Drawing.Point(244, 219)
        Me.LessonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LessonLabel.Name = "LessonLabel"
        Me.LessonLabel.Size = New System.Drawing.Size(76, 53)
        Me.LessonLabel.TabIndex = 43
        Me.LessonLabel.Text = "Next Lesson"
        '
        'TOCLabel
        '
        Me.TOCLabel.Location = New System.Drawing.Point(66, 161)
        Me.TOCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TOCLabel.Name = "TOCLabel"
        Me.TOCLabel.Size = New System.Drawing.Size(110, 62)
        Me.TOCLabel.TabIndex = 44
        Me.TOCLabel.Text = "Table of Contents"
        Me.TOCLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TAGLabel
        '
        Me.TAGLabel.Location = New System.Drawing.Point(244, 161)
        Me.TAGLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TAGLabel.Name = "TAGLabel"
        Me.TAGLabel.Size = New System.Drawing.Size(122, 62)
        Me.TAGLabel.TabIndex = 45
        Me.TAGLabel.Text = "Training at a Glance"
        Me.TAGLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 130)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(275, 25)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Navigate to these pages:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 354)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(305, 25)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Navigate to Content Blocks:"
        '
        'Button_Repeat
        '
        Me.Button_Repeat.Image = My.Resources.Resources.LGPro_Find2
        Me.Button_Repeat.Location = New System.Drawing.Point(21, 283)
        Me.Button_Repeat.Name = "Button_Repeat"
        Me.Button_Repeat.Size = New System.Drawing.Size(48, 45)
        Me.Button_Repeat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Button_Repeat.TabIndex = 50
        Me.Button_Repeat.TabStop = False
        '
        'Button_Refresh
        '
        Me.Button_Refresh.Image = My.Resources.Resources.LGP24_Refresh
        Me.Button_Refresh.Location = New System.Drawing.Point(186, 283)
        Me.Button_Refresh.Name = "Button_Refresh"
        Me.Button_Refresh.Size = New System.Drawing.Size(48, 45)
        Me.Button_Refresh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Button_Refresh.TabIndex = 51
        Me.Button_Refresh.TabStop = False
        '
        'RepeatLabel
        '
        Me.RepeatLabel.Location = New System.Drawing.Point(80, 276)
        Me.RepeatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RepeatLabel.Name = "RepeatLabel"
        Me.RepeatLabel.Size = New System.Drawing.Size(96, 56)
        Me.RepeatLabel.TabIndex = 52
        Me.RepeatLabel.Text = "Repeat Find"
        '
        'RefreshLabel
        '
        Me.RefreshLabel.Location = New System.Drawing.Point(244, 276)
        Me.RefreshLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RefreshLabel.Name = "RefreshLabel"
        Me.RefreshLabel.Size = New System.Drawing.Size(96, 56)
        Me.RefreshLabel.TabIndex = 53
        Me.RefreshLabel.Text = "Refresh List"
        '
        'NavPane
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.RefreshLabel)
        Me.Controls.Add(Me.RepeatLabel)
        Me.Controls.Add(Me.Button_Refresh)
        Me.Controls.Add(Me.Button_Repeat)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TAGLabel)
        Me.Controls.Add(Me.TOCLabel)
        Me.Controls.Add(Me.LessonLabel)
        Me.Controls.Add(Me.ModuleLabel)
        Me.Controls.Add(Me.GoTAG)
        Me.Controls.Add(Me.GoLesson)
        Me.Controls.Add(Me.GoTOC)
        Me.Controls.Add(Me.GoModule)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.PictureBox6)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "NavPane"
        Me.Size = New System.Drawing.Size(370, 1134)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoModule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoTOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoLesson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoTAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Repeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Refresh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents GoModule As System.Windows.Forms.PictureBox
    Friend WithEvents GoTOC As System.Windows.Forms.PictureBox
    Friend WithEvents GoLesson As System.Windows.Forms.PictureBox
    Friend WithEvents GoTAG As System.Windows.Forms.PictureBox
    Friend WithEvents ModuleLabel As System.Windows.Forms.Label
    Friend WithEvents LessonLabel As System.Windows.Forms.Label
    Friend WithEvents TOCLabel As System.Windows.Forms.Label
    Friend WithEvents TAGLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Repeat As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Refresh As System.Windows.Forms.PictureBox
    Friend WithEvents RepeatLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshLabel As System.Windows.Forms.Label

End Class
