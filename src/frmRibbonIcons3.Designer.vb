<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRibbonIcons3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRibbonIcons3))
        Me.GroupBox_Step1 = New System.Windows.Forms.GroupBox()
        Me.Button_Update_ShowHide = New System.Windows.Forms.Button()
        Me.RibbonIconHide = New System.Windows.Forms.RadioButton()
        Me.RibbonIconShow = New System.Windows.Forms.RadioButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_Step2 = New System.Windows.Forms.GroupBox()
        Me.Button_Icons_Ref = New System.Windows.Forms.Button()
        Me.Button_Update_Icons = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BlockIconLGPro = New System.Windows.Forms.RadioButton()
        Me.RibbonIconLGPro = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GetLGProIcon = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LGProFileName = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.BlockIconCustom = New System.Windows.Forms.RadioButton()
        Me.RibbonIconCustom = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button_Browse = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustomFileName = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BlockIconChange = New System.Windows.Forms.RadioButton()
        Me.BlockIconUse = New System.Windows.Forms.RadioButton()
        Me.BlockIconPicture = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RibbonIconPicture = New System.Windows.Forms.PictureBox()
        Me.RibbonIconChange = New System.Windows.Forms.RadioButton()
        Me.RibbonIconUse = New System.Windows.Forms.RadioButton()
        Me.GroupBox_Step4 = New System.Windows.Forms.GroupBox()
        Me.Button_Update_Col3 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox3_StyleText = New System.Windows.Forms.ComboBox()
        Me.ComboBox2_StyleTitle = New System.Windows.Forms.ComboBox()
        Me.ButtonCol3Only = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ShadeColorButton = New System.Windows.Forms.Button()
        Me.ButtonCol3All = New System.Windows.Forms.RadioButton()
        Me.ShadeColumn3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox_Step3 = New System.Windows.Forms.GroupBox()
        Me.Button_Update_Labels = New System.Windows.Forms.Button()
        Me.RibbonIconTip = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RibbonIconLabel = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.MsgText = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_Update_Headline2 = New System.Windows.Forms.Button()
        Me.BlockHeadline2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button_Update_Headline3 = New System.Windows.Forms.Button()
        Me.BlockHeadline3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox_Step1.SuspendLayout()
        Me.GroupBox_Step2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.BlockIconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.RibbonIconPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Step4.SuspendLayout()
        Me.GroupBox_Step3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Step1
        '
        Me.GroupBox_Step1.Controls.Add(Me.Button_Update_ShowHide)
        Me.GroupBox_Step1.Controls.Add(Me.RibbonIconHide)
        Me.GroupBox_Step1.Controls.Add(Me.RibbonIconShow)
        Me.GroupBox_Step1.Controls.Add(Me.ComboBox1)
        Me.GroupBox_Step1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Step1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_Step1.Name = "GroupBox_Step1"
        Me.GroupBox_Step1.Size = New System.Drawing.Size(768, 115)
        Me.GroupBox_Step1.TabIndex = 0
        Me.GroupBox_Step1.TabStop = False
        Me.GroupBox_Step1.Text = "Select a block type to customize"
        '
        'Button_Update_ShowHide
        '
        Me.Button_Update_ShowHide.Enabled = False
        Me.Button_Update_ShowHide.Location = New System.Drawing.Point(614, 27)
        Me.Button_Update_ShowHide.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Update_ShowHide.Name = "Button_Update_ShowHide"
        Me.Button_Update_ShowHide.Size = New System.Drawing.Size(120, 66)
        Me.Button_Update_ShowHide.TabIndex = 93
        Me.Button_Update_ShowHide.Text = "Update"
        Me.Button_Update_ShowHide.UseVisualStyleBackColor = True
        '
        'RibbonIconHide
        '
        Me.RibbonIconHide.AutoSize = True
        Me.RibbonIconHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonIconHide.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconHide.Location = New System.Drawing.Point(494, 46)
        Me.RibbonIconHide.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconHide.Name = "RibbonIconHide"
        Me.RibbonIconHide.Size = New System.Drawing.Size(87, 29)
        Me.RibbonIconHide.TabIndex = 92
        Me.RibbonIconHide.Text = "Hide"
        Me.RibbonIconHide.UseVisualStyleBackColor = True
        '
        'RibbonIconShow
        '
        Me.RibbonIconShow.AutoSize = True
        Me.RibbonIconShow.Checked = True
        Me.RibbonIconShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonIconShow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconShow.Location = New System.Drawing.Point(374, 46)
        Me.RibbonIconShow.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconShow.Name = "RibbonIconShow"
        Me.RibbonIconShow.Size = New System.Drawing.Size(96, 29)
        Me.RibbonIconShow.TabIndex = 91
        Me.RibbonIconShow.TabStop = True
        Me.RibbonIconShow.Text = "Show"
        Me.RibbonIconShow.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(21, 42)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(300, 33)
        Me.ComboBox1.TabIndex = 90
        '
        'GroupBox_Step2
        '
        Me.GroupBox_Step2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_Step2.Controls.Add(Me.Button_Icons_Ref)
        Me.GroupBox_Step2.Controls.Add(Me.Button_Update_Icons)
        Me.GroupBox_Step2.Controls.Add(Me.GroupBox2)
        Me.GroupBox_Step2.Controls.Add(Me.GroupBox6)
        Me.GroupBox_Step2.Controls.Add(Me.GroupBox5)
        Me.GroupBox_Step2.Controls.Add(Me.GroupBox4)
        Me.GroupBox_Step2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Step2.Location = New System.Drawing.Point(12, 146)
        Me.GroupBox_Step2.Name = "GroupBox_Step2"
        Me.GroupBox_Step2.Size = New System.Drawing.Size(1448, 344)
        Me.GroupBox_Step2.TabIndex = 0
        Me.GroupBox_Step2.TabStop = False
        Me.GroupBox_Step2.Text = "Edit content block and ribbon icons"
        '
        'Button_Icons_Ref
        '
        Me.Button_Icons_Ref.Location = New System.Drawing.Point(904, 107)
        Me.Button_Icons_Ref.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Icons_Ref.Name = "Button_Icons_Ref"
        Me.Button_Icons_Ref.Size = New System.Drawing.Size(158, 131)
        Me.Button_Icons_Ref.TabIndex = 95
        Me.Button_Icons_Ref.Text = "Open LGPro Icons Reference"
        Me.Button_Icons_Ref.UseVisualStyleBackColor = True
        '
        'Button_Update_Icons
        '
        Me.Button_Update_Icons.Enabled = False
        Me.Button_Update_Icons.Location = New System.Drawing.Point(387, 96)
        Me.Button_Update_Icons.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Update_Icons.Name = "Button_Update_Icons"
        Me.Button_Update_Icons.Size = New System.Drawing.Size(120, 66)
        Me.Button_Update_Icons.TabIndex = 94
        Me.Button_Update_Icons.Text = "Update"
        Me.Button_Update_Icons.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.BlockIconLGPro)
        Me.GroupBox2.Controls.Add(Me.RibbonIconLGPro)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.GetLGProIcon)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.LGProFileName)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(557, 42)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox2.Size = New System.Drawing.Size(330, 267)
        Me.GroupBox2.TabIndex = 91
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Use LGPro Icons"
        '
        'BlockIconLGPro
        '
        Me.BlockIconLGPro.AutoSize = True
        Me.BlockIconLGPro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlockIconLGPro.Location = New System.Drawing.Point(54, 66)
        Me.BlockIconLGPro.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockIconLGPro.Name = "BlockIconLGPro"
        Me.BlockIconLGPro.Size = New System.Drawing.Size(96, 29)
        Me.BlockIconLGPro.TabIndex = 86
        Me.BlockIconLGPro.TabStop = True
        Me.BlockIconLGPro.Text = "Block"
        Me.BlockIconLGPro.UseVisualStyleBackColor = True
        '
        'RibbonIconLGPro
        '
        Me.RibbonIconLGPro.AutoSize = True
        Me.RibbonIconLGPro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconLGPro.Location = New System.Drawing.Point(168, 66)
        Me.RibbonIconLGPro.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconLGPro.Name = "RibbonIconLGPro"
        Me.RibbonIconLGPro.Size = New System.Drawing.Size(111, 29)
        Me.RibbonIconLGPro.TabIndex = 85
        Me.RibbonIconLGPro.TabStop = True
        Me.RibbonIconLGPro.Text = "Ribbon"
        Me.RibbonIconLGPro.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(22, 30)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 25)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Set the icon name to use"
        '
        'GetLGProIcon
        '
        Me.GetLGProIcon.Enabled = False
        Me.GetLGProIcon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GetLGProIcon.Location = New System.Drawing.Point(13, 205)
        Me.GetLGProIcon.Margin = New System.Windows.Forms.Padding(6)
        Me.GetLGProIcon.Name = "GetLGProIcon"
        Me.GetLGProIcon.Size = New System.Drawing.Size(150, 45)
        Me.GetLGProIcon.TabIndex = 81
        Me.GetLGProIcon.Text = "Get"
        Me.GetLGProIcon.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(13, 117)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 25)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "File Name"
        '
        'LGProFileName
        '
        Me.LGProFileName.Location = New System.Drawing.Point(13, 157)
        Me.LGProFileName.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProFileName.Name = "LGProFileName"
        Me.LGProFileName.Size = New System.Drawing.Size(302, 31)
        Me.LGProFileName.TabIndex = 82
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox6.Controls.Add(Me.BlockIconCustom)
        Me.GroupBox6.Controls.Add(Me.RibbonIconCustom)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Button_Browse)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.CustomFileName)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(1086, 42)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox6.Size = New System.Drawing.Size(346, 264)
        Me.GroupBox6.TabIndex = 88
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Use Your Custom Icon"
        '
        'BlockIconCustom
        '
        Me.BlockIconCustom.AutoSize = True
        Me.BlockIconCustom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlockIconCustom.Location = New System.Drawing.Point(67, 66)
        Me.BlockIconCustom.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockIconCustom.Name = "BlockIconCustom"
        Me.BlockIconCustom.Size = New System.Drawing.Size(96, 29)
        Me.BlockIconCustom.TabIndex = 86
        Me.BlockIconCustom.TabStop = True
        Me.BlockIconCustom.Text = "Block"
        Me.BlockIconCustom.UseVisualStyleBackColor = True
        '
        'RibbonIconCustom
        '
        Me.RibbonIconCustom.AutoSize = True
        Me.RibbonIconCustom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconCustom.Location = New System.Drawing.Point(178, 66)
        Me.RibbonIconCustom.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconCustom.Name = "RibbonIconCustom"
        Me.RibbonIconCustom.Size = New System.Drawing.Size(111, 29)
        Me.RibbonIconCustom.TabIndex = 85
        Me.RibbonIconCustom.TabStop = True
        Me.RibbonIconCustom.Text = "Ribbon"
        Me.RibbonIconCustom.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(32, 30)
        Me.Label7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(250, 25)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "Set the icon name to use"
        '
        'Button_Browse
        '
        Me.Button_Browse.Enabled = False
        Me.Button_Browse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Browse.Location = New System.Drawing.Point(182, 117)
        Me.Button_Browse.Margin = New System.Windows.Forms.Padding(6)
        Me.Button_Browse.Name = "Button_Browse"
        Me.Button_Browse.Size = New System.Drawing.Size(150, 45)
        Me.Button_Browse.TabIndex = 81
        Me.Button_Browse.Text = "Browse"
        Me.Button_Browse.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(22, 163)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 25)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "File Name"
        '
        'CustomFileName
        '
        Me.CustomFileName.Location = New System.Drawing.Point(29, 202)
        Me.CustomFileName.Margin = New System.Windows.Forms.Padding(6)
        Me.CustomFileName.Name = "CustomFileName"
        Me.CustomFileName.Size = New System.Drawing.Size(302, 31)
        Me.CustomFileName.TabIndex = 82
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.BlockIconChange)
        Me.GroupBox5.Controls.Add(Me.BlockIconUse)
        Me.GroupBox5.Controls.Add(Me.BlockIconPicture)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(10, 42)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox5.Size = New System.Drawing.Size(173, 277)
        Me.GroupBox5.TabIndex = 89
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Block"
        '
        'BlockIconChange
        '
        Me.BlockIconChange.AutoSize = True
        Me.BlockIconChange.Checked = True
        Me.BlockIconChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlockIconChange.Location = New System.Drawing.Point(13, 208)
        Me.BlockIconChange.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockIconChange.Name = "BlockIconChange"
        Me.BlockIconChange.Size = New System.Drawing.Size(118, 29)
        Me.BlockIconChange.TabIndex = 88
        Me.BlockIconChange.TabStop = True
        Me.BlockIconChange.Text = "Change"
        Me.BlockIconChange.UseVisualStyleBackColor = True
        '
        'BlockIconUse
        '
        Me.BlockIconUse.AutoSize = True
        Me.BlockIconUse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlockIconUse.Location = New System.Drawing.Point(13, 163)
        Me.BlockIconUse.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockIconUse.Name = "BlockIconUse"
        Me.BlockIconUse.Size = New System.Drawing.Size(114, 29)
        Me.BlockIconUse.TabIndex = 87
        Me.BlockIconUse.Text = "Current"
        Me.BlockIconUse.UseVisualStyleBackColor = True
        '
        'BlockIconPicture
        '
        Me.BlockIconPicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlockIconPicture.Location = New System.Drawing.Point(30, 29)
        Me.BlockIconPicture.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockIconPicture.Name = "BlockIconPicture"
        Me.BlockIconPicture.Size = New System.Drawing.Size(128, 123)
        Me.BlockIconPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BlockIconPicture.TabIndex = 78
        Me.BlockIconPicture.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RibbonIconPicture)
        Me.GroupBox4.Controls.Add(Me.RibbonIconChange)
        Me.GroupBox4.Controls.Add(Me.RibbonIconUse)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(194, 42)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox4.Size = New System.Drawing.Size(147, 278)
        Me.GroupBox4.TabIndex = 90
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ribbon"
        '
        'RibbonIconPicture
        '
        Me.RibbonIconPicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconPicture.Location = New System.Drawing.Point(38, 58)
        Me.RibbonIconPicture.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconPicture.Name = "RibbonIconPicture"
        Me.RibbonIconPicture.Size = New System.Drawing.Size(64, 62)
        Me.RibbonIconPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RibbonIconPicture.TabIndex = 73
        Me.RibbonIconPicture.TabStop = False
        '
        'RibbonIconChange
        '
        Me.RibbonIconChange.AutoSize = True
        Me.RibbonIconChange.Checked = True
        Me.RibbonIconChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconChange.Location = New System.Drawing.Point(13, 208)
        Me.RibbonIconChange.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconChange.Name = "RibbonIconChange"
        Me.RibbonIconChange.Size = New System.Drawing.Size(118, 29)
        Me.RibbonIconChange.TabIndex = 86
        Me.RibbonIconChange.TabStop = True
        Me.RibbonIconChange.Text = "Change"
        Me.RibbonIconChange.UseVisualStyleBackColor = True
        '
        'RibbonIconUse
        '
        Me.RibbonIconUse.AutoSize = True
        Me.RibbonIconUse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonIconUse.Location = New System.Drawing.Point(13, 163)
        Me.RibbonIconUse.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconUse.Name = "RibbonIconUse"
        Me.RibbonIconUse.Size = New System.Drawing.Size(114, 29)
        Me.RibbonIconUse.TabIndex = 85
        Me.RibbonIconUse.Text = "Current"
        Me.RibbonIconUse.UseVisualStyleBackColor = True
        '
        'GroupBox_Step4
        '
        Me.GroupBox_Step4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_Step4.Controls.Add(Me.Button_Update_Col3)
        Me.GroupBox_Step4.Controls.Add(Me.Label11)
        Me.GroupBox_Step4.Controls.Add(Me.Label12)
        Me.GroupBox_Step4.Controls.Add(Me.Label13)
        Me.GroupBox_Step4.Controls.Add(Me.ComboBox3_StyleText)
        Me.GroupBox_Step4.Controls.Add(Me.ComboBox2_StyleTitle)
        Me.GroupBox_Step4.Controls.Add(Me.ButtonCol3Only)
        Me.GroupBox_Step4.Controls.Add(Me.Label9)
        Me.GroupBox_Step4.Controls.Add(Me.ShadeColorButton)
        Me.GroupBox_Step4.Controls.Add(Me.ButtonCol3All)
        Me.GroupBox_Step4.Controls.Add(Me.ShadeColumn3)
        Me.GroupBox_Step4.Controls.Add(Me.Label10)
        Me.GroupBox_Step4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Step4.Location = New System.Drawing.Point(742, 510)
        Me.GroupBox_Step4.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox_Step4.Name = "GroupBox_Step4"
        Me.GroupBox_Step4.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox_Step4.Size = New System.Drawing.Size(718, 310)
        Me.GroupBox_Step4.TabIndex = 94
        Me.GroupBox_Step4.TabStop = False
        Me.GroupBox_Step4.Text = "Column 3 Font and Fill customization"
        '
        'Button_Update_Col3
        '
        Me.Button_Update_Col3.Enabled = False
        Me.Button_Update_Col3.Location = New System.Drawing.Point(553, 217)
        Me.Button_Update_Col3.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Update_Col3.Name = "Button_Update_Col3"
        Me.Button_Update_Col3.Size = New System.Drawing.Size(120, 66)
        Me.Button_Update_Col3.TabIndex = 96
        Me.Button_Update_Col3.Text = "Update"
        Me.Button_Update_Col3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(45, 93)
        Me.Label11.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 25)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "Title"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(45, 149)
        Me.Label12.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 25)
        Me.Label12.TabIndex = 102
        Me.Label12.Text = "Text"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 221)
        Me.Label13.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 25)
        Me.Label13.TabIndex = 100
        Me.Label13.Text = "Apply To:"
        '
        'ComboBox3_StyleText
        '
        Me.ComboBox3_StyleText.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3_StyleText.FormattingEnabled = True
        Me.ComboBox3_StyleText.Location = New System.Drawing.Point(142, 142)
        Me.ComboBox3_StyleText.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboBox3_StyleText.Name = "ComboBox3_StyleText"
        Me.ComboBox3_StyleText.Size = New System.Drawing.Size(300, 33)
        Me.ComboBox3_StyleText.TabIndex = 99
        '
        'ComboBox2_StyleTitle
        '
        Me.ComboBox2_StyleTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2_StyleTitle.FormattingEnabled = True
        Me.ComboBox2_StyleTitle.Location = New System.Drawing.Point(142, 90)
        Me.ComboBox2_StyleTitle.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboBox2_StyleTitle.Name = "ComboBox2_StyleTitle"
        Me.ComboBox2_StyleTitle.Size = New System.Drawing.Size(300, 33)
        Me.ComboBox2_StyleTitle.TabIndex = 98
        '
        'ButtonCol3Only
        '
        Me.ButtonCol3Only.AutoSize = True
        Me.ButtonCol3Only.Checked = True
        Me.ButtonCol3Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCol3Only.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCol3Only.Location = New System.Drawing.Point(299, 218)
        Me.ButtonCol3Only.Margin = New System.Windows.Forms.Padding(6)
        Me.ButtonCol3Only.Name = "ButtonCol3Only"
        Me.ButtonCol3Only.Size = New System.Drawing.Size(143, 29)
        Me.ButtonCol3Only.TabIndex = 97
        Me.ButtonCol3Only.TabStop = True
        Me.ButtonCol3Only.Text = "This Block"
        Me.ButtonCol3Only.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(482, 51)
        Me.Label9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 25)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Background Shading"
        '
        'ShadeColorButton
        '
        Me.ShadeColorButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShadeColorButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ShadeColorButton.Location = New System.Drawing.Point(526, 88)
        Me.ShadeColorButton.Margin = New System.Windows.Forms.Padding(6)
        Me.ShadeColorButton.Name = "ShadeColorButton"
        Me.ShadeColorButton.Size = New System.Drawing.Size(150, 45)
        Me.ShadeColorButton.TabIndex = 90
        Me.ShadeColorButton.Text = "Color"
        Me.ShadeColorButton.UseVisualStyleBackColor = True
        '
        'ButtonCol3All
        '
        Me.ButtonCol3All.AutoSize = True
        Me.ButtonCol3All.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCol3All.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCol3All.Location = New System.Drawing.Point(142, 218)
        Me.ButtonCol3All.Margin = New System.Windows.Forms.Padding(6)
        Me.ButtonCol3All.Name = "ButtonCol3All"
        Me.ButtonCol3All.Size = New System.Drawing.Size(137, 29)
        Me.ButtonCol3All.TabIndex = 96
        Me.ButtonCol3All.Text = "All Blocks"
        Me.ButtonCol3All.UseVisualStyleBackColor = True
        '
        'ShadeColumn3
        '
        Me.ShadeColumn3.BackColor = System.Drawing.SystemColors.Window
        Me.ShadeColumn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShadeColumn3.Location = New System.Drawing.Point(526, 146)
        Me.ShadeColumn3.Margin = New System.Windows.Forms.Padding(6)
        Me.ShadeColumn3.Name = "ShadeColumn3"
        Me.ShadeColumn3.Size = New System.Drawing.Size(142, 31)
        Me.ShadeColumn3.TabIndex = 91
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(170, 51)
        Me.Label10.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(240, 25)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "Default Paragraph Style"
        '
        'GroupBox_Step3
        '
        Me.GroupBox_Step3.Controls.Add(Me.Button_Update_Labels)
        Me.GroupBox_Step3.Controls.Add(Me.RibbonIconTip)
        Me.GroupBox_Step3.Controls.Add(Me.Label3)
        Me.GroupBox_Step3.Controls.Add(Me.RibbonIconLabel)
        Me.GroupBox_Step3.Controls.Add(Me.Label2)
        Me.GroupBox_Step3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Step3.Location = New System.Drawing.Point(12, 506)
        Me.GroupBox_Step3.Name = "GroupBox_Step3"
        Me.GroupBox_Step3.Size = New System.Drawing.Size(706, 314)
        Me.GroupBox_Step3.TabIndex = 0
        Me.GroupBox_Step3.TabStop = False
        Me.GroupBox_Step3.Text = "Edit the ribbon control label and screen tip"
        '
        'Button_Update_Labels
        '
        Me.Button_Update_Labels.Enabled = False
        Me.Button_Update_Labels.Location = New System.Drawing.Point(557, 221)
        Me.Button_Update_Labels.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Update_Labels.Name = "Button_Update_Labels"
        Me.Button_Update_Labels.Size = New System.Drawing.Size(120, 66)
        Me.Button_Update_Labels.TabIndex = 95
        Me.Button_Update_Labels.Text = "Update"
        Me.Button_Update_Labels.UseVisualStyleBackColor = True
        '
        'RibbonIconTip
        '
        Me.RibbonIconTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonIconTip.Location = New System.Drawing.Point(170, 101)
        Me.RibbonIconTip.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconTip.Multiline = True
        Me.RibbonIconTip.Name = "RibbonIconTip"
        Me.RibbonIconTip.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RibbonIconTip.Size = New System.Drawing.Size(518, 79)
        Me.RibbonIconTip.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(19, 101)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 25)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Screen Tip"
        '
        'RibbonIconLabel
        '
        Me.RibbonIconLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonIconLabel.Location = New System.Drawing.Point(170, 43)
        Me.RibbonIconLabel.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonIconLabel.Name = "RibbonIconLabel"
        Me.RibbonIconLabel.Size = New System.Drawing.Size(356, 31)
        Me.RibbonIconLabel.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(19, 50)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Control Label"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(1308, 1098)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(136, 69)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Done"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'MsgText
        '
        Me.MsgText.BackColor = System.Drawing.SystemColors.Control
        Me.MsgText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Location = New System.Drawing.Point(429, 1093)
        Me.MsgText.Multiline = True
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(443, 74)
        Me.MsgText.TabIndex = 2
        Me.MsgText.Text = "111"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.LGP_Plus_Small1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 1093)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(312, 58)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_Update_Headline2)
        Me.GroupBox1.Controls.Add(Me.BlockHeadline2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 835)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 214)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Edit content block column 2 headline text"
        '
        'Button_Update_Headline2
        '
        Me.Button_Update_Headline2.Enabled = False
        Me.Button_Update_Headline2.Location = New System.Drawing.Point(557, 109)
        Me.Button_Update_Headline2.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Update_Headline2.Name = "Button_Update_Headline2"
        Me.Button_Update_Headline2.Size = New System.Drawing.Size(120, 66)
        Me.Button_Update_Headline2.TabIndex = 95
        Me.Button_Update_Headline2.Text = "Update"
        Me.Button_Update_Headline2.UseVisualStyleBackColor = True
        '
        'BlockHeadline2
        '
        Me.BlockHeadline2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockHeadline2.Location = New System.Drawing.Point(128, 50)
        Me.BlockHeadline2.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockHeadline2.Name = "BlockHeadline2"
        Me.BlockHeadline2.Size = New System.Drawing.Size(560, 31)
        Me.BlockHeadline2.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(19, 50)
        Me.Label8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 25)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Headline"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button_Update_Headline3)
        Me.GroupBox3.Controls.Add(Me.BlockHeadline3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(738, 835)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(706, 214)
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Edit content block column 3 headline text"
        '
        'Button_Update_Headline3
        '
        Me.Button_Update_Headline3.Enabled = False
        Me.Button_Update_Headline3.Location = New System.Drawing.Point(557, 109)
        Me.Button_Update_Headline3.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Update_Headline3.Name = "Button_Update_Headline3"
        Me.Button_Update_Headline3.Size = New System.Drawing.Size(120, 66)
        Me.Button_Update_Headline3.TabIndex = 95
        Me.Button_Update_Headline3.Text = "Update"
        Me.Button_Update_Headline3.UseVisualStyleBackColor = True
        '
        'BlockHeadline3
        '
        Me.BlockHeadline3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockHeadline3.Location = New System.Drawing.Point(128, 50)
        Me.BlockHeadline3.Margin = New System.Windows.Forms.Padding(6)
        Me.BlockHeadline3.Name = "BlockHeadline3"
        Me.BlockHeadline3.Size = New System.Drawing.Size(560, 31)
        Me.BlockHeadline3.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(19, 50)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Headline"
        '
        'FrmRibbonIcons3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(1479, 1198)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox_Step3)
        Me.Controls.Add(Me.GroupBox_Step4)
        Me.Controls.Add(Me.GroupBox_Step2)
        Me.Controls.Add(Me.GroupBox_Step1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MsgText)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmRibbonIcons3"
        Me.Text = "Block and Ribbon Icons"
        Me.TopMost = True
        Me.GroupBox_Step1.ResumeLayout(False)
        Me.GroupBox_Step1.PerformLayout()
        Me.GroupBox_Step2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.BlockIconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.RibbonIconPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Step4.ResumeLayout(False)
        Me.GroupBox_Step4.PerformLayout()
        Me.GroupBox_Step3.ResumeLayout(False)
        Me.GroupBox_Step3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox_Step1 As System.Windows.Forms.GroupBox
    Friend WithEvents RibbonIconHide As System.Windows.Forms.RadioButton
    Friend WithEvents RibbonIconShow As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Step3 As System.Windows.Forms.GroupBox
    Friend WithEvents RibbonIconTip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RibbonIconLabel As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents MsgText As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox_Step4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3_StyleText As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2_StyleTitle As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonCol3Only As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ShadeColorButton As System.Windows.Forms.Button
    Friend WithEvents ButtonCol3All As System.Windows.Forms.RadioButton
    Friend WithEvents ShadeColumn3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Step2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BlockIconLGPro As System.Windows.Forms.RadioButton
    Friend WithEvents RibbonIconLGPro As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GetLGProIcon As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LGProFileName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents BlockIconCustom As System.Windows.Forms.RadioButton
    Friend WithEvents RibbonIconCustom As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button_Browse As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustomFileName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents BlockIconChange As System.Windows.Forms.RadioButton
    Friend WithEvents BlockIconUse As System.Windows.Forms.RadioButton
    Friend WithEvents BlockIconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RibbonIconPicture As System.Windows.Forms.PictureBox
    Friend WithEvents RibbonIconChange As System.Windows.Forms.RadioButton
    Friend WithEvents RibbonIconUse As System.Windows.Forms.RadioButton
    Private WithEvents Button_Update_ShowHide As System.Windows.Forms.Button
    Private WithEvents Button_Update_Icons As System.Windows.Forms.Button
    Private WithEvents Button_Update_Col3 As System.Windows.Forms.Button
    Private WithEvents Button_Update_Labels As System.Windows.Forms.Button
    Friend WithEvents Button_Icons_Ref As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents Button_Update_Headline2 As System.Windows.Forms.Button
    Friend WithEvents BlockHeadline2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Button_Update_Headline3 As System.Windows.Forms.Button
    Friend WithEvents BlockHeadline3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
