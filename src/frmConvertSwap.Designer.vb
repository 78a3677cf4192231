<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertSwap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConvertSwap))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton_ThisOne = New System.Windows.Forms.RadioButton()
        Me.Button_Run = New System.Windows.Forms.Button()
        Me.ComboBox_Replace = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Find = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton_Selective = New System.Windows.Forms.RadioButton()
        Me.RadioButton_All = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Button_UpdateIcons = New System.Windows.Forms.Button()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RadioButton_ThisOne)
        Me.GroupBox1.Controls.Add(Me.Button_Run)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Replace)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Find)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Selective)
        Me.GroupBox1.Controls.Add(Me.RadioButton_All)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 23)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(648, 347)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mark the content block style name to change"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(87, 297)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(465, 25)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "When done replacing styles, click Update Icons"
        '
        'RadioButton_ThisOne
        '
        Me.RadioButton_ThisOne.AutoSize = True
        Me.RadioButton_ThisOne.Location = New System.Drawing.Point(26, 238)
        Me.RadioButton_ThisOne.Margin = New System.Windows.Forms.Padding(6)
        Me.RadioButton_ThisOne.Name = "RadioButton_ThisOne"
        Me.RadioButton_ThisOne.Size = New System.Drawing.Size(423, 29)
        Me.RadioButton_ThisOne.TabIndex = 6
        Me.RadioButton_ThisOne.Text = "Replace Only the Single Block Selected"
        Me.RadioButton_ThisOne.UseVisualStyleBackColor = True
        '
        'Button_Run
        '
        Me.Button_Run.Location = New System.Drawing.Point(498, 184)
        Me.Button_Run.Margin = New System.Windows.Forms.Padding(6)
        Me.Button_Run.Name = "Button_Run"
        Me.Button_Run.Size = New System.Drawing.Size(126, 55)
        Me.Button_Run.TabIndex = 10
        Me.Button_Run.Text = "Replace"
        Me.Button_Run.UseVisualStyleBackColor = True
        '
        'ComboBox_Replace
        '
        Me.ComboBox_Replace.FormattingEnabled = True
        Me.ComboBox_Replace.Location = New System.Drawing.Point(356, 91)
        Me.ComboBox_Replace.Name = "ComboBox_Replace"
        Me.ComboBox_Replace.Size = New System.Drawing.Size(283, 33)
        Me.ComboBox_Replace.TabIndex = 5
        Me.ComboBox_Replace.Text = "Select the Style Name"
        '
        'ComboBox_Find
        '
        Me.ComboBox_Find.FormattingEnabled = True
        Me.ComboBox_Find.Location = New System.Drawing.Point(9, 91)
        Me.ComboBox_Find.Name = "ComboBox_Find"
        Me.ComboBox_Find.Size = New System.Drawing.Size(283, 33)
        Me.ComboBox_Find.TabIndex = 4
        Me.ComboBox_Find.Text = "Select the Style Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(445, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Replace"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(115, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Find"
        '
        'RadioButton_Selective
        '
        Me.RadioButton_Selective.AutoSize = True
        Me.RadioButton_Selective.Location = New System.Drawing.Point(26, 197)
        Me.RadioButton_Selective.Margin = New System.Windows.Forms.Padding(6)
        Me.RadioButton_Selective.Name = "RadioButton_Selective"
        Me.RadioButton_Selective.Size = New System.Drawing.Size(356, 29)
        Me.RadioButton_Selective.TabIndex = 1
        Me.RadioButton_Selective.Text = "Search Only the Selected Range"
        Me.RadioButton_Selective.UseVisualStyleBackColor = True
        '
        'RadioButton_All
        '
        Me.RadioButton_All.AutoSize = True
        Me.RadioButton_All.Checked = True
        Me.RadioButton_All.Location = New System.Drawing.Point(26, 156)
        Me.RadioButton_All.Margin = New System.Windows.Forms.Padding(6)
        Me.RadioButton_All.Name = "RadioButton_All"
        Me.RadioButton_All.Size = New System.Drawing.Size(276, 29)
        Me.RadioButton_All.TabIndex = 0
        Me.RadioButton_All.TabStop = True
        Me.RadioButton_All.Text = "Search Entire Document"
        Me.RadioButton_All.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(24, 444)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(278, 59)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Click for ""how to"" help with this form.")
        '
        'MsgText
        '
        Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgText.AutoSize = True
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MsgText.Location = New System.Drawing.Point(28, 389)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(48, 25)
        Me.MsgText.TabIndex = 9
        Me.MsgText.Text = "111"
        '
        'Button_UpdateIcons
        '
        Me.Button_UpdateIcons.Location = New System.Drawing.Point(453, 438)
        Me.Button_UpdateIcons.Name = "Button_UpdateIcons"
        Me.Button_UpdateIcons.Size = New System.Drawing.Size(107, 65)
        Me.Button_UpdateIcons.TabIndex = 12
        Me.Button_UpdateIcons.Text = "Update Icons"
        Me.Button_UpdateIcons.UseVisualStyleBackColor = True
        '
        'Button_Close
        '
        Me.Button_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Close.Location = New System.Drawing.Point(566, 438)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(107, 65)
        Me.Button_Close.TabIndex = 13
        Me.Button_Close.Text = "Close"
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'frmConvertSwap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_Close
        Me.ClientSize = New System.Drawing.Size(696, 527)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.Button_UpdateIcons)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MsgText)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmConvertSwap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Convert Content Block Types"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Selective As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_All As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Run As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents RadioButton_ThisOne As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox_Replace As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Find As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_UpdateIcons As System.Windows.Forms.Button
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
