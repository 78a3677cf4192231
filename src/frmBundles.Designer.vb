<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBundles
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Close_Button = New System.Windows.Forms.Button()
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.Help_Button = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StartOver_Button = New System.Windows.Forms.Button()
        Me.Clear_Button = New System.Windows.Forms.Button()
        Me.Update_Button = New System.Windows.Forms.Button()
        Me.NewBundleDesc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Add_Button = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CBicon = New System.Windows.Forms.PictureBox()
        Me.BundlePic = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Bundle_Description = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bundle05 = New System.Windows.Forms.PictureBox()
        Me.Bundle06 = New System.Windows.Forms.PictureBox()
        Me.Bundle02 = New System.Windows.Forms.PictureBox()
        Me.Bundle04 = New System.Windows.Forms.PictureBox()
        Me.Bundle01 = New System.Windows.Forms.PictureBox()
        Me.Bundle03 = New System.Windows.Forms.PictureBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Dim ColumnHeader1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CBicon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BundlePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "Content Blocks"
        ColumnHeader1.Width = 400
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Close_Button.Location = New System.Drawing.Point(870, 526)
        Me.Close_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(136, 55)
        Me.Close_Button.TabIndex = 1
        Me.Close_Button.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.Close_Button, "Closes this form. Click Instructions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "button for additional information.")
        '
        'LGProLogo
        '
        Me.LGProLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LGProLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LGProLogo.Location = New System.Drawing.Point(13, 533)
        Me.LGProLogo.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(174, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 47
        Me.LGProLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProLogo, "Click for ""how to"" help with this form.")
        '
        'Help_Button
        '
        Me.Help_Button.Location = New System.Drawing.Point(12, 12)
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.Size = New System.Drawing.Size(130, 50)
        Me.Help_Button.TabIndex = 49
        Me.Help_Button.Text = "Instructions"
        Me.ToolTip1.SetToolTip(Me.Help_Button, "Click for ""how to"" help with this form.")
        Me.Help_Button.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'MsgText
        '
        Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MsgText.Location = New System.Drawing.Point(199, 528)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(561, 50)
        Me.MsgText.TabIndex = 46
        Me.MsgText.Text = "111" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(169, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(411, 25)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "For ""how to"" help click Instructions button."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StartOver_Button)
        Me.GroupBox1.Controls.Add(Me.Clear_Button)
        Me.GroupBox1.Controls.Add(Me.Update_Button)
        Me.GroupBox1.Controls.Add(Me.NewBundleDesc)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Add_Button)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.CBicon)
        Me.GroupBox1.Controls.Add(Me.BundlePic)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Bundle_Description)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Bundle05)
        Me.GroupBox1.Controls.Add(Me.Bundle06)
        Me.GroupBox1.Controls.Add(Me.Bundle02)
        Me.GroupBox1.Controls.Add(Me.Bundle04)
        Me.GroupBox1.Controls.Add(Me.Bundle01)
        Me.GroupBox1.Controls.Add(Me.Bundle03)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 411)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Click the bundle number to edit."
        '
        'StartOver_Button
        '
        Me.StartOver_Button.Location = New System.Drawing.Point(540, 179)
        Me.StartOver_Button.Name = "StartOver_Button"
        Me.StartOver_Button.Size = New System.Drawing.Size(82, 68)
        Me.StartOver_Button.TabIndex = 63
        Me.StartOver_Button.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Over"
        Me.StartOver_Button.UseVisualStyleBackColor = True
        '
        'Clear_Button
        '
        Me.Clear_Button.Location = New System.Drawing.Point(307, 327)
        Me.Clear_Button.Name = "Clear_Button"
        Me.Clear_Button.Size = New System.Drawing.Size(108, 59)
        Me.Clear_Button.TabIndex = 62
        Me.Clear_Button.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bundle"
        Me.Clear_Button.UseVisualStyleBackColor = True
        '
        'Update_Button
        '
        Me.Update_Button.Location = New System.Drawing.Point(143, 327)
        Me.Update_Button.Name = "Update_Button"
        Me.Update_Button.Size = New System.Drawing.Size(108, 59)
        Me.Update_Button.TabIndex = 61
        Me.Update_Button.Text = "Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bundle"
        Me.Update_Button.UseVisualStyleBackColor = True
        '
        'NewBundleDesc
        '
        Me.NewBundleDesc.Location = New System.Drawing.Point(25, 288)
        Me.NewBundleDesc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NewBundleDesc.Name = "NewBundleDesc"
        Me.NewBundleDesc.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.NewBundleDesc.Size = New System.Drawing.Size(597, 31)
        Me.NewBundleDesc.TabIndex = 60
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 258)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(412, 25)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "New bundled sequence of content blocks:"
        '
        'Add_Button
        '
        Me.Add_Button.Location = New System.Drawing.Point(363, 193)
        Me.Add_Button.Name = "Add_Button"
        Me.Add_Button.Size = New System.Drawing.Size(75, 40)
        Me.Add_Button.TabIndex = 58
        Me.Add_Button.Text = "Add"
        Me.Add_Button.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(186, 187)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 50)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Block" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Icon:"
        '
        'CBicon
        '
        Me.CBicon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CBicon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBicon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBicon.Location = New System.Drawing.Point(267, 179)
        Me.CBicon.Margin = New System.Windows.Forms.Padding(6)
        Me.CBicon.Name = "CBicon"
        Me.CBicon.Size = New System.Drawing.Size(64, 64)
        Me.CBicon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CBicon.TabIndex = 56
        Me.CBicon.TabStop = False
        '
        'BundlePic
        '
        Me.BundlePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BundlePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BundlePic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BundlePic.Location = New System.Drawing.Point(125, 186)
        Me.BundlePic.Margin = New System.Windows.Forms.Padding(6)
        Me.BundlePic.Name = "BundlePic"
        Me.BundlePic.Size = New System.Drawing.Size(48, 45)
        Me.BundlePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BundlePic.TabIndex = 55
        Me.BundlePic.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 186)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 50)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Assign " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bundle: "
        '
        'Bundle_Description
        '
        Me.Bundle_Description.Location = New System.Drawing.Point(25, 131)
        Me.Bundle_Description.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Bundle_Description.Name = "Bundle_Description"
        Me.Bundle_Description.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Bundle_Description.Size = New System.Drawing.Size(597, 31)
        Me.Bundle_Description.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 100)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 25)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Current description:"
        '
        'Bundle05
        '
        Me.Bundle05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle05.Image = My.Resources.Resources.LGP17_Nbr05
        Me.Bundle05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle05.Location = New System.Drawing.Point(323, 48)
        Me.Bundle05.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle05.Name = "Bundle05"
        Me.Bundle05.Size = New System.Drawing.Size(48, 45)
        Me.Bundle05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle05.TabIndex = 49
        Me.Bundle05.TabStop = False
        '
        'Bundle06
        '
        Me.Bundle06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle06.Image = My.Resources.Resources.LGP17_Nbr06
        Me.Bundle06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle06.Location = New System.Drawing.Point(398, 48)
        Me.Bundle06.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle06.Name = "Bundle06"
        Me.Bundle06.Size = New System.Drawing.Size(48, 45)
        Me.Bundle06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle06.TabIndex = 50
        Me.Bundle06.TabStop = False
        '
        'Bundle02
        '
        Me.Bundle02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle02.Image = My.Resources.Resources.LGP17_Nbr02
        Me.Bundle02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle02.Location = New System.Drawing.Point(98, 48)
        Me.Bundle02.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle02.Name = "Bundle02"
        Me.Bundle02.Size = New System.Drawing.Size(48, 45)
        Me.Bundle02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle02.TabIndex = 48
        Me.Bundle02.TabStop = False
        '
        'Bundle04
        '
        Me.Bundle04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle04.Image = My.Resources.Resources.LGP17_Nbr04
        Me.Bundle04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle04.Location = New System.Drawing.Point(248, 48)
        Me.Bundle04.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle04.Name = "Bundle04"
        Me.Bundle04.Size = New System.Drawing.Size(48, 45)
        Me.Bundle04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle04.TabIndex = 47
        Me.Bundle04.TabStop = False
        '
        'Bundle01
        '
        Me.Bundle01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle01.Image = My.Resources.Resources.LGP17_Nbr01
        Me.Bundle01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle01.Location = New System.Drawing.Point(23, 48)
        Me.Bundle01.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle01.Name = "Bundle01"
        Me.Bundle01.Size = New System.Drawing.Size(48, 45)
        Me.Bundle01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle01.TabIndex = 46
        Me.Bundle01.TabStop = False
        '
        'Bundle03
        '
        Me.Bundle03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle03.Image = My.Resources.Resources.LGP17_Nbr03
        Me.Bundle03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bundle03.Location = New System.Drawing.Point(173, 48)
        Me.Bundle03.Margin = New System.Windows.Forms.Padding(6)
        Me.Bundle03.Name = "Bundle03"
        Me.Bundle03.Size = New System.Drawing.Size(48, 45)
        Me.Bundle03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bundle03.TabIndex = 45
        Me.Bundle03.TabStop = False
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(651, 25)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(6)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(342, 471)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 7
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'frmBundles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(1021, 596)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Help_Button)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.ListView1)
        Me.MaximizeBox = False
        Me.Name = "frmBundles"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Content Block Bundles"
        Me.TopMost = True
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CBicon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BundlePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bundle03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Help_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Bundle_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bundle05 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle06 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle02 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle04 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle01 As System.Windows.Forms.PictureBox
    Friend WithEvents Bundle03 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Button As System.Windows.Forms.Button
    Friend WithEvents NewBundleDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Add_Button As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CBicon As System.Windows.Forms.PictureBox
    Friend WithEvents BundlePic As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents StartOver_Button As System.Windows.Forms.Button
    Friend WithEvents Clear_Button As System.Windows.Forms.Button
End Class
