<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ICues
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
            ThisAddIn.ScriptPaneOpen = False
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Pic_Time = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Minutes = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Check_CueIcons = New System.Windows.Forms.CheckBox()
        Me.ICues_Group = New System.Windows.Forms.GroupBox()
        Me.Name21 = New System.Windows.Forms.Label()
        Me.Pic17 = New System.Windows.Forms.PictureBox()
        Me.Name22 = New System.Windows.Forms.Label()
        Me.Pic20 = New System.Windows.Forms.PictureBox()
        Me.Pic22 = New System.Windows.Forms.PictureBox()
        Me.Pic21 = New System.Windows.Forms.PictureBox()
        Me.Name20 = New System.Windows.Forms.Label()
        Me.Name23 = New System.Windows.Forms.Label()
        Me.Pic23 = New System.Windows.Forms.PictureBox()
        Me.Name19 = New System.Windows.Forms.Label()
        Me.Pic19 = New System.Windows.Forms.PictureBox()
        Me.Name18 = New System.Windows.Forms.Label()
        Me.Pic18 = New System.Windows.Forms.PictureBox()
        Me.Name17 = New System.Windows.Forms.Label()
        Me.Name14 = New System.Windows.Forms.Label()
        Me.Pic14 = New System.Windows.Forms.PictureBox()
        Me.Name16 = New System.Windows.Forms.Label()
        Me.Name13 = New System.Windows.Forms.Label()
        Me.Name15 = New System.Windows.Forms.Label()
        Me.Pic16 = New System.Windows.Forms.PictureBox()
        Me.Pic13 = New System.Windows.Forms.PictureBox()
        Me.Pic15 = New System.Windows.Forms.PictureBox()
        Me.Name9 = New System.Windows.Forms.Label()
        Me.Name5 = New System.Windows.Forms.Label()
        Me.Name10 = New System.Windows.Forms.Label()
        Me.Name4 = New System.Windows.Forms.Label()
        Me.Name11 = New System.Windows.Forms.Label()
        Me.Name2 = New System.Windows.Forms.Label()
        Me.Name8 = New System.Windows.Forms.Label()
        Me.Name3 = New System.Windows.Forms.Label()
        Me.Name12 = New System.Windows.Forms.Label()
        Me.Name1 = New System.Windows.Forms.Label()
        Me.Name6 = New System.Windows.Forms.Label()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Name7 = New System.Windows.Forms.Label()
        Me.Pic9 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic11 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic10 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic12 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpBox = New System.Windows.Forms.PictureBox()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Close_Button = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ICue_Bundles = New System.Windows.Forms.GroupBox()
        Me.Button_Insert = New System.Windows.Forms.Button()
        Me.ICueBundle_Description = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Bundle05 = New System.Windows.Forms.PictureBox()
        Me.Bundle06 = New System.Windows.Forms.PictureBox()
        Me.Bundle02 = New System.Windows.Forms.PictureBox()
        Me.Bundle04 = New System.Windows.Forms.PictureBox()
        Me.Bundle01 = New System.Windows.Forms.PictureBox()
        Me.Bundle03 = New System.Windows.Forms.PictureBox()
        Me.Pic24 = New System.Windows.Forms.PictureBox()
        Me.Name24 = New System.Windows.Forms.Label()
        ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Pic_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ICues_Group.SuspendLayout()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ICue_Bundles.SuspendLayout()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "My Custom Instructional Cues"
        ColumnHeader1.Width = 999
        '
        'GroupBox5
        '
        Me.GroupBox5.AutoSize = True
        Me.GroupBox5.Controls.Add(Me.Pic_Time)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.TextBox_Minutes)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 109)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox5.Size = New System.Drawing.Size(256, 125)
        Me.GroupBox5.TabIndex = 30
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Insert Time Marker"
        '
        'Pic_Time
        '
        Me.Pic_Time.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic_Time.Image = My.Resources.Resources.aAltRib_zLGPIconLessonTime03
        Me.Pic_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Time.Location = New System.Drawing.Point(172, 27)
        Me.Pic_Time.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic_Time.Name = "Pic_Time"
        Me.Pic_Time.Size = New System.Drawing.Size(64, 62)
        Me.Pic_Time.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_Time.TabIndex = 23
        Me.Pic_Time.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(88, 42)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 22)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Minutes"
        '
        'TextBox_Minutes
        '
        Me.TextBox_Minutes.Location = New System.Drawing.Point(12, 38)
        Me.TextBox_Minutes.Margin = New System.Windows.Forms.Padding(6)
        Me.TextBox_Minutes.MaxLength = 3
        Me.TextBox_Minutes.Name = "TextBox_Minutes"
        Me.TextBox_Minutes.Size = New System.Drawing.Size(60, 31)
        Me.TextBox_Minutes.TabIndex = 25
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.Controls.Add(Me.Check_CueIcons)
        Me.GroupBox1.Location = New System.Drawing.Point(282, 109)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(196, 125)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cue Icons"
        '
        'Check_CueIcons
        '
        Me.Check_CueIcons.AutoSize = True
        Me.Check_CueIcons.Checked = True
        Me.Check_CueIcons.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_CueIcons.Location = New System.Drawing.Point(12, 41)
        Me.Check_CueIcons.Margin = New System.Windows.Forms.Padding(6)
        Me.Check_CueIcons.Name = "Check_CueIcons"
        Me.Check_CueIcons.Size = New System.Drawing.Size(113, 29)
        Me.Check_CueIcons.TabIndex = 0
        Me.Check_CueIcons.Text = "Include"
        Me.Check_CueIcons.UseVisualStyleBackColor = True
        '
        'ICues_Group
        '
        Me.ICues_Group.AutoSize = True
        Me.ICues_Group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ICues_Group.Controls.Add(Me.Name24)
        Me.ICues_Group.Controls.Add(Me.Pic24)
        Me.ICues_Group.Controls.Add(Me.Name21)
        Me.ICues_Group.Controls.Add(Me.Pic17)
        Me.ICues_Group.Controls.Add(Me.Name22)
        Me.ICues_Group.Controls.Add(Me.Pic20)
        Me.ICues_Group.Controls.Add(Me.Pic22)
        Me.ICues_Group.Controls.Add(Me.Pic21)
        Me.ICues_Group.Controls.Add(Me.Name20)
        Me.ICues_Group.Controls.Add(Me.Name23)
        Me.ICues_Group.Controls.Add(Me.Pic23)
        Me.ICues_Group.Controls.Add(Me.Name19)
        Me.ICues_Group.Controls.Add(Me.Pic19)
        Me.ICues_Group.Controls.Add(Me.Name18)
        Me.ICues_Group.Controls.Add(Me.Pic18)
        Me.ICues_Group.Controls.Add(Me.Name17)
        Me.ICues_Group.Controls.Add(Me.Name14)
        Me.ICues_Group.Controls.Add(Me.Pic14)
        Me.ICues_Group.Controls.Add(Me.Name16)
        Me.ICues_Group.Controls.Add(Me.Name13)
        Me.ICues_Group.Controls.Add(Me.Name15)
        Me.ICues_Group.Controls.Add(Me.Pic16)
        Me.ICues_Group.Controls.Add(Me.Pic13)
        Me.ICues_Group.Controls.Add(Me.Pic15)
        Me.ICues_Group.Controls.Add(Me.Name9)
        Me.ICues_Group.Controls.Add(Me.Name5)
        Me.ICues_Group.Controls.Add(Me.Name10)
        Me.ICues_Group.Controls.Add(Me.Name4)
        Me.ICues_Group.Controls.Add(Me.Name11)
        Me.ICues_Group.Controls.Add(Me.Name2)
        Me.ICues_Group.Controls.Add(Me.Name8)
        Me.ICues_Group.Controls.Add(Me.Name3)
        Me.ICues_Group.Controls.Add(Me.Name12)
        Me.ICues_Group.Controls.Add(Me.Name1)
        Me.ICues_Group.Controls.Add(Me.Name6)
        Me.ICues_Group.Controls.Add(Me.Pic4)
        Me.ICues_Group.Controls.Add(Me.Name7)
        Me.ICues_Group.Controls.Add(Me.Pic9)
        Me.ICues_Group.Controls.Add(Me.Pic3)
        Me.ICues_Group.Controls.Add(Me.Pic11)
        Me.ICues_Group.Controls.Add(Me.Pic5)
        Me.ICues_Group.Controls.Add(Me.Pic8)
        Me.ICues_Group.Controls.Add(Me.Pic2)
        Me.ICues_Group.Controls.Add(Me.Pic10)
        Me.ICues_Group.Controls.Add(Me.Pic1)
        Me.ICues_Group.Controls.Add(Me.Pic12)
        Me.ICues_Group.Controls.Add(Me.Pic7)
        Me.ICues_Group.Controls.Add(Me.Pic6)
        Me.ICues_Group.Location = New System.Drawing.Point(12, 245)
        Me.ICues_Group.Margin = New System.Windows.Forms.Padding(6)
        Me.ICues_Group.Name = "ICues_Group"
        Me.ICues_Group.Padding = New System.Windows.Forms.Padding(6)
        Me.ICues_Group.Size = New System.Drawing.Size(472, 402)
        Me.ICues_Group.TabIndex = 32
        Me.ICues_Group.TabStop = False
        Me.ICues_Group.Text = "Instructional Cues"
        '
        'Name21
        '
        Me.Name21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name21.Location = New System.Drawing.Point(154, 344)
        Me.Name21.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name21.Name = "Name21"
        Me.Name21.Size = New System.Drawing.Size(69, 28)
        Me.Name21.TabIndex = 44
        Me.Name21.Text = "Vote"
        '
        'Pic17
        '
        Me.Pic17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic17.Image = My.Resources.Resources.LGP17_Producer
        Me.Pic17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic17.Location = New System.Drawing.Point(312, 208)
        Me.Pic17.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic17.Name = "Pic17"
        Me.Pic17.Size = New System.Drawing.Size(48, 45)
        Me.Pic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic17.TabIndex = 31
        Me.Pic17.TabStop = False
        '
        'Name22
        '
        Me.Name22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name22.Location = New System.Drawing.Point(220, 344)
        Me.Name22.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name22.Name = "Name22"
        Me.Name22.Size = New System.Drawing.Size(81, 28)
        Me.Name22.TabIndex = 42
        Me.Name22.Text = "WbCam"
        '
        'Pic20
        '
        Me.Pic20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic20.Image = My.Resources.Resources.LGP17_VILT
        Me.Pic20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic20.Location = New System.Drawing.Point(86, 292)
        Me.Pic20.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic20.Name = "Pic20"
        Me.Pic20.Size = New System.Drawing.Size(48, 45)
        Me.Pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic20.TabIndex = 38
        Me.Pic20.TabStop = False
        '
        'Pic22
        '
        Me.Pic22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic22.Image = My.Resources.Resources.LGP17_Webcam
        Me.Pic22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic22.Location = New System.Drawing.Point(236, 292)
        Me.Pic22.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic22.Name = "Pic22"
        Me.Pic22.Size = New System.Drawing.Size(48, 45)
        Me.Pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic22.TabIndex = 41
        Me.Pic22.TabStop = False
        '
        'Pic21
        '
        Me.Pic21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic21.Image = My.Resources.Resources.LGP17_Vote
        Me.Pic21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic21.Location = New System.Drawing.Point(160, 292)
        Me.Pic21.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic21.Name = "Pic21"
        Me.Pic21.Size = New System.Drawing.Size(48, 45)
        Me.Pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic21.TabIndex = 43
        Me.Pic21.TabStop = False
        '
        'Name20
        '
        Me.Name20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name20.Location = New System.Drawing.Point(80, 344)
        Me.Name20.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name20.Name = "Name20"
        Me.Name20.Size = New System.Drawing.Size(72, 28)
        Me.Name20.TabIndex = 40
        Me.Name20.Text = "VILT"
        '
        'Name23
        '
        Me.Name23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name23.Location = New System.Drawing.Point(304, 344)
        Me.Name23.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name23.Name = "Name23"
        Me.Name23.Size = New System.Drawing.Size(78, 28)
        Me.Name23.TabIndex = 39
        Me.Name23.Text = "WbSite"
        '
        'Pic23
        '
        Me.Pic23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic23.Image = My.Resources.Resources.LGP17_Website
        Me.Pic23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic23.Location = New System.Drawing.Point(310, 292)
        Me.Pic23.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic23.Name = "Pic23"
        Me.Pic23.Size = New System.Drawing.Size(48, 45)
        Me.Pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic23.TabIndex = 37
        Me.Pic23.TabStop = False
        '
        'Name19
        '
        Me.Name19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name19.Location = New System.Drawing.Point(6, 344)
        Me.Name19.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name19.Name = "Name19"
        Me.Name19.Size = New System.Drawing.Size(72, 28)
        Me.Name19.TabIndex = 36
        Me.Name19.Text = "Say"
        '
        'Pic19
        '
        Me.Pic19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic19.Image = My.Resources.Resources.LGP17_SayThis
        Me.Pic19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic19.Location = New System.Drawing.Point(12, 292)
        Me.Pic19.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic19.Name = "Pic19"
        Me.Pic19.Size = New System.Drawing.Size(48, 45)
        Me.Pic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic19.TabIndex = 35
        Me.Pic19.TabStop = False
        '
        'Name18
        '
        Me.Name18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name18.Location = New System.Drawing.Point(381, 261)
        Me.Name18.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name18.Name = "Name18"
        Me.Name18.Size = New System.Drawing.Size(75, 28)
        Me.Name18.TabIndex = 34
        Me.Name18.Text = "Record"
        '
        'Pic18
        '
        Me.Pic18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic18.Image = My.Resources.Resources.LGP17_Record
        Me.Pic18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic18.Location = New System.Drawing.Point(386, 208)
        Me.Pic18.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic18.Name = "Pic18"
        Me.Pic18.Size = New System.Drawing.Size(48, 45)
        Me.Pic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic18.TabIndex = 33
        Me.Pic18.TabStop = False
        '
        'Name17
        '
        Me.Name17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name17.Location = New System.Drawing.Point(306, 261)
        Me.Name17.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name17.Name = "Name17"
        Me.Name17.Size = New System.Drawing.Size(70, 28)
        Me.Name17.TabIndex = 32
        Me.Name17.Text = "Prod"
        '
        'Name14
        '
        Me.Name14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name14.Location = New System.Drawing.Point(78, 261)
        Me.Name14.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name14.Name = "Name14"
        Me.Name14.Size = New System.Drawing.Size(72, 28)
        Me.Name14.TabIndex = 30
        Me.Name14.Text = "Poll"
        '
        'Pic14
        '
        Me.Pic14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic14.Image = My.Resources.Resources.LGP17_Polling
        Me.Pic14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic14.Location = New System.Drawing.Point(86, 208)
        Me.Pic14.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(48, 45)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic14.TabIndex = 29
        Me.Pic14.TabStop = False
        '
        'Name16
        '
        Me.Name16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name16.Location = New System.Drawing.Point(231, 261)
        Me.Name16.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name16.Name = "Name16"
        Me.Name16.Size = New System.Drawing.Size(72, 28)
        Me.Name16.TabIndex = 28
        Me.Name16.Text = "Pres2"
        '
        'Name13
        '
        Me.Name13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name13.Location = New System.Drawing.Point(6, 261)
        Me.Name13.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name13.Name = "Name13"
        Me.Name13.Size = New System.Drawing.Size(60, 28)
        Me.Name13.TabIndex = 27
        Me.Name13.Text = "Point"
        '
        'Name15
        '
        Me.Name15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name15.Location = New System.Drawing.Point(162, 261)
        Me.Name15.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name15.Name = "Name15"
        Me.Name15.Size = New System.Drawing.Size(72, 28)
        Me.Name15.TabIndex = 26
        Me.Name15.Text = "Pres1"
        '
        'Pic16
        '
        Me.Pic16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic16.Image = My.Resources.Resources.LGP17_Presenter02
        Me.Pic16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic16.Location = New System.Drawing.Point(237, 208)
        Me.Pic16.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic16.Name = "Pic16"
        Me.Pic16.Size = New System.Drawing.Size(48, 45)
        Me.Pic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic16.TabIndex = 25
        Me.Pic16.TabStop = False
        '
        'Pic13
        '
        Me.Pic13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic13.Image = My.Resources.Resources.LGP17_Cursor
        Me.Pic13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic13.Location = New System.Drawing.Point(12, 208)
        Me.Pic13.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(48, 45)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic13.TabIndex = 24
        Me.Pic13.TabStop = False
        '
        'Pic15
        '
        Me.Pic15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic15.Image = My.Resources.Resources.LGP17_Presenter01
        Me.Pic15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic15.Location = New System.Drawing.Point(162, 208)
        Me.Pic15.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(48, 45)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic15.TabIndex = 23
        Me.Pic15.TabStop = False
        '
        'Name9
        '
        Me.Name9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name9.Location = New System.Drawing.Point(156, 173)
        Me.Name9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name9.Name = "Name9"
        Me.Name9.Size = New System.Drawing.Size(72, 28)
        Me.Name9.TabIndex = 22
        Me.Name9.Text = "Listen"
        '
        'Name5
        '
        Me.Name5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name5.Location = New System.Drawing.Point(306, 89)
        Me.Name5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name5.Name = "Name5"
        Me.Name5.Size = New System.Drawing.Size(76, 28)
        Me.Name5.TabIndex = 18
        Me.Name5.Text = "Debrief"
        '
        'Name10
        '
        Me.Name10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name10.Location = New System.Drawing.Point(231, 173)
        Me.Name10.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name10.Name = "Name10"
        Me.Name10.Size = New System.Drawing.Size(60, 28)
        Me.Name10.TabIndex = 21
        Me.Name10.Text = "Mic"
        '
        'Name4
        '
        Me.Name4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name4.Location = New System.Drawing.Point(231, 88)
        Me.Name4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(70, 34)
        Me.Name4.TabIndex = 17
        Me.Name4.Text = "Click"
        '
        'Name11
        '
        Me.Name11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name11.Location = New System.Drawing.Point(306, 173)
        Me.Name11.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name11.Name = "Name11"
        Me.Name11.Size = New System.Drawing.Size(60, 28)
        Me.Name11.TabIndex = 20
        Me.Name11.Text = "Next"
        '
        'Name2
        '
        Me.Name2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name2.Location = New System.Drawing.Point(81, 88)
        Me.Name2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(70, 28)
        Me.Name2.TabIndex = 16
        Me.Name2.Text = "BrkOut"
        '
        'Name8
        '
        Me.Name8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name8.Location = New System.Drawing.Point(81, 173)
        Me.Name8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name8.Name = "Name8"
        Me.Name8.Size = New System.Drawing.Size(75, 28)
        Me.Name8.TabIndex = 19
        Me.Name8.Text = "Hand"
        '
        'Name3
        '
        Me.Name3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name3.Location = New System.Drawing.Point(156, 88)
        Me.Name3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(70, 28)
        Me.Name3.TabIndex = 15
        Me.Name3.Text = "Chat"
        '
        'Name12
        '
        Me.Name12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name12.Location = New System.Drawing.Point(381, 173)
        Me.Name12.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name12.Name = "Name12"
        Me.Name12.Size = New System.Drawing.Size(60, 28)
        Me.Name12.TabIndex = 17
        Me.Name12.Text = "Note"
        '
        'Name1
        '
        Me.Name1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name1.Location = New System.Drawing.Point(6, 88)
        Me.Name1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(70, 28)
        Me.Name1.TabIndex = 14
        Me.Name1.Text = "Ask"
        '
        'Name6
        '
        Me.Name6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name6.Location = New System.Drawing.Point(381, 88)
        Me.Name6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name6.Name = "Name6"
        Me.Name6.Size = New System.Drawing.Size(60, 28)
        Me.Name6.TabIndex = 16
        Me.Name6.Text = "Do"
        '
        'Pic4
        '
        Me.Pic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic4.Image = My.Resources.Resources.LGP17_Mouse
        Me.Pic4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic4.Location = New System.Drawing.Point(237, 38)
        Me.Pic4.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(48, 45)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic4.TabIndex = 4
        Me.Pic4.TabStop = False
        '
        'Name7
        '
        Me.Name7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name7.Location = New System.Drawing.Point(6, 173)
        Me.Name7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name7.Name = "Name7"
        Me.Name7.Size = New System.Drawing.Size(70, 28)
        Me.Name7.TabIndex = 14
        Me.Name7.Text = "Files"
        '
        'Pic9
        '
        Me.Pic9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic9.Image = My.Resources.Resources.LGP17_Listen
        Me.Pic9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic9.Location = New System.Drawing.Point(162, 122)
        Me.Pic9.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic9.Name = "Pic9"
        Me.Pic9.Size = New System.Drawing.Size(48, 45)
        Me.Pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic9.TabIndex = 8
        Me.Pic9.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic3.Image = My.Resources.Resources.LGP17_Chat
        Me.Pic3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic3.Location = New System.Drawing.Point(162, 38)
        Me.Pic3.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(48, 45)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic3.TabIndex = 3
        Me.Pic3.TabStop = False
        '
        'Pic11
        '
        Me.Pic11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic11.Image = My.Resources.Resources.LGP17_Transition
        Me.Pic11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic11.Location = New System.Drawing.Point(312, 122)
        Me.Pic11.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(48, 45)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic11.TabIndex = 7
        Me.Pic11.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic5.Image = My.Resources.Resources.LGP24_Debrief
        Me.Pic5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic5.Location = New System.Drawing.Point(312, 38)
        Me.Pic5.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(48, 45)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic5.TabIndex = 2
        Me.Pic5.TabStop = False
        '
        'Pic8
        '
        Me.Pic8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic8.Image = My.Resources.Resources.LGP17_RaiseHand
        Me.Pic8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic8.Location = New System.Drawing.Point(87, 122)
        Me.Pic8.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(48, 45)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic8.TabIndex = 6
        Me.Pic8.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2.Image = My.Resources.Resources.LGP17_Breakout
        Me.Pic2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic2.Location = New System.Drawing.Point(87, 38)
        Me.Pic2.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(48, 45)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic2.TabIndex = 1
        Me.Pic2.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic10.Image = My.Resources.Resources.LGP17_Mic
        Me.Pic10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic10.Location = New System.Drawing.Point(237, 122)
        Me.Pic10.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(48, 45)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic10.TabIndex = 5
        Me.Pic10.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1.Image = My.Resources.Resources.LGP17_QA
        Me.Pic1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic1.Location = New System.Drawing.Point(12, 38)
        Me.Pic1.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(48, 45)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 0
        Me.Pic1.TabStop = False
        '
        'Pic12
        '
        Me.Pic12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic12.Image = My.Resources.Resources.LGP17_Important
        Me.Pic12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic12.Location = New System.Drawing.Point(387, 122)
        Me.Pic12.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(48, 45)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic12.TabIndex = 4
        Me.Pic12.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic7.Image = My.Resources.Resources.LGP17_Upload
        Me.Pic7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic7.Location = New System.Drawing.Point(12, 122)
        Me.Pic7.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(48, 45)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic7.TabIndex = 0
        Me.Pic7.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic6.Image = My.Resources.Resources.LGP17_DoThis
        Me.Pic6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic6.Location = New System.Drawing.Point(387, 38)
        Me.Pic6.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(48, 45)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic6.TabIndex = 1
        Me.Pic6.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'HelpBox
        '
        Me.HelpBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpBox.Image = My.Resources.Resources.LGP24_Help
        Me.HelpBox.Location = New System.Drawing.Point(6, 6)
        Me.HelpBox.Margin = New System.Windows.Forms.Padding(6)
        Me.HelpBox.Name = "HelpBox"
        Me.HelpBox.Size = New System.Drawing.Size(68, 66)
        Me.HelpBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HelpBox.TabIndex = 35
        Me.HelpBox.TabStop = False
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
        Me.Close_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Close_Button.Location = New System.Drawing.Point(315, 28)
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
        Me.ListView1.Location = New System.Drawing.Point(6, 909)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(6)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(478, 368)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ICue_Bundles
        '
        Me.ICue_Bundles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ICue_Bundles.Controls.Add(Me.Button_Insert)
        Me.ICue_Bundles.Controls.Add(Me.ICueBundle_Description)
        Me.ICue_Bundles.Controls.Add(Me.Label1)
        Me.ICue_Bundles.Controls.Add(Me.Bundle05)
        Me.ICue_Bundles.Controls.Add(Me.Bundle06)
        Me.ICue_Bundles.Controls.Add(Me.Bundle02)
        Me.ICue_Bundles.Controls.Add(Me.Bundle04)
        Me.ICue_Bundles.Controls.Add(Me.Bundle01)
        Me.ICue_Bundles.Controls.Add(Me.Bundle03)
        Me.ICue_Bundles.Location = New System.Drawing.Point(12, 659)
        Me.ICue_Bundles.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ICue_Bundles.Name = "ICue_Bundles"
        Me.ICue_Bundles.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ICue_Bundles.Size = New System.Drawing.Size(460, 239)
        Me.ICue_Bundles.TabIndex = 38
        Me.ICue_Bundles.TabStop = False
        Me.ICue_Bundles.Text = "ICue Bundles"
        '
        'Button_Insert
        '
        Me.Button_Insert.Location = New System.Drawing.Point(116, 194)
        Me.Button_Insert.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button_Insert.Name = "Button_Insert"
        Me.Button_Insert.Size = New System.Drawing.Size(243, 36)
        Me.Button_Insert.TabIndex = 42
        Me.Button_Insert.Text = "Insert Selected Bundle"
        Me.Button_Insert.UseVisualStyleBackColor = True
        '
        'ICueBundle_Description
        '
        Me.ICueBundle_Description.Location = New System.Drawing.Point(14, 131)
        Me.ICueBundle_Description.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ICueBundle_Description.Name = "ICueBundle_Description"
        Me.ICueBundle_Description.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.ICueBundle_Description.Size = New System.Drawing.Size(422, 31)
        Me.ICueBundle_Description.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 100)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 25)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Description"
        '
        'Bundle05
        '
        Me.Bundle05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle05.Image = My.Resources.Resources.LGP17_Nbr05
        Me.Bundle05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle05.Location = New System.Drawing.Point(312, 48)
        Me.Bundle05.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle05.Name = "Bundle05"
        Me.Bundle05.Size = New System.Drawing.Size(48, 48)
        Me.Bundle05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle05.TabIndex = 38
        Me.Bundle05.TabStop = False
        '
        'Bundle06
        '
        Me.Bundle06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle06.Image = My.Resources.Resources.LGP17_Nbr06
        Me.Bundle06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle06.Location = New System.Drawing.Point(387, 48)
        Me.Bundle06.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle06.Name = "Bundle06"
        Me.Bundle06.Size = New System.Drawing.Size(48, 48)
        Me.Bundle06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle06.TabIndex = 39
        Me.Bundle06.TabStop = False
        '
        'Bundle02
        '
        Me.Bundle02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle02.Image = My.Resources.Resources.LGP17_Nbr02
        Me.Bundle02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle02.Location = New System.Drawing.Point(87, 48)
        Me.Bundle02.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle02.Name = "Bundle02"
        Me.Bundle02.Size = New System.Drawing.Size(48, 48)
        Me.Bundle02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle02.TabIndex = 37
        Me.Bundle02.TabStop = False
        '
        'Bundle04
        '
        Me.Bundle04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle04.Image = My.Resources.Resources.LGP17_Nbr04
        Me.Bundle04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle04.Location = New System.Drawing.Point(237, 48)
        Me.Bundle04.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle04.Name = "Bundle04"
        Me.Bundle04.Size = New System.Drawing.Size(48, 48)
        Me.Bundle04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle04.TabIndex = 36
        Me.Bundle04.TabStop = False
        '
        'Bundle01
        '
        Me.Bundle01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle01.Image = My.Resources.Resources.LGP17_Nbr01
        Me.Bundle01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle01.Location = New System.Drawing.Point(12, 48)
        Me.Bundle01.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle01.Name = "Bundle01"
        Me.Bundle01.Size = New System.Drawing.Size(48, 48)
        Me.Bundle01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle01.TabIndex = 35
        Me.Bundle01.TabStop = False
        '
        'Bundle03
        '
        Me.Bundle03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle03.Image = My.Resources.Resources.LGP17_Nbr03
        Me.Bundle03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle03.Location = New System.Drawing.Point(162, 48)
        Me.Bundle03.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle03.Name = "Bundle03"
        Me.Bundle03.Size = New System.Drawing.Size(48, 48)
        Me.Bundle03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle03.TabIndex = 34
        Me.Bundle03.TabStop = False
        '
        'Pic24
        '
        Me.Pic24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic24.Location = New System.Drawing.Point(386, 292)
        Me.Pic24.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic24.Name = "Pic24"
        Me.Pic24.Size = New System.Drawing.Size(48, 45)
        Me.Pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic24.TabIndex = 45
        Me.Pic24.TabStop = False
        '
        'Name24
        '
        Me.Name24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name24.Location = New System.Drawing.Point(382, 344)
        Me.Name24.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name24.Name = "Name24"
        Me.Name24.Size = New System.Drawing.Size(78, 28)
        Me.Name24.TabIndex = 46
        '
        'ICues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.ICue_Bundles)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.HelpBox)
        Me.Controls.Add(Me.ICues_Group)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "ICues"
        Me.Size = New System.Drawing.Size(490, 1283)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Pic_Time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ICues_Group.ResumeLayout(False)
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ICue_Bundles.ResumeLayout(False)
        Me.ICue_Bundles.PerformLayout()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Time As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Minutes As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_CueIcons As System.Windows.Forms.CheckBox
    Friend WithEvents ICues_Group As System.Windows.Forms.GroupBox
    Friend WithEvents Name5 As System.Windows.Forms.Label
    Friend WithEvents Name4 As System.Windows.Forms.Label
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents Name3 As System.Windows.Forms.Label
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Name9 As System.Windows.Forms.Label
    Friend WithEvents Name10 As System.Windows.Forms.Label
    Friend WithEvents Name11 As System.Windows.Forms.Label
    Friend WithEvents Name8 As System.Windows.Forms.Label
    Friend WithEvents Name12 As System.Windows.Forms.Label
    Friend WithEvents Name6 As System.Windows.Forms.Label
    Friend WithEvents Name7 As System.Windows.Forms.Label
    Friend WithEvents Pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents HelpBox As System.Windows.Forms.PictureBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Name14 As System.Windows.Forms.Label
    Friend WithEvents Pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents Name16 As System.Windows.Forms.Label
    Friend WithEvents Name13 As System.Windows.Forms.Label
    Friend WithEvents Name15 As System.Windows.Forms.Label
    Friend WithEvents Pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents Name17 As System.Windows.Forms.Label
    Friend WithEvents Pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents Name18 As System.Windows.Forms.Label
    Friend WithEvents Pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents Name19 As System.Windows.Forms.Label
    Friend WithEvents Pic19 As System.Windows.Forms.PictureBox
    Friend WithEvents Name22 As System.Windows.Forms.Label
    Friend WithEvents Pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents Name20 As System.Windows.Forms.Label
    Friend WithEvents Name23 As System.Windows.Forms.Label
    Friend WithEvents Pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic23 As System.Windows.Forms.PictureBox
    Friend WithEvents Name21 As System.Windows.Forms.Label
    Friend WithEvents Pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents ICue_Bundles As System.Windows.Forms.GroupBox
    Friend WithEvents Bundle05 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle06 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle02 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle04 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle01 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle03 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Insert As System.Windows.Forms.Button
    Friend WithEvents ICueBundle_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Name24 As System.Windows.Forms.Label
    Friend WithEvents Pic24 As System.Windows.Forms.PictureBox

End Class
