<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemoveAnswers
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
    Me.WrittenHelpLogo = New System.Windows.Forms.PictureBox()
    Me.Style1_Checked = New System.Windows.Forms.CheckBox()
    Me.Style2_Checked = New System.Windows.Forms.CheckBox()
    Me.Style3_Checked = New System.Windows.Forms.CheckBox()
    Me.MsgText = New System.Windows.Forms.Label()
    Me.Style1_Name = New System.Windows.Forms.ComboBox()
    Me.Style2_Name = New System.Windows.Forms.ComboBox()
    Me.Style3_Name = New System.Windows.Forms.ComboBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Hide_Content = New System.Windows.Forms.RadioButton()
    Me.Remove_Content = New System.Windows.Forms.RadioButton()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.Show_Content = New System.Windows.Forms.RadioButton()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.TableLayoutPanel1.SuspendLayout()
    CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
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
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(280, 354)
    Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 1
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 56)
    Me.TableLayoutPanel1.TabIndex = 0
    '
    'OK_Button
    '
    Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.OK_Button.Location = New System.Drawing.Point(6, 6)
    Me.OK_Button.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.OK_Button.Name = "OK_Button"
    Me.OK_Button.Size = New System.Drawing.Size(134, 44)
    Me.OK_Button.TabIndex = 0
    Me.OK_Button.Text = "OK"
    '
    'Cancel_Button
    '
    Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Cancel_Button.Location = New System.Drawing.Point(152, 6)
    Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Cancel_Button.Name = "Cancel_Button"
    Me.Cancel_Button.Size = New System.Drawing.Size(134, 44)
    Me.Cancel_Button.TabIndex = 1
    Me.Cancel_Button.Text = "Close"
    '
    'WrittenHelpLogo
    '
    Me.WrittenHelpLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.WrittenHelpLogo.Image = My.Resources.LGP_Plus_Small1
    Me.WrittenHelpLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.WrittenHelpLogo.Location = New System.Drawing.Point(24, 331)
    Me.WrittenHelpLogo.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.WrittenHelpLogo.Name = "WrittenHelpLogo"
    Me.WrittenHelpLogo.Size = New System.Drawing.Size(200, 79)
    Me.WrittenHelpLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.WrittenHelpLogo.TabIndex = 33
    Me.WrittenHelpLogo.TabStop = False
    '
    'Style1_Checked
    '
    Me.Style1_Checked.AutoSize = True
    Me.Style1_Checked.Location = New System.Drawing.Point(64, 135)
    Me.Style1_Checked.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Style1_Checked.Name = "Style1_Checked"
    Me.Style1_Checked.Size = New System.Drawing.Size(28, 27)
    Me.Style1_Checked.TabIndex = 34
    Me.Style1_Checked.UseVisualStyleBackColor = True
    '
    'Style2_Checked
    '
    Me.Style2_Checked.AutoSize = True
    Me.Style2_Checked.Location = New System.Drawing.Point(64, 187)
    Me.Style2_Checked.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Style2_Checked.Name = "Style2_Checked"
    Me.Style2_Checked.Size = New System.Drawing.Size(28, 27)
    Me.Style2_Checked.TabIndex = 35
    Me.Style2_Checked.UseVisualStyleBackColor = True
    '
    'Style3_Checked
    '
    Me.Style3_Checked.AutoSize = True
    Me.Style3_Checked.Location = New System.Drawing.Point(64, 238)
    Me.Style3_Checked.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Style3_Checked.Name = "Style3_Checked"
    Me.Style3_Checked.Size = New System.Drawing.Size(28, 27)
    Me.Style3_Checked.TabIndex = 36
    Me.Style3_Checked.UseVisualStyleBackColor = True
    '
    'MsgText
    '
    Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.MsgText.AutoSize = True
    Me.MsgText.ForeColor = System.Drawing.Color.Blue
    Me.MsgText.Location = New System.Drawing.Point(50, 300)
    Me.MsgText.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
    Me.MsgText.Name = "MsgText"
    Me.MsgText.Size = New System.Drawing.Size(48, 25)
    Me.MsgText.TabIndex = 37
    Me.MsgText.Text = "111"
    '
    'Style1_Name
    '
    Me.Style1_Name.FormattingEnabled = True
    Me.Style1_Name.Location = New System.Drawing.Point(106, 129)
    Me.Style1_Name.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Style1_Name.Name = "Style1_Name"
    Me.Style1_Name.Size = New System.Drawing.Size(238, 33)
    Me.Style1_Name.TabIndex = 38
    '
    'Style2_Name
    '
    Me.Style2_Name.FormattingEnabled = True
    Me.Style2_Name.Location = New System.Drawing.Point(106, 181)
    Me.Style2_Name.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Style2_Name.Name = "Style2_Name"
    Me.Style2_Name.Size = New System.Drawing.Size(238, 33)
    Me.Style2_Name.TabIndex = 39
    '
    'Style3_Name
    '
    Me.Style3_Name.FormattingEnabled = True
    Me.Style3_Name.Location = New System.Drawing.Point(106, 233)
    Me.Style3_Name.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Style3_Name.Name = "Style3_Name"
    Me.Style3_Name.Size = New System.Drawing.Size(238, 33)
    Me.Style3_Name.TabIndex = 40
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(50, 17)
    Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(476, 50)
    Me.Label1.TabIndex = 41
    Me.Label1.Text = "Permanently removes or hides from printing, the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "content marked with thes" & _
    "e styles."
    '
    'Hide_Content
    '
    Me.Hide_Content.AutoSize = True
    Me.Hide_Content.Checked = True
    Me.Hide_Content.Location = New System.Drawing.Point(30, 25)
    Me.Hide_Content.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Hide_Content.Name = "Hide_Content"
    Me.Hide_Content.Size = New System.Drawing.Size(87, 29)
    Me.Hide_Content.TabIndex = 42
    Me.Hide_Content.TabStop = True
    Me.Hide_Content.Text = "Hide"
    Me.Hide_Content.UseVisualStyleBackColor = True
    '
    'Remove_Content
    '
    Me.Remove_Content.AutoSize = True
    Me.Remove_Content.Location = New System.Drawing.Point(30, 69)
    Me.Remove_Content.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Remove_Content.Name = "Remove_Content"
    Me.Remove_Content.Size = New System.Drawing.Size(122, 29)
    Me.Remove_Content.TabIndex = 43
    Me.Remove_Content.Text = "Remove"
    Me.Remove_Content.UseVisualStyleBackColor = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.Show_Content)
    Me.GroupBox1.Controls.Add(Me.Remove_Content)
    Me.GroupBox1.Controls.Add(Me.Hide_Content)
    Me.GroupBox1.Location = New System.Drawing.Point(400, 115)
    Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.GroupBox1.Size = New System.Drawing.Size(172, 183)
    Me.GroupBox1.TabIndex = 44
    Me.GroupBox1.TabStop = False
    '
    'Show_Content
    '
    Me.Show_Content.AutoSize = True
    Me.Show_Content.Location = New System.Drawing.Point(30, 113)
    Me.Show_Content.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.Show_Content.Name = "Show_Content"
    Me.Show_Content.Size = New System.Drawing.Size(96, 29)
    Me.Show_Content.TabIndex = 44
    Me.Show_Content.Text = "Show"
    Me.Show_Content.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(50, 87)
    Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(181, 25)
    Me.Label2.TabIndex = 45
    Me.Label2.Text = "Select up to three"
    '
    'frmRemoveAnswers
    '
    Me.AcceptButton = Me.OK_Button
    Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.Cancel_Button
    Me.ClientSize = New System.Drawing.Size(596, 433)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Style3_Name)
    Me.Controls.Add(Me.Style2_Name)
    Me.Controls.Add(Me.Style1_Name)
    Me.Controls.Add(Me.MsgText)
    Me.Controls.Add(Me.Style3_Checked)
    Me.Controls.Add(Me.Style2_Checked)
    Me.Controls.Add(Me.Style1_Checked)
    Me.Controls.Add(Me.WrittenHelpLogo)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmRemoveAnswers"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Remove Knowledge Check Answers"
    Me.TableLayoutPanel1.ResumeLayout(False)
    CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents OK_Button As System.Windows.Forms.Button
  Friend WithEvents Cancel_Button As System.Windows.Forms.Button
  Friend WithEvents WrittenHelpLogo As PictureBox
  Friend WithEvents Style1_Checked As CheckBox
  Friend WithEvents Style2_Checked As CheckBox
  Friend WithEvents Style3_Checked As CheckBox
  Friend WithEvents MsgText As Label
  Friend WithEvents Style1_Name As ComboBox
  Friend WithEvents Style2_Name As ComboBox
  Friend WithEvents Style3_Name As ComboBox
  Friend WithEvents Label1 As Label
    Friend WithEvents Hide_Content As RadioButton
    Friend WithEvents Remove_Content As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Show_Content As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
End Class
