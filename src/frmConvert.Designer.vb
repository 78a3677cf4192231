<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConvert))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Button_Run = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Caption = New System.Windows.Forms.CheckBox()
        Me.Label_Styles = New System.Windows.Forms.Label()
        Me.Label_Shapes = New System.Windows.Forms.Label()
        Me.Label_Columns = New System.Windows.Forms.Label()
        Me.Label_TOC = New System.Windows.Forms.Label()
        Me.Label_Tables = New System.Windows.Forms.Label()
        Me.Label_Textbox = New System.Windows.Forms.Label()
        Me.Label_Breaks = New System.Windows.Forms.Label()
        Me.Label_HF = New System.Windows.Forms.Label()
        Me.CheckBox_Cover = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(24, 392)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(278, 59)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Click for ""how to"" help with this form.")
        '
        'MsgText
        '
        Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgText.AutoSize = True
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MsgText.Location = New System.Drawing.Point(24, 345)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(48, 25)
        Me.MsgText.TabIndex = 5
        Me.MsgText.Text = "111"
        '
        'Button_Run
        '
        Me.Button_Run.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Run.Location = New System.Drawing.Point(625, 392)
        Me.Button_Run.Margin = New System.Windows.Forms.Padding(6)
        Me.Button_Run.Name = "Button_Run"
        Me.Button_Run.Size = New System.Drawing.Size(126, 52)
        Me.Button_Run.TabIndex = 6
        Me.Button_Run.Text = "Run"
        Me.Button_Run.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.CheckBox_Caption)
        Me.GroupBox1.Controls.Add(Me.Label_Styles)
        Me.GroupBox1.Controls.Add(Me.Label_Shapes)
        Me.GroupBox1.Controls.Add(Me.Label_Columns)
        Me.GroupBox1.Controls.Add(Me.Label_TOC)
        Me.GroupBox1.Controls.Add(Me.Label_Tables)
        Me.GroupBox1.Controls.Add(Me.Label_Textbox)
        Me.GroupBox1.Controls.Add(Me.Label_Breaks)
        Me.GroupBox1.Controls.Add(Me.Label_HF)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Cover)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 23)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(727, 302)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "All of the following actions will be performed"
        '
        'CheckBox_Caption
        '
        Me.CheckBox_Caption.AutoSize = True
        Me.CheckBox_Caption.Location = New System.Drawing.Point(333, 212)
        Me.CheckBox_Caption.Margin = New System.Windows.Forms.Padding(6)
        Me.CheckBox_Caption.Name = "CheckBox_Caption"
        Me.CheckBox_Caption.Size = New System.Drawing.Size(382, 54)
        Me.CheckBox_Caption.TabIndex = 21
        Me.CheckBox_Caption.Text = "Do not change styles on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Captions, Endnotes, and Footnotes"
        Me.CheckBox_Caption.UseVisualStyleBackColor = True
        '
        'Label_Styles
        '
        Me.Label_Styles.AutoSize = True
        Me.Label_Styles.Location = New System.Drawing.Point(353, 160)
        Me.Label_Styles.Name = "Label_Styles"
        Me.Label_Styles.Size = New System.Drawing.Size(165, 25)
        Me.Label_Styles.TabIndex = 20
        Me.Label_Styles.Text = "- Convert Styles"
        '
        'Label_Shapes
        '
        Me.Label_Shapes.AutoSize = True
        Me.Label_Shapes.Location = New System.Drawing.Point(353, 123)
        Me.Label_Shapes.Name = "Label_Shapes"
        Me.Label_Shapes.Size = New System.Drawing.Size(262, 25)
        Me.Label_Shapes.TabIndex = 19
        Me.Label_Shapes.Text = "- Convert Floating Shapes"
        '
        'Label_Columns
        '
        Me.Label_Columns.AutoSize = True
        Me.Label_Columns.Location = New System.Drawing.Point(9, 123)
        Me.Label_Columns.Name = "Label_Columns"
        Me.Label_Columns.Size = New System.Drawing.Size(194, 25)
        Me.Label_Columns.TabIndex = 18
        Me.Label_Columns.Text = "- Remove Columns"
        '
        'Label_TOC
        '
        Me.Label_TOC.AutoSize = True
        Me.Label_TOC.Location = New System.Drawing.Point(353, 87)
        Me.Label_TOC.Name = "Label_TOC"
        Me.Label_TOC.Size = New System.Drawing.Size(154, 25)
        Me.Label_TOC.TabIndex = 17
        Me.Label_TOC.Text = "- Remove TOC"
        '
        'Label_Tables
        '
        Me.Label_Tables.AutoSize = True
        Me.Label_Tables.Location = New System.Drawing.Point(9, 160)
        Me.Label_Tables.Name = "Label_Tables"
        Me.Label_Tables.Size = New System.Drawing.Size(233, 25)
        Me.Label_Tables.TabIndex = 16
        Me.Label_Tables.Text = "- Extract Table Content"
        '
        'Label_Textbox
        '
        Me.Label_Textbox.AutoSize = True
        Me.Label_Textbox.Location = New System.Drawing.Point(9, 87)
        Me.Label_Textbox.Name = "Label_Textbox"
        Me.Label_Textbox.Size = New System.Drawing.Size(264, 25)
        Me.Label_Textbox.TabIndex = 15
        Me.Label_Textbox.Text = "- Extract Text Box Content"
        '
        'Label_Breaks
        '
        Me.Label_Breaks.AutoSize = True
        Me.Label_Breaks.Location = New System.Drawing.Point(353, 49)
        Me.Label_Breaks.Name = "Label_Breaks"
        Me.Label_Breaks.Size = New System.Drawing.Size(353, 25)
        Me.Label_Breaks.TabIndex = 14
        Me.Label_Breaks.Text = "- Remove Page and Section Breaks"
        '
        'Label_HF
        '
        Me.Label_HF.AutoSize = True
        Me.Label_HF.Location = New System.Drawing.Point(9, 49)
        Me.Label_HF.Name = "Label_HF"
        Me.Label_HF.Size = New System.Drawing.Size(312, 25)
        Me.Label_HF.TabIndex = 13
        Me.Label_HF.Text = "- Remove Headers and Footers"
        '
        'CheckBox_Cover
        '
        Me.CheckBox_Cover.AutoSize = True
        Me.CheckBox_Cover.Location = New System.Drawing.Point(15, 212)
        Me.CheckBox_Cover.Margin = New System.Windows.Forms.Padding(6)
        Me.CheckBox_Cover.Name = "CheckBox_Cover"
        Me.CheckBox_Cover.Size = New System.Drawing.Size(263, 54)
        Me.CheckBox_Cover.TabIndex = 7
        Me.CheckBox_Cover.Text = "Mark if there is a cover" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to be removed"
        Me.CheckBox_Cover.UseVisualStyleBackColor = True
        '
        'frmConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(766, 475)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_Run)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MsgText)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MaximizeBox = False
        Me.Name = "frmConvert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Convert to LGPro Formatting"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MsgText As Label
    Friend WithEvents Button_Run As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CheckBox_Cover As CheckBox
    Friend WithEvents Label_Tables As Label
    Friend WithEvents Label_Textbox As Label
    Friend WithEvents Label_Breaks As Label
    Friend WithEvents Label_HF As Label
    Friend WithEvents Label_TOC As Label
    Friend WithEvents Label_Columns As Label
    Friend WithEvents Label_Shapes As Label
    Friend WithEvents CheckBox_Caption As CheckBox
    Friend WithEvents Label_Styles As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
