<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPPTReplace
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SlideList = New System.Windows.Forms.CheckedListBox()
        Me.SelectedSlides = New System.Windows.Forms.RadioButton()
        Me.AllSlides = New System.Windows.Forms.RadioButton()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Help_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(300, 420)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 40)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(5, 5)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(90, 30)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(105, 5)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(90, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SlideList)
        Me.GroupBox1.Controls.Add(Me.SelectedSlides)
        Me.GroupBox1.Controls.Add(Me.AllSlides)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 290)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Slides whose pictures are replaced"
        '
        'AllSlides
        '
        Me.AllSlides.AutoSize = True
        Me.AllSlides.Checked = True
        Me.AllSlides.Location = New System.Drawing.Point(15, 25)
        Me.AllSlides.Name = "AllSlides"
        Me.AllSlides.Size = New System.Drawing.Size(80, 20)
        Me.AllSlides.TabIndex = 0
        Me.AllSlides.TabStop = True
        Me.AllSlides.Text = "All slides"
        Me.AllSlides.UseVisualStyleBackColor = True
        '
        'SelectedSlides
        '
        Me.SelectedSlides.AutoSize = True
        Me.SelectedSlides.Location = New System.Drawing.Point(160, 25)
        Me.SelectedSlides.Name = "SelectedSlides"
        Me.SelectedSlides.Size = New System.Drawing.Size(120, 20)
        Me.SelectedSlides.TabIndex = 1
        Me.SelectedSlides.Text = "Selected slides"
        Me.SelectedSlides.UseVisualStyleBackColor = True
        '
        'SlideList
        '
        Me.SlideList.CheckOnClick = True
        Me.SlideList.Enabled = False
        Me.SlideList.FormattingEnabled = True
        Me.SlideList.Location = New System.Drawing.Point(15, 55)
        Me.SlideList.Name = "SlideList"
        Me.SlideList.Size = New System.Drawing.Size(450, 220)
        Me.SlideList.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.SlideList, "Tick the slides whose pictures are replaced.")
        '
        'MsgText
        '
        Me.MsgText.AutoSize = True
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Location = New System.Drawing.Point(20, 360)
        Me.MsgText.MaximumSize = New System.Drawing.Size(480, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(0, 15)
        Me.MsgText.TabIndex = 3
        '
        'LGProLogo
        '
        Me.LGProLogo.AccessibleDescription = "SyvaTec Pro Logo, click for help."
        Me.LGProLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.Location = New System.Drawing.Point(20, 415)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(150, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 4
        Me.LGProLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProLogo, "Click for ""how to"" help with this form.")
        '
        'Help_Button
        '
        Me.Help_Button.Location = New System.Drawing.Point(20, 12)
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.Size = New System.Drawing.Size(110, 35)
        Me.Help_Button.TabIndex = 5
        Me.Help_Button.Text = "Instructions"
        Me.ToolTip1.SetToolTip(Me.Help_Button, "Click for ""how to"" help with this form.")
        Me.Help_Button.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(145, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "For ""how to"" help click Instructions button."
        '
        'frmPPTReplace
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(520, 475)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Help_Button)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = My.Resources.Resources.PRORed1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPPTReplace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Replace PowerPoint Images"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AllSlides As System.Windows.Forms.RadioButton
    Friend WithEvents SelectedSlides As System.Windows.Forms.RadioButton
    Friend WithEvents SlideList As System.Windows.Forms.CheckedListBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Help_Button As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
