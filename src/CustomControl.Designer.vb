<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomControl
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
        Me.Pic01File = New System.Windows.Forms.PictureBox()
        Me.Pic01Name = New System.Windows.Forms.Label()
        Me.Pic02Name = New System.Windows.Forms.Label()
        Me.Pic02File = New System.Windows.Forms.PictureBox()
        Me.Pic04Name = New System.Windows.Forms.Label()
        Me.Pic04File = New System.Windows.Forms.PictureBox()
        Me.Pic03Name = New System.Windows.Forms.Label()
        Me.Pic03File = New System.Windows.Forms.PictureBox()
        Me.Pic13Name = New System.Windows.Forms.Label()
        Me.Pic06Name = New System.Windows.Forms.Label()
        Me.Pic06File = New System.Windows.Forms.PictureBox()
        Me.Pic05Name = New System.Windows.Forms.Label()
        Me.Pic05File = New System.Windows.Forms.PictureBox()
        Me.Pic07Name = New System.Windows.Forms.Label()
        Me.Pic07File = New System.Windows.Forms.PictureBox()
        Me.Pic09Name = New System.Windows.Forms.Label()
        Me.Pic09File = New System.Windows.Forms.PictureBox()
        Me.Pic08Name = New System.Windows.Forms.Label()
        Me.Pic08File = New System.Windows.Forms.PictureBox()
        Me.Pic11Name = New System.Windows.Forms.Label()
        Me.Pic11File = New System.Windows.Forms.PictureBox()
        Me.Pic10Name = New System.Windows.Forms.Label()
        Me.Pic10File = New System.Windows.Forms.PictureBox()
        Me.Pic13File = New System.Windows.Forms.PictureBox()
        Me.Pic12Name = New System.Windows.Forms.Label()
        Me.Pic12File = New System.Windows.Forms.PictureBox()
        Me.Close_Ribbon = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pic15File = New System.Windows.Forms.PictureBox()
        Me.Pic14File = New System.Windows.Forms.PictureBox()
        Me.Pic14Name = New System.Windows.Forms.Label()
        Me.Pic15Name = New System.Windows.Forms.Label()
        CType(Me.Pic01File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic02File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic04File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic03File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic06File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic05File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic07File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic09File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic08File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Close_Ribbon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15File, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14File, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic01File
        '
        Me.Pic01File.Image = My.Resources.Resources.VC_Breakout1
        Me.Pic01File.InitialImage = My.Resources.Resources.VC_Breakout1
        Me.Pic01File.Location = New System.Drawing.Point(20, 15)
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
        Me.Pic01Name.Location = New System.Drawing.Point(16, 96)
        Me.Pic01Name.Name = "Pic01Name"
        Me.Pic01Name.Size = New System.Drawing.Size(58, 20)
        Me.Pic01Name.TabIndex = 2
        Me.Pic01Name.Text = "Activity"
        '
        'Pic02Name
        '
        Me.Pic02Name.AutoSize = True
        Me.Pic02Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic02Name.Location = New System.Drawing.Point(111, 97)
        Me.Pic02Name.Name = "Pic02Name"
        Me.Pic02Name.Size = New System.Drawing.Size(50, 20)
        Me.Pic02Name.TabIndex = 4
        Me.Pic02Name.Text = "Audio"
        '
        'Pic02File
        '
        Me.Pic02File.Image = My.Resources.Resources.VC_Chat1
        Me.Pic02File.Location = New System.Drawing.Point(115, 15)
        Me.Pic02File.Name = "Pic02File"
        Me.Pic02File.Size = New System.Drawing.Size(64, 64)
        Me.Pic02File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic02File.TabIndex = 3
        Me.Pic02File.TabStop = False
        '
        'Pic04Name
        '
        Me.Pic04Name.AutoSize = True
        Me.Pic04Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic04Name.Location = New System.Drawing.Point(290, 97)
        Me.Pic04Name.Name = "Pic04Name"
        Me.Pic04Name.Size = New System.Drawing.Size(79, 20)
        Me.Pic04Name.TabIndex = 12
        Me.Pic04Name.Text = "Computer"
        '
        'Pic04File
        '
        Me.Pic04File.Image = My.Resources.Resources.VC_Computer
        Me.Pic04File.Location = New System.Drawing.Point(305, 15)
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
        Me.Pic03Name.Location = New System.Drawing.Point(206, 97)
        Me.Pic03Name.Name = "Pic03Name"
        Me.Pic03Name.Size = New System.Drawing.Size(54, 20)
        Me.Pic03Name.TabIndex = 10
        Me.Pic03Name.Text = "Check"
        '
        'Pic03File
        '
        Me.Pic03File.Image = My.Resources.Resources.VC_Check
        Me.Pic03File.Location = New System.Drawing.Point(210, 15)
        Me.Pic03File.Name = "Pic03File"
        Me.Pic03File.Size = New System.Drawing.Size(64, 64)
        Me.Pic03File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic03File.TabIndex = 9
        Me.Pic03File.TabStop = False
        '
        'Pic13Name
        '
        Me.Pic13Name.AutoSize = True
        Me.Pic13Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic13Name.Location = New System.Drawing.Point(1154, 97)
        Me.Pic13Name.Name = "Pic13Name"
        Me.Pic13Name.Size = New System.Drawing.Size(70, 20)
        Me.Pic13Name.TabIndex = 14
        Me.Pic13Name.Text = "Pic Wide"
        '
        'Pic06Name
        '
        Me.Pic06Name.AutoSize = True
        Me.Pic06Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic06Name.Location = New System.Drawing.Point(491, 97)
        Me.Pic06Name.Name = "Pic06Name"
        Me.Pic06Name.Size = New System.Drawing.Size(53, 20)
        Me.Pic06Name.TabIndex = 20
        Me.Pic06Name.Text = "Game"
        '
        'Pic06File
        '
        Me.Pic06File.Image = My.Resources.Resources.VC_Game
        Me.Pic06File.Location = New System.Drawing.Point(495, 15)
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
        Me.Pic05Name.Location = New System.Drawing.Point(396, 97)
        Me.Pic05Name.Name = "Pic05Name"
        Me.Pic05Name.Size = New System.Drawing.Size(70, 20)
        Me.Pic05Name.TabIndex = 18
        Me.Pic05Name.Text = "Flipchart"
        '
        'Pic05File
        '
        Me.Pic05File.Image = My.Resources.Resources.VC_Flipchart
        Me.Pic05File.Location = New System.Drawing.Point(400, 15)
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
        Me.Pic07Name.Location = New System.Drawing.Point(586, 97)
        Me.Pic07Name.Name = "Pic07Name"
        Me.Pic07Name.Size = New System.Drawing.Size(71, 20)
        Me.Pic07Name.TabIndex = 24
        Me.Pic07Name.Text = "Highlight"
        '
        'Pic07File
        '
        Me.Pic07File.Image = My.Resources.Resources.VC_Highlight
        Me.Pic07File.Location = New System.Drawing.Point(590, 15)
        Me.Pic07File.Name = "Pic07File"
        Me.Pic07File.Size = New System.Drawing.Size(64, 64)
        Me.Pic07File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic07File.TabIndex = 23
        Me.Pic07File.TabStop = False
        '
        'Pic09Name
        '
        Me.Pic09Name.AutoSize = True
        Me.Pic09Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic09Name.Location = New System.Drawing.Point(776, 96)
        Me.Pic09Name.Name = "Pic09Name"
        Me.Pic09Name.Size = New System.Drawing.Size(79, 20)
        Me.Pic09Name.TabIndex = 28
        Me.Pic09Name.Text = "KeyPoints"
        '
        'Pic09File
        '
        Me.Pic09File.Image = My.Resources.Resources.VC_KeyPoints
        Me.Pic09File.Location = New System.Drawing.Point(780, 15)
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
        Me.Pic08Name.Location = New System.Drawing.Point(681, 97)
        Me.Pic08Name.Name = "Pic08Name"
        Me.Pic08Name.Size = New System.Drawing.Size(78, 20)
        Me.Pic08Name.TabIndex = 26
        Me.Pic08Name.Text = "Important"
        '
        'Pic08File
        '
        Me.Pic08File.Image = My.Resources.Resources.VC_Important
        Me.Pic08File.Location = New System.Drawing.Point(685, 15)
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
        Me.Pic11Name.Location = New System.Drawing.Point(966, 96)
        Me.Pic11Name.Name = "Pic11Name"
        Me.Pic11Name.Size = New System.Drawing.Size(74, 20)
        Me.Pic11Name.TabIndex = 32
        Me.Pic11Name.Text = "Objective"
        '
        'Pic11File
        '
        Me.Pic11File.Image = My.Resources.Resources.VC_Objective
        Me.Pic11File.Location = New System.Drawing.Point(970, 15)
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
        Me.Pic10Name.Location = New System.Drawing.Point(871, 97)
        Me.Pic10Name.Name = "Pic10Name"
        Me.Pic10Name.Size = New System.Drawing.Size(36, 20)
        Me.Pic10Name.TabIndex = 30
        Me.Pic10Name.Text = "Lab"
        '
        'Pic10File
        '
        Me.Pic10File.Image = My.Resources.Resources.VC_Lab
        Me.Pic10File.Location = New System.Drawing.Point(875, 15)
        Me.Pic10File.Name = "Pic10File"
        Me.Pic10File.Size = New System.Drawing.Size(64, 64)
        Me.Pic10File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic10File.TabIndex = 29
        Me.Pic10File.TabStop = False
        '
        'Pic13File
        '
        Me.Pic13File.Image = My.Resources.Resources.VC_PPT_Notes
        Me.Pic13File.Location = New System.Drawing.Point(1160, 15)
        Me.Pic13File.Name = "Pic13File"
        Me.Pic13File.Size = New System.Drawing.Size(64, 64)
        Me.Pic13File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic13File.TabIndex = 35
        Me.Pic13File.TabStop = False
        '
        'Pic12Name
        '
        Me.Pic12Name.AutoSize = True
        Me.Pic12Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic12Name.Location = New System.Drawing.Point(1061, 96)
        Me.Pic12Name.Name = "Pic12Name"
        Me.Pic12Name.Size = New System.Drawing.Size(58, 20)
        Me.Pic12Name.TabIndex = 34
        Me.Pic12Name.Text = "Picture"
        '
        'Pic12File
        '
        Me.Pic12File.Image = My.Resources.Resources.VC_Picture
        Me.Pic12File.Location = New System.Drawing.Point(1065, 15)
        Me.Pic12File.Name = "Pic12File"
        Me.Pic12File.Size = New System.Drawing.Size(64, 64)
        Me.Pic12File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic12File.TabIndex = 33
        Me.Pic12File.TabStop = False
        '
        'Close_Ribbon
        '
        Me.Close_Ribbon.Image = My.Resources.Resources.LGPro_Toggle_Off
        Me.Close_Ribbon.Location = New System.Drawing.Point(1468, 3)
        Me.Close_Ribbon.Name = "Close_Ribbon"
        Me.Close_Ribbon.Size = New System.Drawing.Size(99, 76)
        Me.Close_Ribbon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Close_Ribbon.TabIndex = 49
        Me.Close_Ribbon.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1482, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 25)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Close"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1441, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 20)
        Me.Label2.TabIndex = 55
        '
        'Pic15File
        '
        Me.Pic15File.Image = My.Resources.Resources.VC_PPT_Notes
        Me.Pic15File.Location = New System.Drawing.Point(1350, 15)
        Me.Pic15File.Name = "Pic15File"
        Me.Pic15File.Size = New System.Drawing.Size(64, 64)
        Me.Pic15File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic15File.TabIndex = 54
        Me.Pic15File.TabStop = False
        '
        'Pic14File
        '
        Me.Pic14File.Image = My.Resources.Resources.VC_Picture
        Me.Pic14File.Location = New System.Drawing.Point(1255, 15)
        Me.Pic14File.Name = "Pic14File"
        Me.Pic14File.Size = New System.Drawing.Size(64, 64)
        Me.Pic14File.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic14File.TabIndex = 52
        Me.Pic14File.TabStop = False
        '
        'Pic14Name
        '
        Me.Pic14Name.AutoSize = True
        Me.Pic14Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic14Name.Location = New System.Drawing.Point(1251, 97)
        Me.Pic14Name.Name = "Pic14Name"
        Me.Pic14Name.Size = New System.Drawing.Size(70, 20)
        Me.Pic14Name.TabIndex = 56
        Me.Pic14Name.Text = "Pic Wide"
        '
        'Pic15Name
        '
        Me.Pic15Name.AutoSize = True
        Me.Pic15Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pic15Name.Location = New System.Drawing.Point(1346, 96)
        Me.Pic15Name.Name = "Pic15Name"
        Me.Pic15Name.Size = New System.Drawing.Size(70, 20)
        Me.Pic15Name.TabIndex = 57
        Me.Pic15Name.Text = "Pic Wide"
        '
        'CustomControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.Pic15Name)
        Me.Controls.Add(Me.Pic14Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Pic15File)
        Me.Controls.Add(Me.Pic14File)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Close_Ribbon)
        Me.Controls.Add(Me.Pic13File)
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
        Me.Controls.Add(Me.Pic06Name)
        Me.Controls.Add(Me.Pic06File)
        Me.Controls.Add(Me.Pic05Name)
        Me.Controls.Add(Me.Pic05File)
        Me.Controls.Add(Me.Pic13Name)
        Me.Controls.Add(Me.Pic04Name)
        Me.Controls.Add(Me.Pic04File)
        Me.Controls.Add(Me.Pic03Name)
        Me.Controls.Add(Me.Pic03File)
        Me.Controls.Add(Me.Pic02Name)
        Me.Controls.Add(Me.Pic02File)
        Me.Controls.Add(Me.Pic01Name)
        Me.Controls.Add(Me.Pic01File)
        Me.Name = "CustomControl"
        Me.Size = New System.Drawing.Size(1570, 117)
        CType(Me.Pic01File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic02File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic04File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic03File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic06File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic05File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic07File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic09File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic08File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Close_Ribbon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15File, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14File, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Pic01File As PictureBox
    Friend WithEvents Pic01Name As Label
    Friend WithEvents Pic02Name As Label
    Friend WithEvents Pic02File As PictureBox
    Friend WithEvents Pic04Name As Label
    Friend WithEvents Pic04File As PictureBox
    Friend WithEvents Pic03Name As Label
    Friend WithEvents Pic03File As PictureBox
    Friend WithEvents Pic13Name As Label
    Friend WithEvents Pic06Name As Label
    Friend WithEvents Pic06File As PictureBox
    Friend WithEvents Pic05Name As Label
    Friend WithEvents Pic05File As PictureBox
    Friend WithEvents Pic07Name As Label
    Friend WithEvents Pic07File As PictureBox
    Friend WithEvents Pic09Name As Label
    Friend WithEvents Pic09File As PictureBox
    Friend WithEvents Pic08Name As Label
    Friend WithEvents Pic08File As PictureBox
    Friend WithEvents Pic11Name As Label
    Friend WithEvents Pic11File As PictureBox
    Friend WithEvents Pic10Name As Label
    Friend WithEvents Pic10File As PictureBox
    Friend WithEvents Pic13File As PictureBox
    Friend WithEvents Pic12Name As Label
    Friend WithEvents Pic12File As PictureBox
    Friend WithEvents Close_Ribbon As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Pic15File As PictureBox
    Friend WithEvents Pic14File As PictureBox
    Friend WithEvents Pic14Name As Label
    Friend WithEvents Pic15Name As Label
End Class
