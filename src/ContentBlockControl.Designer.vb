<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ContentBlockControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Pic01File = New System.Windows.Forms.PictureBox()
        Me.Pic01Name = New System.Windows.Forms.Label()
        Me.Pic02Name = New System.Windows.Forms.Label()
        Me.Pic02File = New System.Windows.Forms.PictureBox()
        Me.Pic24Name = New System.Windows.Forms.Label()
        Me.Pic24File = New System.Windows.Forms.PictureBox()
        Me.Pic21Name = New System.Windows.Forms.Label()
        Me.Pic21File = New System.Windows.Forms.PictureBox()
        Me.Pic04Name = New System.Windows.Forms.Label()
        Me.Pic04File = New System.Windows.Forms.PictureBox()
        Me.Pic03Name = New System.Windows.Forms.Label()
        Me.Pic03File = New System.Windows.Forms.PictureBox()
        Me.Pic22Name = New System.Windows.Forms.Label()
        Me.Pic22File = New System.Windows.Forms.PictureBox()
        Me.Pic13Name = New System.Windows.Forms.Label()
        Me.Pic13File = New System.Windows.Forms.PictureBox()
        Me.Pic06Name = New System.Windows.Forms.Label()
        Me.Pic06File = New System.Windows.Forms.PictureBox()
        Me.Pic05Name = New System.Windows.Forms.Label()
        Me.Pic05File = New System.Windows.Forms.PictureBox()
        Me.Pic07Name = New System.Windows.Forms.Label()
        Me.Pic07File = New System.Windows.Forms.PictureBox()
        Me.Pic23Name = New System.Windows.Forms.Label()
        Me.Pic23File = New System.Windows.Forms.PictureBox()
        Me.Pic09Name = New System.Windows.Forms.Label()
        Me.Pic09File = New System.Windows.Forms.PictureBox()
        Me.Pic08Name = New System.Windows.Forms.Label()
        Me.Pic08File = New System.Windows.Forms.PictureBox()
        Me.Pic11Name = New System.Windows.Forms.Label()
        Me.Pic11File = New System.Windows.Forms.PictureBox()
        Me.Pic10Name = New System.Windows.Forms.Label()
        Me.Pic10File = New System.Windows.Forms.PictureBox()
        Me.Pic16Name = New System.Windows.Forms.Label()
        Me.Pic16File = New System.Windows.Forms.PictureBox()
        Me.Pic15Name = New System.Windows.Forms.Label()
        Me.Pic15File = New System.Windows.Forms.PictureBox()
        Me.Pic14Name = New System.Windows.Forms.Label()
        Me.Pic14File = New System.Windows.Forms.PictureBox()
        Me.Pic12Name = New System.Windows.Forms.Label()
        Me.Pic12File = New System.Windows.Forms.PictureBox()
        Me.Pic20Name = New System.Windows.Forms.Label()
        Me.Pic20File = New System.Windows.Forms.PictureBox()
        Me.Pic19Name = New System.Windows.Forms.Label()
        Me.Pic19File = New System.Windows.Forms.PictureBox()
        Me.Pic18Name = New System.Windows.Forms.Label()
        Me.Pic18File = New System.Windows.Forms.PictureBox()
        Me.Pic17Name = New System.Windows.Forms.Label()
        Me.Pic17File = New System.Windows.Forms.PictureBox()
        Me.Close_Ribbon = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pic26Name = New System.Windows.Forms.Label()
        Me.Pic26File = New System.Windows.Forms.PictureBox()
        Me.Pic25Name = New System.Windows.Forms.Label()
        Me.Pic25File = New System.Windows.Forms.PictureBox()
        Me.Pic27Name = New System.Windows.Forms.Label()
        Me.Pic27File = New System.Windows.Forms.PictureBox()
        CType(Me.Pic01File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic02File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic24File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic21File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic04File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic03File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic22File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic06File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic05File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic07File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic23File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic09File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic08File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic16File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic20File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic19File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic18File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic17File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Close_Ribbon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic26File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic25File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic27File, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic01File
        '
        Me.Pic01File.Image = My.Resources.Resources.VC_Activity
        Me.Pic01File.Location = New System.Drawing.Point(3, 15)
        Me.Pic01File.Name = "Pic01File"
        Me.Pic01File.Size = New System.Drawing.Size(64, 64)
        Me.Pic01File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic01File.TabIndex = 1
        Me.Pic01File.TabStop = False
        '
        'Pic01Name
        '
        Me.Pic01Name.AutoSize = True
        Me.Pic01Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic01Name.Location = New System.Drawing.Point(-1, 96)
        Me.Pic01Name.Name = "Pic01Name"
        Me.Pic01Name.Size = New System.Drawing.Size(58, 20)
        Me.Pic01Name.TabIndex = 2
        Me.Pic01Name.Text = "Activity"
        '
        'Pic02Name
        '
        Me.Pic02Name.AutoSize = True
        Me.Pic02Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic02Name.Location = New System.Drawing.Point(82, 96)
        Me.Pic02Name.Name = "Pic02Name"
        Me.Pic02Name.Size = New System.Drawing.Size(50, 20)
        Me.Pic02Name.TabIndex = 4
        Me.Pic02Name.Text = "Audio"
        '
        'Pic02File
        '
        Me.Pic02File.Image = My.Resources.Resources.VC_Audio
        Me.Pic02File.Location = New System.Drawing.Point(86, 15)
        Me.Pic02File.Name = "Pic02File"
        Me.Pic02File.Size = New System.Drawing.Size(64, 64)
        Me.Pic02File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic02File.TabIndex = 3
        Me.Pic02File.TabStop = False
        '
        'Pic24Name
        '
        Me.Pic24Name.AutoSize = True
        Me.Pic24Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic24Name.Location = New System.Drawing.Point(1908, 96)
        Me.Pic24Name.Name = "Pic24Name"
        Me.Pic24Name.Size = New System.Drawing.Size(81, 20)
        Me.Pic24Name.TabIndex = 8
        Me.Pic24Name.Text = "Workbook"
        '
        'Pic24File
        '
        Me.Pic24File.Image = My.Resources.Resources.VC_Workbook
        Me.Pic24File.Location = New System.Drawing.Point(1912, 15)
        Me.Pic24File.Name = "Pic24File"
        Me.Pic24File.Size = New System.Drawing.Size(64, 64)
        Me.Pic24File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic24File.TabIndex = 7
        Me.Pic24File.TabStop = False
        '
        'Pic21Name
        '
        Me.Pic21Name.AutoSize = True
        Me.Pic21Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic21Name.Location = New System.Drawing.Point(1659, 96)
        Me.Pic21Name.Name = "Pic21Name"
        Me.Pic21Name.Size = New System.Drawing.Size(47, 20)
        Me.Pic21Name.TabIndex = 6
        Me.Pic21Name.Text = "Tools"
        '
        'Pic21File
        '
        Me.Pic21File.Image = My.Resources.Resources.VC_Tools
        Me.Pic21File.Location = New System.Drawing.Point(1663, 15)
        Me.Pic21File.Name = "Pic21File"
        Me.Pic21File.Size = New System.Drawing.Size(64, 64)
        Me.Pic21File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic21File.TabIndex = 5
        Me.Pic21File.TabStop = False
        '
        'Pic04Name
        '
        Me.Pic04Name.AutoSize = True
        Me.Pic04Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic04Name.Location = New System.Drawing.Point(248, 96)
        Me.Pic04Name.Name = "Pic04Name"
        Me.Pic04Name.Size = New System.Drawing.Size(79, 20)
        Me.Pic04Name.TabIndex = 12
        Me.Pic04Name.Text = "Computer"
        '
        'Pic04File
        '
        Me.Pic04File.Image = My.Resources.Resources.VC_Computer
        Me.Pic04File.Location = New System.Drawing.Point(252, 15)
        Me.Pic04File.Name = "Pic04File"
        Me.Pic04File.Size = New System.Drawing.Size(64, 64)
        Me.Pic04File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic04File.TabIndex = 11
        Me.Pic04File.TabStop = False
        '
        'Pic03Name
        '
        Me.Pic03Name.AutoSize = True
        Me.Pic03Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic03Name.Location = New System.Drawing.Point(165, 96)
        Me.Pic03Name.Name = "Pic03Name"
        Me.Pic03Name.Size = New System.Drawing.Size(54, 20)
        Me.Pic03Name.TabIndex = 10
        Me.Pic03Name.Text = "Check"
        '
        'Pic03File
        '
        Me.Pic03File.Image = My.Resources.Resources.VC_Check
        Me.Pic03File.Location = New System.Drawing.Point(169, 15)
        Me.Pic03File.Name = "Pic03File"
        Me.Pic03File.Size = New System.Drawing.Size(64, 64)
        Me.Pic03File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic03File.TabIndex = 9
        Me.Pic03File.TabStop = False
        '
        'Pic22Name
        '
        Me.Pic22Name.AutoSize = True
        Me.Pic22Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic22Name.Location = New System.Drawing.Point(1732, 96)
        Me.Pic22Name.Name = "Pic22Name"
        Me.Pic22Name.Size = New System.Drawing.Size(78, 20)
        Me.Pic22Name.TabIndex = 16
        Me.Pic22Name.Text = "Transition"
        '
        'Pic22File
        '
        Me.Pic22File.Image = My.Resources.Resources.VC_Transition
        Me.Pic22File.Location = New System.Drawing.Point(1746, 15)
        Me.Pic22File.Name = "Pic22File"
        Me.Pic22File.Size = New System.Drawing.Size(64, 64)
        Me.Pic22File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic22File.TabIndex = 15
        Me.Pic22File.TabStop = False
        '
        'Pic13Name
        '
        Me.Pic13Name.AutoSize = True
        Me.Pic13Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic13Name.Location = New System.Drawing.Point(993, 96)
        Me.Pic13Name.Name = "Pic13Name"
        Me.Pic13Name.Size = New System.Drawing.Size(70, 20)
        Me.Pic13Name.TabIndex = 14
        Me.Pic13Name.Text = "Pic Wide"
        '
        'Pic13File
        '
        Me.Pic13File.Image = My.Resources.Resources.VC_PicWide
        Me.Pic13File.Location = New System.Drawing.Point(999, 15)
        Me.Pic13File.Name = "Pic13File"
        Me.Pic13File.Size = New System.Drawing.Size(64, 64)
        Me.Pic13File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic13File.TabIndex = 13
        Me.Pic13File.TabStop = False
        '
        'Pic06Name
        '
        Me.Pic06Name.AutoSize = True
        Me.Pic06Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic06Name.Location = New System.Drawing.Point(416, 96)
        Me.Pic06Name.Name = "Pic06Name"
        Me.Pic06Name.Size = New System.Drawing.Size(53, 20)
        Me.Pic06Name.TabIndex = 20
        Me.Pic06Name.Text = "Game"
        '
        'Pic06File
        '
        Me.Pic06File.Image = My.Resources.Resources.VC_Game
        Me.Pic06File.Location = New System.Drawing.Point(418, 15)
        Me.Pic06File.Name = "Pic06File"
        Me.Pic06File.Size = New System.Drawing.Size(64, 64)
        Me.Pic06File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic06File.TabIndex = 19
        Me.Pic06File.TabStop = False
        '
        'Pic05Name
        '
        Me.Pic05Name.AutoSize = True
        Me.Pic05Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic05Name.Location = New System.Drawing.Point(331, 96)
        Me.Pic05Name.Name = "Pic05Name"
        Me.Pic05Name.Size = New System.Drawing.Size(70, 20)
        Me.Pic05Name.TabIndex = 18
        Me.Pic05Name.Text = "Flipchart"
        '
        'Pic05File
        '
        Me.Pic05File.Image = My.Resources.Resources.VC_Flipchart
        Me.Pic05File.Location = New System.Drawing.Point(335, 15)
        Me.Pic05File.Name = "Pic05File"
        Me.Pic05File.Size = New System.Drawing.Size(64, 64)
        Me.Pic05File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic05File.TabIndex = 17
        Me.Pic05File.TabStop = False
        '
        'Pic07Name
        '
        Me.Pic07Name.AutoSize = True
        Me.Pic07Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic07Name.Location = New System.Drawing.Point(494, 96)
        Me.Pic07Name.Name = "Pic07Name"
        Me.Pic07Name.Size = New System.Drawing.Size(71, 20)
        Me.Pic07Name.TabIndex = 24
        Me.Pic07Name.Text = "Highlight"
        '
        'Pic07File
        '
        Me.Pic07File.Image = My.Resources.Resources.VC_Highlight
        Me.Pic07File.Location = New System.Drawing.Point(501, 15)
        Me.Pic07File.Name = "Pic07File"
        Me.Pic07File.Size = New System.Drawing.Size(64, 64)
        Me.Pic07File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic07File.TabIndex = 23
        Me.Pic07File.TabStop = False
        '
        'Pic23Name
        '
        Me.Pic23Name.AutoSize = True
        Me.Pic23Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic23Name.Location = New System.Drawing.Point(1825, 96)
        Me.Pic23Name.Name = "Pic23Name"
        Me.Pic23Name.Size = New System.Drawing.Size(50, 20)
        Me.Pic23Name.TabIndex = 22
        Me.Pic23Name.Text = "Video"
        '
        'Pic23File
        '
        Me.Pic23File.Image = My.Resources.Resources.VC_Video
        Me.Pic23File.Location = New System.Drawing.Point(1829, 15)
        Me.Pic23File.Name = "Pic23File"
        Me.Pic23File.Size = New System.Drawing.Size(64, 64)
        Me.Pic23File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic23File.TabIndex = 21
        Me.Pic23File.TabStop = False
        '
        'Pic09Name
        '
        Me.Pic09Name.AutoSize = True
        Me.Pic09Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic09Name.Location = New System.Drawing.Point(663, 96)
        Me.Pic09Name.Name = "Pic09Name"
        Me.Pic09Name.Size = New System.Drawing.Size(79, 20)
        Me.Pic09Name.TabIndex = 28
        Me.Pic09Name.Text = "KeyPoints"
        '
        'Pic09File
        '
        Me.Pic09File.Image = My.Resources.Resources.VC_KeyPoints
        Me.Pic09File.Location = New System.Drawing.Point(667, 15)
        Me.Pic09File.Name = "Pic09File"
        Me.Pic09File.Size = New System.Drawing.Size(64, 64)
        Me.Pic09File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic09File.TabIndex = 27
        Me.Pic09File.TabStop = False
        '
        'Pic08Name
        '
        Me.Pic08Name.AutoSize = True
        Me.Pic08Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic08Name.Location = New System.Drawing.Point(571, 96)
        Me.Pic08Name.Name = "Pic08Name"
        Me.Pic08Name.Size = New System.Drawing.Size(78, 20)
        Me.Pic08Name.TabIndex = 26
        Me.Pic08Name.Text = "Important"
        '
        'Pic08File
        '
        Me.Pic08File.Image = My.Resources.Resources.VC_Important
        Me.Pic08File.Location = New System.Drawing.Point(584, 15)
        Me.Pic08File.Name = "Pic08File"
        Me.Pic08File.Size = New System.Drawing.Size(64, 64)
        Me.Pic08File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic08File.TabIndex = 25
        Me.Pic08File.TabStop = False
        '
        'Pic11Name
        '
        Me.Pic11Name.AutoSize = True
        Me.Pic11Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic11Name.Location = New System.Drawing.Point(829, 96)
        Me.Pic11Name.Name = "Pic11Name"
        Me.Pic11Name.Size = New System.Drawing.Size(74, 20)
        Me.Pic11Name.TabIndex = 32
        Me.Pic11Name.Text = "Objective"
        '
        'Pic11File
        '
        Me.Pic11File.Image = My.Resources.Resources.VC_Objective
        Me.Pic11File.Location = New System.Drawing.Point(833, 15)
        Me.Pic11File.Name = "Pic11File"
        Me.Pic11File.Size = New System.Drawing.Size(64, 64)
        Me.Pic11File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic11File.TabIndex = 31
        Me.Pic11File.TabStop = False
        '
        'Pic10Name
        '
        Me.Pic10Name.AutoSize = True
        Me.Pic10Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic10Name.Location = New System.Drawing.Point(764, 96)
        Me.Pic10Name.Name = "Pic10Name"
        Me.Pic10Name.Size = New System.Drawing.Size(36, 20)
        Me.Pic10Name.TabIndex = 30
        Me.Pic10Name.Text = "Lab"
        '
        'Pic10File
        '
        Me.Pic10File.Image = My.Resources.Resources.VC_Lab
        Me.Pic10File.Location = New System.Drawing.Point(750, 15)
        Me.Pic10File.Name = "Pic10File"
        Me.Pic10File.Size = New System.Drawing.Size(64, 64)
        Me.Pic10File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic10File.TabIndex = 29
        Me.Pic10File.TabStop = False
        '
        'Pic16Name
        '
        Me.Pic16Name.AutoSize = True
        Me.Pic16Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic16Name.Location = New System.Drawing.Point(1244, 96)
        Me.Pic16Name.Name = "Pic16Name"
        Me.Pic16Name.Size = New System.Drawing.Size(79, 20)
        Me.Pic16Name.TabIndex = 40
        Me.Pic16Name.Text = "Projection"
        '
        'Pic16File
        '
        Me.Pic16File.Image = My.Resources.Resources.VC_Projection
        Me.Pic16File.Location = New System.Drawing.Point(1248, 15)
        Me.Pic16File.Name = "Pic16File"
        Me.Pic16File.Size = New System.Drawing.Size(64, 64)
        Me.Pic16File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic16File.TabIndex = 39
        Me.Pic16File.TabStop = False
        '
        'Pic15Name
        '
        Me.Pic15Name.AutoSize = True
        Me.Pic15Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic15Name.Location = New System.Drawing.Point(1168, 96)
        Me.Pic15Name.Name = "Pic15Name"
        Me.Pic15Name.Size = New System.Drawing.Size(66, 20)
        Me.Pic15Name.TabIndex = 38
        Me.Pic15Name.Text = "Process"
        '
        'Pic15File
        '
        Me.Pic15File.Image = My.Resources.Resources.VC_Process
        Me.Pic15File.Location = New System.Drawing.Point(1165, 15)
        Me.Pic15File.Name = "Pic15File"
        Me.Pic15File.Size = New System.Drawing.Size(64, 64)
        Me.Pic15File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic15File.TabIndex = 37
        Me.Pic15File.TabStop = False
        '
        'Pic14Name
        '
        Me.Pic14Name.AutoSize = True
        Me.Pic14Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic14Name.Location = New System.Drawing.Point(1078, 96)
        Me.Pic14Name.Name = "Pic14Name"
        Me.Pic14Name.Size = New System.Drawing.Size(84, 20)
        Me.Pic14Name.TabIndex = 36
        Me.Pic14Name.Text = "PPT Notes"
        '
        'Pic14File
        '
        Me.Pic14File.Image = My.Resources.Resources.VC_PPT_Notes
        Me.Pic14File.Location = New System.Drawing.Point(1082, 15)
        Me.Pic14File.Name = "Pic14File"
        Me.Pic14File.Size = New System.Drawing.Size(64, 64)
        Me.Pic14File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic14File.TabIndex = 35
        Me.Pic14File.TabStop = False
        '
        'Pic12Name
        '
        Me.Pic12Name.AutoSize = True
        Me.Pic12Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic12Name.Location = New System.Drawing.Point(912, 96)
        Me.Pic12Name.Name = "Pic12Name"
        Me.Pic12Name.Size = New System.Drawing.Size(58, 20)
        Me.Pic12Name.TabIndex = 34
        Me.Pic12Name.Text = "Picture"
        '
        'Pic12File
        '
        Me.Pic12File.Image = My.Resources.Resources.VC_Picture
        Me.Pic12File.Location = New System.Drawing.Point(916, 15)
        Me.Pic12File.Name = "Pic12File"
        Me.Pic12File.Size = New System.Drawing.Size(64, 64)
        Me.Pic12File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic12File.TabIndex = 33
        Me.Pic12File.TabStop = False
        '
        'Pic20Name
        '
        Me.Pic20Name.AutoSize = True
        Me.Pic20Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic20Name.Location = New System.Drawing.Point(1576, 96)
        Me.Pic20Name.Name = "Pic20Name"
        Me.Pic20Name.Size = New System.Drawing.Size(43, 20)
        Me.Pic20Name.TabIndex = 48
        Me.Pic20Name.Text = "Time"
        '
        'Pic20File
        '
        Me.Pic20File.Image = My.Resources.Resources.VC_Time
        Me.Pic20File.Location = New System.Drawing.Point(1580, 15)
        Me.Pic20File.Name = "Pic20File"
        Me.Pic20File.Size = New System.Drawing.Size(64, 64)
        Me.Pic20File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic20File.TabIndex = 47
        Me.Pic20File.TabStop = False
        '
        'Pic19Name
        '
        Me.Pic19Name.AutoSize = True
        Me.Pic19Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic19Name.Location = New System.Drawing.Point(1496, 96)
        Me.Pic19Name.Name = "Pic19Name"
        Me.Pic19Name.Size = New System.Drawing.Size(65, 20)
        Me.Pic19Name.TabIndex = 46
        Me.Pic19Name.Text = "SayThis"
        '
        'Pic19File
        '
        Me.Pic19File.Image = My.Resources.Resources.VC_SayThis
        Me.Pic19File.Location = New System.Drawing.Point(1497, 15)
        Me.Pic19File.Name = "Pic19File"
        Me.Pic19File.Size = New System.Drawing.Size(64, 64)
        Me.Pic19File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic19File.TabIndex = 45
        Me.Pic19File.TabStop = False
        '
        'Pic18Name
        '
        Me.Pic18Name.AutoSize = True
        Me.Pic18Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic18Name.Location = New System.Drawing.Point(1410, 96)
        Me.Pic18Name.Name = "Pic18Name"
        Me.Pic18Name.Size = New System.Drawing.Size(71, 20)
        Me.Pic18Name.TabIndex = 44
        Me.Pic18Name.Text = "RolePlay"
        '
        'Pic18File
        '
        Me.Pic18File.Image = My.Resources.Resources.VC_RolePlay
        Me.Pic18File.Location = New System.Drawing.Point(1414, 15)
        Me.Pic18File.Name = "Pic18File"
        Me.Pic18File.Size = New System.Drawing.Size(64, 64)
        Me.Pic18File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic18File.TabIndex = 43
        Me.Pic18File.TabStop = False
        '
        'Pic17Name
        '
        Me.Pic17Name.AutoSize = True
        Me.Pic17Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic17Name.Location = New System.Drawing.Point(1346, 96)
        Me.Pic17Name.Name = "Pic17Name"
        Me.Pic17Name.Size = New System.Drawing.Size(32, 20)
        Me.Pic17Name.TabIndex = 42
        Me.Pic17Name.Text = "Q&A"
        '
        'Pic17File
        '
        Me.Pic17File.Image = My.Resources.Resources.VC_QA
        Me.Pic17File.Location = New System.Drawing.Point(1331, 15)
        Me.Pic17File.Name = "Pic17File"
        Me.Pic17File.Size = New System.Drawing.Size(64, 64)
        Me.Pic17File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic17File.TabIndex = 41
        Me.Pic17File.TabStop = False
        '
        'Close_Ribbon
        '
        Me.Close_Ribbon.Image = My.Resources.Resources.LGPro_Toggle_Off
        Me.Close_Ribbon.Location = New System.Drawing.Point(2264, 8)
        Me.Close_Ribbon.Name = "Close_Ribbon"
        Me.Close_Ribbon.Size = New System.Drawing.Size(99, 76)
        Me.Close_Ribbon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Close_Ribbon.TabIndex = 49
        Me.Close_Ribbon.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2277, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 25)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Close"
        '
        'Pic26Name
        '
        Me.Pic26Name.AutoSize = True
        Me.Pic26Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic26Name.Location = New System.Drawing.Point(2083, 96)
        Me.Pic26Name.Name = "Pic26Name"
        Me.Pic26Name.Size = New System.Drawing.Size(50, 20)
        Me.Pic26Name.TabIndex = 56
        Me.Pic26Name.Text = "Video"
        '
        'Pic26File
        '
        Me.Pic26File.Image = My.Resources.Resources.VC_Video
        Me.Pic26File.Location = New System.Drawing.Point(2087, 15)
        Me.Pic26File.Name = "Pic26File"
        Me.Pic26File.Size = New System.Drawing.Size(64, 64)
        Me.Pic26File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic26File.TabIndex = 55
        Me.Pic26File.TabStop = False
        '
        'Pic25Name
        '
        Me.Pic25Name.AutoSize = True
        Me.Pic25Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic25Name.Location = New System.Drawing.Point(1990, 96)
        Me.Pic25Name.Name = "Pic25Name"
        Me.Pic25Name.Size = New System.Drawing.Size(78, 20)
        Me.Pic25Name.TabIndex = 54
        Me.Pic25Name.Text = "Transition"
        '
        'Pic25File
        '
        Me.Pic25File.Image = My.Resources.Resources.VC_Transition
        Me.Pic25File.Location = New System.Drawing.Point(2004, 15)
        Me.Pic25File.Name = "Pic25File"
        Me.Pic25File.Size = New System.Drawing.Size(64, 64)
        Me.Pic25File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic25File.TabIndex = 53
        Me.Pic25File.TabStop = False
        '
        'Pic27Name
        '
        Me.Pic27Name.AutoSize = True
        Me.Pic27Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic27Name.Location = New System.Drawing.Point(2166, 96)
        Me.Pic27Name.Name = "Pic27Name"
        Me.Pic27Name.Size = New System.Drawing.Size(81, 20)
        Me.Pic27Name.TabIndex = 52
        Me.Pic27Name.Text = "Workbook"
        '
        'Pic27File
        '
        Me.Pic27File.Image = My.Resources.Resources.VC_Workbook
        Me.Pic27File.Location = New System.Drawing.Point(2170, 15)
        Me.Pic27File.Name = "Pic27File"
        Me.Pic27File.Size = New System.Drawing.Size(64, 64)
        Me.Pic27File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic27File.TabIndex = 51
        Me.Pic27File.TabStop = False
        '
        'ContentBlockControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(3, 3)
        Me.Controls.Add(Me.Pic26Name)
        Me.Controls.Add(Me.Pic26File)
        Me.Controls.Add(Me.Pic25Name)
        Me.Controls.Add(Me.Pic25File)
        Me.Controls.Add(Me.Pic27Name)
        Me.Controls.Add(Me.Pic27File)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Close_Ribbon)
        Me.Controls.Add(Me.Pic20Name)
        Me.Controls.Add(Me.Pic20File)
        Me.Controls.Add(Me.Pic19Name)
        Me.Controls.Add(Me.Pic19File)
        Me.Controls.Add(Me.Pic18Name)
        Me.Controls.Add(Me.Pic18File)
        Me.Controls.Add(Me.Pic17Name)
        Me.Controls.Add(Me.Pic17File)
        Me.Controls.Add(Me.Pic16Name)
        Me.Controls.Add(Me.Pic16File)
        Me.Controls.Add(Me.Pic15Name)
        Me.Controls.Add(Me.Pic15File)
        Me.Controls.Add(Me.Pic14Name)
        Me.Controls.Add(Me.Pic14File)
        Me.Controls.Add(Me.Pic12Name)
        Me.Controls.Add(Me.Pic12File)
        Me.Controls.Add(Me.Pic11Name)
        Me.Controls.Add(Me.Pic11File)
        Me.Controls.Add(Me.Pic10Name)
        Me.Controls.Add(Me.Pic10File)
        Me.Controls.Add(Me.Pic09Name)
        Me.Controls.Add(Me.Pic09File)
        Me.Controls.Add(Me.Pic08Name)
        Me.Controls.Add(Me.Pic08File)
        Me.Controls.Add(Me.Pic07Name)
        Me.Controls.Add(Me.Pic07File)
        Me.Controls.Add(Me.Pic23Name)
        Me.Controls.Add(Me.Pic23File)
        Me.Controls.Add(Me.Pic06Name)
        Me.Controls.Add(Me.Pic06File)
        Me.Controls.Add(Me.Pic05Name)
        Me.Controls.Add(Me.Pic05File)
        Me.Controls.Add(Me.Pic22Name)
        Me.Controls.Add(Me.Pic22File)
        Me.Controls.Add(Me.Pic13Name)
        Me.Controls.Add(Me.Pic13File)
        Me.Controls.Add(Me.Pic04Name)
        Me.Controls.Add(Me.Pic04File)
        Me.Controls.Add(Me.Pic03Name)
        Me.Controls.Add(Me.Pic03File)
        Me.Controls.Add(Me.Pic24Name)
        Me.Controls.Add(Me.Pic24File)
        Me.Controls.Add(Me.Pic21Name)
        Me.Controls.Add(Me.Pic21File)
        Me.Controls.Add(Me.Pic02Name)
        Me.Controls.Add(Me.Pic02File)
        Me.Controls.Add(Me.Pic01Name)
        Me.Controls.Add(Me.Pic01File)
        Me.Name = "ContentBlockControl"
        Me.Size = New System.Drawing.Size(2405, 179)
        CType(Me.Pic01File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic02File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic24File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic21File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic04File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic03File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic22File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic06File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic05File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic07File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic23File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic09File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic08File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic16File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic20File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic19File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic18File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic17File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Close_Ribbon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic26File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic25File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic27File, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Pic01File As Windows.Forms.PictureBox
    Friend WithEvents Pic01Name As Windows.Forms.Label
    Friend WithEvents Pic02Name As Windows.Forms.Label
    Friend WithEvents Pic02File As Windows.Forms.PictureBox
    Friend WithEvents Pic24Name As Windows.Forms.Label
    Friend WithEvents Pic24File As Windows.Forms.PictureBox
    Friend WithEvents Pic21Name As Windows.Forms.Label
    Friend WithEvents Pic21File As Windows.Forms.PictureBox
    Friend WithEvents Pic04Name As Windows.Forms.Label
    Friend WithEvents Pic04File As Windows.Forms.PictureBox
    Friend WithEvents Pic03Name As Windows.Forms.Label
    Friend WithEvents Pic03File As Windows.Forms.PictureBox
    Friend WithEvents Pic22Name As Windows.Forms.Label
    Friend WithEvents Pic22File As Windows.Forms.PictureBox
    Friend WithEvents Pic13Name As Windows.Forms.Label
    Friend WithEvents Pic13File As Windows.Forms.PictureBox
    Friend WithEvents Pic06Name As Windows.Forms.Label
    Friend WithEvents Pic06File As Windows.Forms.PictureBox
    Friend WithEvents Pic05Name As Windows.Forms.Label
    Friend WithEvents Pic05File As Windows.Forms.PictureBox
    Friend WithEvents Pic07Name As Windows.Forms.Label
    Friend WithEvents Pic07File As Windows.Forms.PictureBox
    Friend WithEvents Pic23Name As Windows.Forms.Label
    Friend WithEvents Pic23File As Windows.Forms.PictureBox
    Friend WithEvents Pic09Name As Windows.Forms.Label
    Friend WithEvents Pic09File As Windows.Forms.PictureBox
    Friend WithEvents Pic08Name As Windows.Forms.Label
    Friend WithEvents Pic08File As Windows.Forms.PictureBox
    Friend WithEvents Pic11Name As Windows.Forms.Label
    Friend WithEvents Pic11File As Windows.Forms.PictureBox
    Friend WithEvents Pic10Name As Windows.Forms.Label
    Friend WithEvents Pic10File As Windows.Forms.PictureBox
    Friend WithEvents Pic16Name As Windows.Forms.Label
    Friend WithEvents Pic16File As Windows.Forms.PictureBox
    Friend WithEvents Pic15Name As Windows.Forms.Label
    Friend WithEvents Pic15File As Windows.Forms.PictureBox
    Friend WithEvents Pic14Name As Windows.Forms.Label
    Friend WithEvents Pic14File As Windows.Forms.PictureBox
    Friend WithEvents Pic12Name As Windows.Forms.Label
    Friend WithEvents Pic12File As Windows.Forms.PictureBox
    Friend WithEvents Pic20Name As Windows.Forms.Label
    Friend WithEvents Pic20File As Windows.Forms.PictureBox
    Friend WithEvents Pic19Name As Windows.Forms.Label
    Friend WithEvents Pic19File As Windows.Forms.PictureBox
    Friend WithEvents Pic18Name As Windows.Forms.Label
    Friend WithEvents Pic18File As Windows.Forms.PictureBox
    Friend WithEvents Pic17Name As Windows.Forms.Label
    Friend WithEvents Pic17File As Windows.Forms.PictureBox
    Friend WithEvents Close_Ribbon As Windows.Forms.PictureBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Pic26Name As Windows.Forms.Label
    Friend WithEvents Pic26File As Windows.Forms.PictureBox
    Friend WithEvents Pic25Name As Windows.Forms.Label
    Friend WithEvents Pic25File As Windows.Forms.PictureBox
    Friend WithEvents Pic27Name As Windows.Forms.Label
    Friend WithEvents Pic27File As Windows.Forms.PictureBox
End Class
