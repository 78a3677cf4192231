<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPPTAddAdvanced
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPPTAddAdvanced))
        Me.MsgText = New System.Windows.Forms.Label()
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Help_Button = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ProducerOnly = New System.Windows.Forms.RadioButton()
        Me.ParticipantOnly = New System.Windows.Forms.RadioButton()
        Me.PresenterOnly = New System.Windows.Forms.RadioButton()
        Me.TextInSlide = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button150 = New System.Windows.Forms.RadioButton()
        Me.Button300 = New System.Windows.Forms.RadioButton()
        Me.Button220 = New System.Windows.Forms.RadioButton()
        Me.Button96 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SlideNotes = New System.Windows.Forms.RadioButton()
        Me.NotesOnly = New System.Windows.Forms.RadioButton()
        Me.SlidesOnly = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Bundle3 = New System.Windows.Forms.RadioButton()
        Me.Bundle2 = New System.Windows.Forms.RadioButton()
        Me.Bundle1 = New System.Windows.Forms.RadioButton()
        Me.Bundle6 = New System.Windows.Forms.RadioButton()
        Me.Bundle5 = New System.Windows.Forms.RadioButton()
        Me.Bundle4 = New System.Windows.Forms.RadioButton()
        Me.Bundle06 = New System.Windows.Forms.PictureBox()
        Me.Bundle05 = New System.Windows.Forms.PictureBox()
        Me.Bundle01 = New System.Windows.Forms.PictureBox()
        Me.Bundle02 = New System.Windows.Forms.PictureBox()
        Me.Bundle04 = New System.Windows.Forms.PictureBox()
        Me.Bundle03 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MsgText
        '
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Location = New System.Drawing.Point(15, 330)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(467, 57)
        Me.MsgText.TabIndex = 8
        Me.MsgText.Text = "111"
        '
        'LGProLogo
        '
        Me.LGProLogo.AccessibleDescription = "SyvaTec Pro Logo, click for help."
        Me.LGProLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LGProLogo.Image = Global.DrateVel.My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.Location = New System.Drawing.Point(12, 396)
        Me.LGProLogo.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(174, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 7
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(538, 385)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 56)
        Me.TableLayoutPanel1.TabIndex = 6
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
        Me.ToolTip1.SetToolTip(Me.OK_Button, "Your customized settings are saved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and this form closes.")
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
        Me.ToolTip1.SetToolTip(Me.Cancel_Button, "No settings are saved and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this form closes.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(169, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(411, 25)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "For ""how to"" help click Instructions button."
        '
        'Help_Button
        '
        Me.Help_Button.Location = New System.Drawing.Point(12, 12)
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.Size = New System.Drawing.Size(130, 50)
        Me.Help_Button.TabIndex = 50
        Me.Help_Button.Text = "Instructions"
        Me.ToolTip1.SetToolTip(Me.Help_Button, "Click for ""how to"" help with this form.")
        Me.Help_Button.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ProducerOnly)
        Me.GroupBox7.Controls.Add(Me.ParticipantOnly)
        Me.GroupBox7.Controls.Add(Me.PresenterOnly)
        Me.GroupBox7.Location = New System.Drawing.Point(395, 80)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox7.Size = New System.Drawing.Size(195, 235)
        Me.GroupBox7.TabIndex = 52
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Note Options"
        Me.ToolTip1.SetToolTip(Me.GroupBox7, "If you used our DrataTro add-in for Word and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PowerPoint" & _
        " and designated slide notes for various" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "audiences, you can restrict the Notes" & _
        " transfer here.")
        '
        'ProducerOnly
        '
        Me.ProducerOnly.AutoSize = True
        Me.ProducerOnly.Location = New System.Drawing.Point(13, 153)
        Me.ProducerOnly.Name = "ProducerOnly"
        Me.ProducerOnly.Size = New System.Drawing.Size(149, 54)
        Me.ProducerOnly.TabIndex = 61
        Me.ProducerOnly.TabStop = True
        Me.ProducerOnly.Text = "Producer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only Notes"
        Me.ProducerOnly.UseVisualStyleBackColor = True
        '
        'ParticipantOnly
        '
        Me.ParticipantOnly.AutoSize = True
        Me.ParticipantOnly.Location = New System.Drawing.Point(13, 93)
        Me.ParticipantOnly.Name = "ParticipantOnly"
        Me.ParticipantOnly.Size = New System.Drawing.Size(149, 54)
        Me.ParticipantOnly.TabIndex = 60
        Me.ParticipantOnly.TabStop = True
        Me.ParticipantOnly.Text = "Participant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only Notes"
        Me.ParticipantOnly.UseVisualStyleBackColor = True
        '
        'PresenterOnly
        '
        Me.PresenterOnly.AutoSize = True
        Me.PresenterOnly.Location = New System.Drawing.Point(13, 33)
        Me.PresenterOnly.Name = "PresenterOnly"
        Me.PresenterOnly.Size = New System.Drawing.Size(149, 54)
        Me.PresenterOnly.TabIndex = 59
        Me.PresenterOnly.TabStop = True
        Me.PresenterOnly.Text = "Presenter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only Notes"
        Me.PresenterOnly.UseVisualStyleBackColor = True
        '
        'TextInSlide
        '
        Me.TextInSlide.AutoSize = True
        Me.TextInSlide.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextInSlide.Location = New System.Drawing.Point(12, 166)
        Me.TextInSlide.Margin = New System.Windows.Forms.Padding(6)
        Me.TextInSlide.Name = "TextInSlide"
        Me.TextInSlide.Size = New System.Drawing.Size(140, 29)
        Me.TextInSlide.TabIndex = 0
        Me.TextInSlide.Text = "Slide Text"
        Me.TextInSlide.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button150)
        Me.GroupBox2.Controls.Add(Me.Button300)
        Me.GroupBox2.Controls.Add(Me.Button220)
        Me.GroupBox2.Controls.Add(Me.Button96)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 80)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox2.Size = New System.Drawing.Size(180, 235)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Image Quality"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Pixel density of images created from the slides." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Our default is 220 but y" & _
        "ou can change to save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "file space.")
        '
        'Button150
        '
        Me.Button150.AutoSize = True
        Me.Button150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button150.Location = New System.Drawing.Point(14, 83)
        Me.Button150.Margin = New System.Windows.Forms.Padding(6)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(118, 29)
        Me.Button150.TabIndex = 3
        Me.Button150.Text = "150 PPI"
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button300
        '
        Me.Button300.AutoSize = True
        Me.Button300.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button300.Location = New System.Drawing.Point(12, 171)
        Me.Button300.Margin = New System.Windows.Forms.Padding(6)
        Me.Button300.Name = "Button300"
        Me.Button300.Size = New System.Drawing.Size(118, 29)
        Me.Button300.TabIndex = 2
        Me.Button300.Text = "300 PPI"
        Me.Button300.UseVisualStyleBackColor = True
        '
        'Button220
        '
        Me.Button220.AutoSize = True
        Me.Button220.Checked = True
        Me.Button220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button220.Location = New System.Drawing.Point(12, 127)
        Me.Button220.Margin = New System.Windows.Forms.Padding(6)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(118, 29)
        Me.Button220.TabIndex = 1
        Me.Button220.TabStop = True
        Me.Button220.Text = "220 PPI"
        Me.Button220.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.AutoSize = True
        Me.Button96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button96.Location = New System.Drawing.Point(14, 38)
        Me.Button96.Margin = New System.Windows.Forms.Padding(6)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(106, 29)
        Me.Button96.TabIndex = 0
        Me.Button96.Text = "96 PPI"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SlideNotes)
        Me.GroupBox1.Controls.Add(Me.NotesOnly)
        Me.GroupBox1.Controls.Add(Me.SlidesOnly)
        Me.GroupBox1.Controls.Add(Me.TextInSlide)
        Me.GroupBox1.Location = New System.Drawing.Point(207, 80)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(176, 235)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Transfer"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Our default is to transfer both an image of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the PPT slide and any associated n" & _
        "otes. If you" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "want to extract the text from the slide, mark the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sl" & _
        "ide Text box. For more detail see Instructions.")
        '
        'SlideNotes
        '
        Me.SlideNotes.AutoSize = True
        Me.SlideNotes.Checked = True
        Me.SlideNotes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SlideNotes.Location = New System.Drawing.Point(14, 125)
        Me.SlideNotes.Margin = New System.Windows.Forms.Padding(6)
        Me.SlideNotes.Name = "SlideNotes"
        Me.SlideNotes.Size = New System.Drawing.Size(87, 29)
        Me.SlideNotes.TabIndex = 2
        Me.SlideNotes.TabStop = True
        Me.SlideNotes.Text = "Both"
        Me.SlideNotes.UseVisualStyleBackColor = True
        '
        'NotesOnly
        '
        Me.NotesOnly.AutoSize = True
        Me.NotesOnly.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NotesOnly.Location = New System.Drawing.Point(14, 81)
        Me.NotesOnly.Margin = New System.Windows.Forms.Padding(6)
        Me.NotesOnly.Name = "NotesOnly"
        Me.NotesOnly.Size = New System.Drawing.Size(149, 29)
        Me.NotesOnly.TabIndex = 1
        Me.NotesOnly.Text = "Notes Only"
        Me.NotesOnly.UseVisualStyleBackColor = True
        '
        'SlidesOnly
        '
        Me.SlidesOnly.AutoSize = True
        Me.SlidesOnly.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SlidesOnly.Location = New System.Drawing.Point(14, 38)
        Me.SlidesOnly.Margin = New System.Windows.Forms.Padding(6)
        Me.SlidesOnly.Name = "SlidesOnly"
        Me.SlidesOnly.Size = New System.Drawing.Size(152, 29)
        Me.SlidesOnly.TabIndex = 0
        Me.SlidesOnly.Text = "Slides Only"
        Me.SlidesOnly.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Bundle3)
        Me.GroupBox3.Controls.Add(Me.Bundle2)
        Me.GroupBox3.Controls.Add(Me.Bundle1)
        Me.GroupBox3.Controls.Add(Me.Bundle6)
        Me.GroupBox3.Controls.Add(Me.Bundle5)
        Me.GroupBox3.Controls.Add(Me.Bundle4)
        Me.GroupBox3.Controls.Add(Me.Bundle06)
        Me.GroupBox3.Controls.Add(Me.Bundle05)
        Me.GroupBox3.Controls.Add(Me.Bundle01)
        Me.GroupBox3.Controls.Add(Me.Bundle02)
        Me.GroupBox3.Controls.Add(Me.Bundle04)
        Me.GroupBox3.Controls.Add(Me.Bundle03)
        Me.GroupBox3.Location = New System.Drawing.Point(599, 80)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(231, 235)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Add Bundles"
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "Extra blocks to be inserted after the slide and notes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For a descriptio" & _
        "n of the block sequence, hover over" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "each bundle number.")
        '
        'Bundle3
        '
        Me.Bundle3.AutoSize = True
        Me.Bundle3.Location = New System.Drawing.Point(11, 166)
        Me.Bundle3.Name = "Bundle3"
        Me.Bundle3.Size = New System.Drawing.Size(27, 26)
        Me.Bundle3.TabIndex = 69
        Me.Bundle3.TabStop = True
        Me.Bundle3.UseVisualStyleBackColor = True
        '
        'Bundle2
        '
        Me.Bundle2.AutoSize = True
        Me.Bundle2.Location = New System.Drawing.Point(11, 106)
        Me.Bundle2.Name = "Bundle2"
        Me.Bundle2.Size = New System.Drawing.Size(27, 26)
        Me.Bundle2.TabIndex = 68
        Me.Bundle2.TabStop = True
        Me.Bundle2.UseVisualStyleBackColor = True
        '
        'Bundle1
        '
        Me.Bundle1.AutoSize = True
        Me.Bundle1.Location = New System.Drawing.Point(11, 42)
        Me.Bundle1.Name = "Bundle1"
        Me.Bundle1.Size = New System.Drawing.Size(27, 26)
        Me.Bundle1.TabIndex = 67
        Me.Bundle1.TabStop = True
        Me.Bundle1.UseVisualStyleBackColor = True
        '
        'Bundle6
        '
        Me.Bundle6.AutoSize = True
        Me.Bundle6.Location = New System.Drawing.Point(127, 166)
        Me.Bundle6.Name = "Bundle6"
        Me.Bundle6.Size = New System.Drawing.Size(27, 26)
        Me.Bundle6.TabIndex = 66
        Me.Bundle6.TabStop = True
        Me.Bundle6.UseVisualStyleBackColor = True
        '
        'Bundle5
        '
        Me.Bundle5.AutoSize = True
        Me.Bundle5.Location = New System.Drawing.Point(127, 106)
        Me.Bundle5.Name = "Bundle5"
        Me.Bundle5.Size = New System.Drawing.Size(27, 26)
        Me.Bundle5.TabIndex = 65
        Me.Bundle5.TabStop = True
        Me.Bundle5.UseVisualStyleBackColor = True
        '
        'Bundle4
        '
        Me.Bundle4.AutoSize = True
        Me.Bundle4.Location = New System.Drawing.Point(127, 42)
        Me.Bundle4.Name = "Bundle4"
        Me.Bundle4.Size = New System.Drawing.Size(27, 26)
        Me.Bundle4.TabIndex = 59
        Me.Bundle4.TabStop = True
        Me.Bundle4.UseVisualStyleBackColor = True
        '
        'Bundle06
        '
        Me.Bundle06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle06.Image = Global.DrateVel.My.Resources.Resources.LGP17_Nbr06
        Me.Bundle06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle06.Location = New System.Drawing.Point(163, 157)
        Me.Bundle06.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle06.Name = "Bundle06"
        Me.Bundle06.Size = New System.Drawing.Size(48, 45)
        Me.Bundle06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle06.TabIndex = 64
        Me.Bundle06.TabStop = False
        '
        'Bundle05
        '
        Me.Bundle05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle05.Image = Global.DrateVel.My.Resources.Resources.LGP17_Nbr05
        Me.Bundle05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle05.Location = New System.Drawing.Point(163, 97)
        Me.Bundle05.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle05.Name = "Bundle05"
        Me.Bundle05.Size = New System.Drawing.Size(48, 45)
        Me.Bundle05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle05.TabIndex = 63
        Me.Bundle05.TabStop = False
        '
        'Bundle01
        '
        Me.Bundle01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle01.Image = Global.DrateVel.My.Resources.Resources.LGP17_Nbr01
        Me.Bundle01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle01.Location = New System.Drawing.Point(47, 33)
        Me.Bundle01.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle01.Name = "Bundle01"
        Me.Bundle01.Size = New System.Drawing.Size(48, 45)
        Me.Bundle01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle01.TabIndex = 60
        Me.Bundle01.TabStop = False
        '
        'Bundle02
        '
        Me.Bundle02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle02.Image = Global.DrateVel.My.Resources.Resources.LGP17_Nbr02
        Me.Bundle02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle02.Location = New System.Drawing.Point(47, 97)
        Me.Bundle02.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle02.Name = "Bundle02"
        Me.Bundle02.Size = New System.Drawing.Size(48, 45)
        Me.Bundle02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle02.TabIndex = 62
        Me.Bundle02.TabStop = False
        '
        'Bundle04
        '
        Me.Bundle04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle04.Image = Global.DrateVel.My.Resources.Resources.LGP17_Nbr04
        Me.Bundle04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle04.Location = New System.Drawing.Point(163, 33)
        Me.Bundle04.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle04.Name = "Bundle04"
        Me.Bundle04.Size = New System.Drawing.Size(48, 45)
        Me.Bundle04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle04.TabIndex = 61
        Me.Bundle04.TabStop = False
        '
        'Bundle03
        '
        Me.Bundle03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle03.Image = Global.DrateVel.My.Resources.Resources.LGP17_Nbr03
        Me.Bundle03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle03.Location = New System.Drawing.Point(47, 157)
        Me.Bundle03.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle03.Name = "Bundle03"
        Me.Bundle03.Size = New System.Drawing.Size(48, 45)
        Me.Bundle03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle03.TabIndex = 59
        Me.Bundle03.TabStop = False
        '
        'frmPPTAddAdvanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(845, 456)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Help_Button)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPPTAddAdvanced"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advanced PPT Slide Import Settings"
        Me.TopMost = True
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Help_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextInSlide As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button150 As System.Windows.Forms.RadioButton
    Friend WithEvents Button300 As System.Windows.Forms.RadioButton
    Friend WithEvents Button220 As System.Windows.Forms.RadioButton
    Friend WithEvents Button96 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SlideNotes As System.Windows.Forms.RadioButton
    Friend WithEvents NotesOnly As System.Windows.Forms.RadioButton
    Friend WithEvents SlidesOnly As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Bundle3 As System.Windows.Forms.RadioButton
    Friend WithEvents Bundle2 As System.Windows.Forms.RadioButton
    Friend WithEvents Bundle1 As System.Windows.Forms.RadioButton
    Friend WithEvents Bundle6 As System.Windows.Forms.RadioButton
    Friend WithEvents Bundle5 As System.Windows.Forms.RadioButton
    Friend WithEvents Bundle4 As System.Windows.Forms.RadioButton
    Friend WithEvents Bundle06 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle05 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle01 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle02 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle04 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle03 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ProducerOnly As System.Windows.Forms.RadioButton
    Friend WithEvents ParticipantOnly As System.Windows.Forms.RadioButton
    Friend WithEvents PresenterOnly As System.Windows.Forms.RadioButton
End Class
