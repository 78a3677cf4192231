<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmICues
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
        Dim ColumnHeader1 As System.Windows.Forms.ColumnHeader
        Me.ICue_Bundles = New System.Windows.Forms.GroupBox()
        Me.ICueBundle_Description = New System.Windows.Forms.TextBox()
        Me.Button_ClearBundle = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Bundle05 = New System.Windows.Forms.PictureBox()
        Me.Bundle06 = New System.Windows.Forms.PictureBox()
        Me.Bundle02 = New System.Windows.Forms.PictureBox()
        Me.Bundle04 = New System.Windows.Forms.PictureBox()
        Me.Bundle01 = New System.Windows.Forms.PictureBox()
        Me.Bundle03 = New System.Windows.Forms.PictureBox()
        Me.ICues_Group = New System.Windows.Forms.GroupBox()
        Me.Name24 = New System.Windows.Forms.Label()
        Me.Pic24 = New System.Windows.Forms.PictureBox()
        Me.Name3 = New System.Windows.Forms.Label()
        Me.Name4 = New System.Windows.Forms.Label()
        Me.Name5 = New System.Windows.Forms.Label()
        Me.Name2 = New System.Windows.Forms.Label()
        Me.Name6 = New System.Windows.Forms.Label()
        Me.Name1 = New System.Windows.Forms.Label()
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
        Me.Name10 = New System.Windows.Forms.Label()
        Me.Name11 = New System.Windows.Forms.Label()
        Me.Name8 = New System.Windows.Forms.Label()
        Me.Name12 = New System.Windows.Forms.Label()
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
        Me.LGProLabel = New System.Windows.Forms.TextBox()
        Me.Button_Icons_Ref = New System.Windows.Forms.Button()
        Me.GroupLGProIcons = New System.Windows.Forms.GroupBox()
        Me.LGProICueText = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UpdateIcon = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LGProFileName = New System.Windows.Forms.TextBox()
        Me.GroupCustomIcons = New System.Windows.Forms.GroupBox()
        Me.CustomICueText = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UpdateCustom = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CustomLabel = New System.Windows.Forms.TextBox()
        Me.Button_Browse = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustomFileName = New System.Windows.Forms.TextBox()
        Me.GroupBundles = New System.Windows.Forms.GroupBox()
        Me.Button_UpdateBundle = New System.Windows.Forms.Button()
        Me.NewBundleDesc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_Add = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ICueImageSelected = New System.Windows.Forms.PictureBox()
        Me.BundlePicSelected = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.MsgText = New System.Windows.Forms.TextBox()
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Modify_MyCustomCues_No = New System.Windows.Forms.RadioButton()
        Me.Modify_MyCustomCues_Yes = New System.Windows.Forms.RadioButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ICue_Bundles.SuspendLayout()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ICues_Group.SuspendLayout()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupLGProIcons.SuspendLayout()
        Me.GroupCustomIcons.SuspendLayout()
        Me.GroupBundles.SuspendLayout()
        CType(Me.ICueImageSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BundlePicSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "My Custom Instructional Cues"
        ColumnHeader1.Width = 600
        '
        'ICue_Bundles
        '
        Me.ICue_Bundles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ICue_Bundles.Controls.Add(Me.ICueBundle_Description)
        Me.ICue_Bundles.Controls.Add(Me.Button_ClearBundle)
        Me.ICue_Bundles.Controls.Add(Me.Label1)
        Me.ICue_Bundles.Controls.Add(Me.Bundle05)
        Me.ICue_Bundles.Controls.Add(Me.Bundle06)
        Me.ICue_Bundles.Controls.Add(Me.Bundle02)
        Me.ICue_Bundles.Controls.Add(Me.Bundle04)
        Me.ICue_Bundles.Controls.Add(Me.Bundle01)
        Me.ICue_Bundles.Controls.Add(Me.Bundle03)
        Me.ICue_Bundles.Location = New System.Drawing.Point(13, 438)
        Me.ICue_Bundles.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ICue_Bundles.Name = "ICue_Bundles"
        Me.ICue_Bundles.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ICue_Bundles.Size = New System.Drawing.Size(470, 239)
        Me.ICue_Bundles.TabIndex = 40
        Me.ICue_Bundles.TabStop = False
        Me.ICue_Bundles.Text = "Click the ICue Bundle to Customize"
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
        'Button_ClearBundle
        '
        Me.Button_ClearBundle.Location = New System.Drawing.Point(147, 170)
        Me.Button_ClearBundle.Name = "Button_ClearBundle"
        Me.Button_ClearBundle.Size = New System.Drawing.Size(108, 47)
        Me.Button_ClearBundle.TabIndex = 44
        Me.Button_ClearBundle.Text = "Done"
        Me.Button_ClearBundle.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 100)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 25)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Current Description"
        '
        'Bundle05
        '
        Me.Bundle05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle05.Image = My.Resources.Resources.LGP17_Nbr05
        Me.Bundle05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle05.Location = New System.Drawing.Point(312, 48)
        Me.Bundle05.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle05.Name = "Bundle05"
        Me.Bundle05.Size = New System.Drawing.Size(48, 45)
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
        Me.Bundle06.Size = New System.Drawing.Size(48, 45)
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
        Me.Bundle02.Size = New System.Drawing.Size(48, 45)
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
        Me.Bundle04.Size = New System.Drawing.Size(48, 45)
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
        Me.Bundle01.Size = New System.Drawing.Size(48, 45)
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
        Me.Bundle03.Size = New System.Drawing.Size(48, 45)
        Me.Bundle03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle03.TabIndex = 34
        Me.Bundle03.TabStop = False
        '
        'ICues_Group
        '
        Me.ICues_Group.AutoSize = True
        Me.ICues_Group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ICues_Group.Controls.Add(Me.Name24)
        Me.ICues_Group.Controls.Add(Me.Pic24)
        Me.ICues_Group.Controls.Add(Me.Name3)
        Me.ICues_Group.Controls.Add(Me.Name4)
        Me.ICues_Group.Controls.Add(Me.Name5)
        Me.ICues_Group.Controls.Add(Me.Name2)
        Me.ICues_Group.Controls.Add(Me.Name6)
        Me.ICues_Group.Controls.Add(Me.Name1)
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
        Me.ICues_Group.Controls.Add(Me.Name10)
        Me.ICues_Group.Controls.Add(Me.Name11)
        Me.ICues_Group.Controls.Add(Me.Name8)
        Me.ICues_Group.Controls.Add(Me.Name12)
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
        Me.ICues_Group.Location = New System.Drawing.Point(15, 15)
        Me.ICues_Group.Margin = New System.Windows.Forms.Padding(6)
        Me.ICues_Group.Name = "ICues_Group"
        Me.ICues_Group.Padding = New System.Windows.Forms.Padding(6)
        Me.ICues_Group.Size = New System.Drawing.Size(472, 402)
        Me.ICues_Group.TabIndex = 39
        Me.ICues_Group.TabStop = False
        Me.ICues_Group.Text = "Click the Instructional Cue to Customize"
        '
        'Name24
        '
        Me.Name24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name24.Location = New System.Drawing.Point(382, 344)
        Me.Name24.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name24.Name = "Name24"
        Me.Name24.Size = New System.Drawing.Size(78, 28)
        Me.Name24.TabIndex = 52
        '
        'Pic24
        '
        Me.Pic24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic24.Location = New System.Drawing.Point(387, 292)
        Me.Pic24.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic24.Name = "Pic24"
        Me.Pic24.Size = New System.Drawing.Size(48, 48)
        Me.Pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic24.TabIndex = 51
        Me.Pic24.TabStop = False
        '
        'Name3
        '
        Me.Name3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name3.Location = New System.Drawing.Point(157, 89)
        Me.Name3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(72, 28)
        Me.Name3.TabIndex = 50
        Me.Name3.Text = "Chat"
        '
        'Name4
        '
        Me.Name4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name4.Location = New System.Drawing.Point(232, 89)
        Me.Name4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(60, 28)
        Me.Name4.TabIndex = 49
        Me.Name4.Text = "Click"
        '
        'Name5
        '
        Me.Name5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name5.Location = New System.Drawing.Point(307, 89)
        Me.Name5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name5.Name = "Name5"
        Me.Name5.Size = New System.Drawing.Size(60, 28)
        Me.Name5.TabIndex = 48
        Me.Name5.Text = "Debrief"
        '
        'Name2
        '
        Me.Name2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name2.Location = New System.Drawing.Point(82, 89)
        Me.Name2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(75, 28)
        Me.Name2.TabIndex = 47
        Me.Name2.Text = "Brkout"
        '
        'Name6
        '
        Me.Name6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name6.Location = New System.Drawing.Point(382, 89)
        Me.Name6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name6.Name = "Name6"
        Me.Name6.Size = New System.Drawing.Size(60, 28)
        Me.Name6.TabIndex = 46
        Me.Name6.Text = "Do"
        '
        'Name1
        '
        Me.Name1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name1.Location = New System.Drawing.Point(7, 89)
        Me.Name1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(70, 28)
        Me.Name1.TabIndex = 45
        Me.Name1.Text = "Ask"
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
        Me.Pic17.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic20.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic22.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic21.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic23.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic19.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic18.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic14.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic16.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic13.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic15.Size = New System.Drawing.Size(48, 48)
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
        'Pic4
        '
        Me.Pic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic4.Image = My.Resources.Resources.LGP17_Mouse
        Me.Pic4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic4.Location = New System.Drawing.Point(237, 38)
        Me.Pic4.Margin = New System.Windows.Forms.Padding(6)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic9.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic3.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic11.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic5.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic8.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic2.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic10.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic1.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic12.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic7.Size = New System.Drawing.Size(48, 48)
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
        Me.Pic6.Size = New System.Drawing.Size(48, 48)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic6.TabIndex = 1
        Me.Pic6.TabStop = False
        '
        'LGProLabel
        '
        Me.LGProLabel.Location = New System.Drawing.Point(155, 40)
        Me.LGProLabel.MaxLength = 7
        Me.LGProLabel.Name = "LGProLabel"
        Me.LGProLabel.Size = New System.Drawing.Size(67, 31)
        Me.LGProLabel.TabIndex = 45
        '
        'Button_Icons_Ref
        '
        Me.Button_Icons_Ref.Location = New System.Drawing.Point(506, 46)
        Me.Button_Icons_Ref.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_Icons_Ref.Name = "Button_Icons_Ref"
        Me.Button_Icons_Ref.Size = New System.Drawing.Size(320, 45)
        Me.Button_Icons_Ref.TabIndex = 98
        Me.Button_Icons_Ref.Text = "Open LGPro Icons Reference"
        Me.Button_Icons_Ref.UseVisualStyleBackColor = True
        '
        'GroupLGProIcons
        '
        Me.GroupLGProIcons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupLGProIcons.Controls.Add(Me.LGProICueText)
        Me.GroupLGProIcons.Controls.Add(Me.Label5)
        Me.GroupLGProIcons.Controls.Add(Me.Label2)
        Me.GroupLGProIcons.Controls.Add(Me.UpdateIcon)
        Me.GroupLGProIcons.Controls.Add(Me.Label4)
        Me.GroupLGProIcons.Controls.Add(Me.LGProFileName)
        Me.GroupLGProIcons.Controls.Add(Me.LGProLabel)
        Me.GroupLGProIcons.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupLGProIcons.Location = New System.Drawing.Point(499, 122)
        Me.GroupLGProIcons.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupLGProIcons.Name = "GroupLGProIcons"
        Me.GroupLGProIcons.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupLGProIcons.Size = New System.Drawing.Size(332, 295)
        Me.GroupLGProIcons.TabIndex = 97
        Me.GroupLGProIcons.TabStop = False
        Me.GroupLGProIcons.Text = "Use LGPro Icons"
        '
        'LGProICueText
        '
        Me.LGProICueText.Location = New System.Drawing.Point(18, 177)
        Me.LGProICueText.Name = "LGProICueText"
        Me.LGProICueText.Size = New System.Drawing.Size(302, 31)
        Me.LGProICueText.TabIndex = 87
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 25)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "Text:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 25)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Short Name:"
        '
        'UpdateIcon
        '
        Me.UpdateIcon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UpdateIcon.Location = New System.Drawing.Point(183, 224)
        Me.UpdateIcon.Margin = New System.Windows.Forms.Padding(6)
        Me.UpdateIcon.Name = "UpdateIcon"
        Me.UpdateIcon.Size = New System.Drawing.Size(137, 45)
        Me.UpdateIcon.TabIndex = 81
        Me.UpdateIcon.Text = "Update"
        Me.UpdateIcon.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(18, 74)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 25)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "File Name:"
        '
        'LGProFileName
        '
        Me.LGProFileName.Location = New System.Drawing.Point(18, 105)
        Me.LGProFileName.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProFileName.Name = "LGProFileName"
        Me.LGProFileName.Size = New System.Drawing.Size(302, 31)
        Me.LGProFileName.TabIndex = 82
        '
        'GroupCustomIcons
        '
        Me.GroupCustomIcons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupCustomIcons.Controls.Add(Me.CustomICueText)
        Me.GroupCustomIcons.Controls.Add(Me.Label7)
        Me.GroupCustomIcons.Controls.Add(Me.UpdateCustom)
        Me.GroupCustomIcons.Controls.Add(Me.Label3)
        Me.GroupCustomIcons.Controls.Add(Me.CustomLabel)
        Me.GroupCustomIcons.Controls.Add(Me.Button_Browse)
        Me.GroupCustomIcons.Controls.Add(Me.Label6)
        Me.GroupCustomIcons.Controls.Add(Me.CustomFileName)
        Me.GroupCustomIcons.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCustomIcons.Location = New System.Drawing.Point(839, 46)
        Me.GroupCustomIcons.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupCustomIcons.Name = "GroupCustomIcons"
        Me.GroupCustomIcons.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupCustomIcons.Size = New System.Drawing.Size(330, 371)
        Me.GroupCustomIcons.TabIndex = 96
        Me.GroupCustomIcons.TabStop = False
        Me.GroupCustomIcons.Text = "Use Your Custom Icon"
        '
        'CustomICueText
        '
        Me.CustomICueText.Location = New System.Drawing.Point(9, 254)
        Me.CustomICueText.Name = "CustomICueText"
        Me.CustomICueText.Size = New System.Drawing.Size(302, 31)
        Me.CustomICueText.TabIndex = 89
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 25)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Text:"
        '
        'UpdateCustom
        '
        Me.UpdateCustom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UpdateCustom.Location = New System.Drawing.Point(174, 301)
        Me.UpdateCustom.Margin = New System.Windows.Forms.Padding(6)
        Me.UpdateCustom.Name = "UpdateCustom"
        Me.UpdateCustom.Size = New System.Drawing.Size(137, 45)
        Me.UpdateCustom.TabIndex = 87
        Me.UpdateCustom.Text = "Update"
        Me.UpdateCustom.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 25)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Short Name:"
        '
        'CustomLabel
        '
        Me.CustomLabel.Location = New System.Drawing.Point(146, 116)
        Me.CustomLabel.MaxLength = 7
        Me.CustomLabel.Name = "CustomLabel"
        Me.CustomLabel.Size = New System.Drawing.Size(67, 31)
        Me.CustomLabel.TabIndex = 85
        '
        'Button_Browse
        '
        Me.Button_Browse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Browse.Location = New System.Drawing.Point(16, 37)
        Me.Button_Browse.Margin = New System.Windows.Forms.Padding(6)
        Me.Button_Browse.Name = "Button_Browse"
        Me.Button_Browse.Size = New System.Drawing.Size(137, 45)
        Me.Button_Browse.TabIndex = 81
        Me.Button_Browse.Text = "Browse"
        Me.Button_Browse.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(9, 151)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 25)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "File Name:"
        '
        'CustomFileName
        '
        Me.CustomFileName.Location = New System.Drawing.Point(9, 182)
        Me.CustomFileName.Margin = New System.Windows.Forms.Padding(6)
        Me.CustomFileName.Name = "CustomFileName"
        Me.CustomFileName.Size = New System.Drawing.Size(302, 31)
        Me.CustomFileName.TabIndex = 82
        '
        'GroupBundles
        '
        Me.GroupBundles.Controls.Add(Me.Button_UpdateBundle)
        Me.GroupBundles.Controls.Add(Me.NewBundleDesc)
        Me.GroupBundles.Controls.Add(Me.Label10)
        Me.GroupBundles.Controls.Add(Me.Button_Add)
        Me.GroupBundles.Controls.Add(Me.Label9)
        Me.GroupBundles.Controls.Add(Me.ICueImageSelected)
        Me.GroupBundles.Controls.Add(Me.BundlePicSelected)
        Me.GroupBundles.Controls.Add(Me.Label8)
        Me.GroupBundles.Location = New System.Drawing.Point(496, 438)
        Me.GroupBundles.Name = "GroupBundles"
        Me.GroupBundles.Size = New System.Drawing.Size(672, 238)
        Me.GroupBundles.TabIndex = 98
        Me.GroupBundles.TabStop = False
        Me.GroupBundles.Text = "Click the ICue icon above and then the Add button."
        '
        'Button_UpdateBundle
        '
        Me.Button_UpdateBundle.Location = New System.Drawing.Point(215, 170)
        Me.Button_UpdateBundle.Name = "Button_UpdateBundle"
        Me.Button_UpdateBundle.Size = New System.Drawing.Size(108, 47)
        Me.Button_UpdateBundle.TabIndex = 45
        Me.Button_UpdateBundle.Text = "Update"
        Me.Button_UpdateBundle.UseVisualStyleBackColor = True
        '
        'NewBundleDesc
        '
        Me.NewBundleDesc.Location = New System.Drawing.Point(12, 131)
        Me.NewBundleDesc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NewBundleDesc.Name = "NewBundleDesc"
        Me.NewBundleDesc.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.NewBundleDesc.Size = New System.Drawing.Size(642, 31)
        Me.NewBundleDesc.TabIndex = 43
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 100)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(331, 25)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Your Bundled Sequence of ICues"
        '
        'Button_Add
        '
        Me.Button_Add.Location = New System.Drawing.Point(328, 56)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(75, 40)
        Me.Button_Add.TabIndex = 39
        Me.Button_Add.Text = "Add"
        Me.Button_Add.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(161, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 50)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "ICue" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Image:"
        '
        'ICueImageSelected
        '
        Me.ICueImageSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICueImageSelected.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ICueImageSelected.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ICueImageSelected.Location = New System.Drawing.Point(246, 48)
        Me.ICueImageSelected.Margin = New System.Windows.Forms.Padding(6)
        Me.ICueImageSelected.Name = "ICueImageSelected"
        Me.ICueImageSelected.Size = New System.Drawing.Size(48, 48)
        Me.ICueImageSelected.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ICueImageSelected.TabIndex = 37
        Me.ICueImageSelected.TabStop = False
        '
        'BundlePicSelected
        '
        Me.BundlePicSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BundlePicSelected.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BundlePicSelected.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BundlePicSelected.Location = New System.Drawing.Point(97, 48)
        Me.BundlePicSelected.Margin = New System.Windows.Forms.Padding(6)
        Me.BundlePicSelected.Name = "BundlePicSelected"
        Me.BundlePicSelected.Size = New System.Drawing.Size(48, 45)
        Me.BundlePicSelected.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BundlePicSelected.TabIndex = 36
        Me.BundlePicSelected.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 50)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Assign " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bundle: "
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(1032, 843)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(136, 55)
        Me.OK_Button.TabIndex = 99
        Me.OK_Button.Text = "Close"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'MsgText
        '
        Me.MsgText.BackColor = System.Drawing.SystemColors.Control
        Me.MsgText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Location = New System.Drawing.Point(391, 824)
        Me.MsgText.Multiline = True
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(443, 74)
        Me.MsgText.TabIndex = 101
        Me.MsgText.Text = "111"
        '
        'LGProLogo
        '
        Me.LGProLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.Location = New System.Drawing.Point(25, 840)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(312, 58)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 100
        Me.LGProLogo.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Modify_MyCustomCues_No)
        Me.GroupBox3.Controls.Add(Me.Modify_MyCustomCues_Yes)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 688)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox3.Size = New System.Drawing.Size(474, 113)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Modify the My Custom Instructional Cues Group?"
        '
        'Modify_MyCustomCues_No
        '
        Me.Modify_MyCustomCues_No.AutoSize = True
        Me.Modify_MyCustomCues_No.Checked = True
        Me.Modify_MyCustomCues_No.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Modify_MyCustomCues_No.Location = New System.Drawing.Point(233, 50)
        Me.Modify_MyCustomCues_No.Margin = New System.Windows.Forms.Padding(6)
        Me.Modify_MyCustomCues_No.Name = "Modify_MyCustomCues_No"
        Me.Modify_MyCustomCues_No.Size = New System.Drawing.Size(70, 29)
        Me.Modify_MyCustomCues_No.TabIndex = 1
        Me.Modify_MyCustomCues_No.TabStop = True
        Me.Modify_MyCustomCues_No.Text = "No"
        Me.Modify_MyCustomCues_No.UseVisualStyleBackColor = True
        '
        'Modify_MyCustomCues_Yes
        '
        Me.Modify_MyCustomCues_Yes.AutoSize = True
        Me.Modify_MyCustomCues_Yes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Modify_MyCustomCues_Yes.Location = New System.Drawing.Point(123, 50)
        Me.Modify_MyCustomCues_Yes.Margin = New System.Windows.Forms.Padding(6)
        Me.Modify_MyCustomCues_Yes.Name = "Modify_MyCustomCues_Yes"
        Me.Modify_MyCustomCues_Yes.Size = New System.Drawing.Size(81, 29)
        Me.Modify_MyCustomCues_Yes.TabIndex = 0
        Me.Modify_MyCustomCues_Yes.Text = "Yes"
        Me.Modify_MyCustomCues_Yes.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(496, 698)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(6)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(673, 103)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 103
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmICues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(1196, 929)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button_Icons_Ref)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBundles)
        Me.Controls.Add(Me.GroupLGProIcons)
        Me.Controls.Add(Me.GroupCustomIcons)
        Me.Controls.Add(Me.ICue_Bundles)
        Me.Controls.Add(Me.ICues_Group)
        Me.MaximizeBox = False
        Me.Name = "frmICues"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customize ICues"
        Me.TopMost = True
        Me.ICue_Bundles.ResumeLayout(False)
        Me.ICue_Bundles.PerformLayout()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ICues_Group.ResumeLayout(False)
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupLGProIcons.ResumeLayout(False)
        Me.GroupLGProIcons.PerformLayout()
        Me.GroupCustomIcons.ResumeLayout(False)
        Me.GroupCustomIcons.PerformLayout()
        Me.GroupBundles.ResumeLayout(False)
        Me.GroupBundles.PerformLayout()
        CType(Me.ICueImageSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BundlePicSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ICue_Bundles As GroupBox
    Friend WithEvents ICueBundle_Description As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Bundle05 As PictureBox
    Friend WithEvents Bundle06 As PictureBox
    Friend WithEvents Bundle02 As PictureBox
    Friend WithEvents Bundle04 As PictureBox
    Friend WithEvents Bundle01 As PictureBox
    Friend WithEvents Bundle03 As PictureBox
    Friend WithEvents ICues_Group As GroupBox
    Friend WithEvents Name21 As Label
    Friend WithEvents Pic17 As PictureBox
    Friend WithEvents Name22 As Label
    Friend WithEvents Pic20 As PictureBox
    Friend WithEvents Pic22 As PictureBox
    Friend WithEvents Pic21 As PictureBox
    Friend WithEvents Name20 As Label
    Friend WithEvents Name23 As Label
    Friend WithEvents Pic23 As PictureBox
    Friend WithEvents Name19 As Label
    Friend WithEvents Pic19 As PictureBox
    Friend WithEvents Name18 As Label
    Friend WithEvents Pic18 As PictureBox
    Friend WithEvents Name17 As Label
    Friend WithEvents Name14 As Label
    Friend WithEvents Pic14 As PictureBox
    Friend WithEvents Name16 As Label
    Friend WithEvents Name13 As Label
    Friend WithEvents Name15 As Label
    Friend WithEvents Pic16 As PictureBox
    Friend WithEvents Pic13 As PictureBox
    Friend WithEvents Pic15 As PictureBox
    Friend WithEvents Name9 As Label
    Friend WithEvents Name10 As Label
    Friend WithEvents Name11 As Label
    Friend WithEvents Name8 As Label
    Friend WithEvents Name12 As Label
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Name7 As Label
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic12 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents LGProLabel As TextBox
    Friend WithEvents Name3 As Label
    Friend WithEvents Name4 As Label
    Friend WithEvents Name5 As Label
    Friend WithEvents Name2 As Label
    Friend WithEvents Name6 As Label
    Friend WithEvents Name1 As Label
    Friend WithEvents Button_Icons_Ref As Button
    Friend WithEvents GroupLGProIcons As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents UpdateIcon As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents LGProFileName As TextBox
    Friend WithEvents GroupCustomIcons As GroupBox
    Friend WithEvents UpdateCustom As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents CustomLabel As TextBox
    Friend WithEvents Button_Browse As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents CustomFileName As TextBox
    Friend WithEvents LGProICueText As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CustomICueText As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBundles As GroupBox
    Friend WithEvents Button_UpdateBundle As Button
    Friend WithEvents Button_ClearBundle As Button
    Friend WithEvents NewBundleDesc As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Button_Add As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents ICueImageSelected As PictureBox
    Friend WithEvents BundlePicSelected As PictureBox
    Friend WithEvents Label8 As Label
    Friend WithEvents OK_Button As Button
    Friend WithEvents MsgText As TextBox
    Friend WithEvents LGProLogo As PictureBox
    Friend WithEvents Name24 As Label
    Friend WithEvents Pic24 As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Modify_MyCustomCues_No As RadioButton
    Friend WithEvents Modify_MyCustomCues_Yes As RadioButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ToolTip1 As ToolTip
End Class
