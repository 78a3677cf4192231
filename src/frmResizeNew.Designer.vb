<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmResizeNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResizeNew))
        Me.WrittenHelpLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Remove_Button = New System.Windows.Forms.Button()
        Me.Mark_Button = New System.Windows.Forms.Button()
        Me.Adj_Marked = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Scale_Height = New System.Windows.Forms.RadioButton()
        Me.Scale_Width = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Scale_Inches = New System.Windows.Forms.RadioButton()
        Me.Scale_Pixels = New System.Windows.Forms.RadioButton()
        Me.Scale_Amount = New System.Windows.Forms.TextBox()
        Me.Scale_Percent = New System.Windows.Forms.RadioButton()
        Me.Percent_Amount = New System.Windows.Forms.TextBox()
        Me.Adj_Selective = New System.Windows.Forms.RadioButton()
        Me.Adj_All = New System.Windows.Forms.RadioButton()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Border_NoChange = New System.Windows.Forms.RadioButton()
        Me.Border_Remove = New System.Windows.Forms.RadioButton()
        Me.Border_Add = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Border_Width = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Border_Style = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Border_Color_Sample = New System.Windows.Forms.TextBox()
        Me.Border_Color_B = New System.Windows.Forms.TextBox()
        Me.Border_Color_G = New System.Windows.Forms.TextBox()
        Me.Border_Color_R = New System.Windows.Forms.TextBox()
        Me.Border_Color_Green = New System.Windows.Forms.RadioButton()
        Me.Border_Color_RGB = New System.Windows.Forms.RadioButton()
        Me.Border_Color_Red = New System.Windows.Forms.RadioButton()
        Me.Border_Color_Blue = New System.Windows.Forms.RadioButton()
        Me.Border_Color_Auto = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bothImages = New System.Windows.Forms.RadioButton()
        Me.picImages = New System.Windows.Forms.RadioButton()
        Me.pptImages = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.VideoHelpIcon = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WrittenHelpLogo
        '
        resources.ApplyResources(Me.WrittenHelpLogo, "WrittenHelpLogo")
        Me.WrittenHelpLogo.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.WrittenHelpLogo.Name = "WrittenHelpLogo"
        Me.WrittenHelpLogo.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MsgText, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel2
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Remove_Button)
        Me.GroupBox2.Controls.Add(Me.Mark_Button)
        Me.GroupBox2.Controls.Add(Me.Adj_Marked)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.Adj_Selective)
        Me.GroupBox2.Controls.Add(Me.Adj_All)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Remove_Button
        '
        resources.ApplyResources(Me.Remove_Button, "Remove_Button")
        Me.Remove_Button.Name = "Remove_Button"
        Me.Remove_Button.UseVisualStyleBackColor = True
        '
        'Mark_Button
        '
        resources.ApplyResources(Me.Mark_Button, "Mark_Button")
        Me.Mark_Button.Name = "Mark_Button"
        Me.Mark_Button.UseVisualStyleBackColor = True
        '
        'Adj_Marked
        '
        resources.ApplyResources(Me.Adj_Marked, "Adj_Marked")
        Me.Adj_Marked.Name = "Adj_Marked"
        Me.Adj_Marked.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Scale_Height)
        Me.GroupBox4.Controls.Add(Me.Scale_Width)
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.Controls.Add(Me.Scale_Amount)
        Me.GroupBox4.Controls.Add(Me.Scale_Percent)
        Me.GroupBox4.Controls.Add(Me.Percent_Amount)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Scale_Height
        '
        resources.ApplyResources(Me.Scale_Height, "Scale_Height")
        Me.Scale_Height.Name = "Scale_Height"
        Me.Scale_Height.UseVisualStyleBackColor = True
        '
        'Scale_Width
        '
        resources.ApplyResources(Me.Scale_Width, "Scale_Width")
        Me.Scale_Width.Name = "Scale_Width"
        Me.Scale_Width.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Scale_Inches)
        Me.Panel4.Controls.Add(Me.Scale_Pixels)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Scale_Inches
        '
        resources.ApplyResources(Me.Scale_Inches, "Scale_Inches")
        Me.Scale_Inches.Checked = True
        Me.Scale_Inches.Name = "Scale_Inches"
        Me.Scale_Inches.TabStop = True
        Me.Scale_Inches.UseVisualStyleBackColor = True
        '
        'Scale_Pixels
        '
        resources.ApplyResources(Me.Scale_Pixels, "Scale_Pixels")
        Me.Scale_Pixels.Name = "Scale_Pixels"
        Me.Scale_Pixels.UseVisualStyleBackColor = True
        '
        'Scale_Amount
        '
        resources.ApplyResources(Me.Scale_Amount, "Scale_Amount")
        Me.Scale_Amount.Name = "Scale_Amount"
        '
        'Scale_Percent
        '
        resources.ApplyResources(Me.Scale_Percent, "Scale_Percent")
        Me.Scale_Percent.Checked = True
        Me.Scale_Percent.Name = "Scale_Percent"
        Me.Scale_Percent.TabStop = True
        Me.Scale_Percent.UseVisualStyleBackColor = True
        '
        'Percent_Amount
        '
        resources.ApplyResources(Me.Percent_Amount, "Percent_Amount")
        Me.Percent_Amount.Name = "Percent_Amount"
        '
        'Adj_Selective
        '
        resources.ApplyResources(Me.Adj_Selective, "Adj_Selective")
        Me.Adj_Selective.Name = "Adj_Selective"
        Me.Adj_Selective.UseVisualStyleBackColor = True
        '
        'Adj_All
        '
        resources.ApplyResources(Me.Adj_All, "Adj_All")
        Me.Adj_All.Checked = True
        Me.Adj_All.Name = "Adj_All"
        Me.Adj_All.TabStop = True
        Me.Adj_All.UseVisualStyleBackColor = True
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.TableLayoutPanel2.SetColumnSpan(Me.MsgText, 2)
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Name = "Panel3"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Border_NoChange)
        Me.GroupBox5.Controls.Add(Me.Border_Remove)
        Me.GroupBox5.Controls.Add(Me.Border_Add)
        Me.GroupBox5.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Border_NoChange
        '
        resources.ApplyResources(Me.Border_NoChange, "Border_NoChange")
        Me.Border_NoChange.Checked = True
        Me.Border_NoChange.Name = "Border_NoChange"
        Me.Border_NoChange.TabStop = True
        Me.Border_NoChange.UseVisualStyleBackColor = True
        '
        'Border_Remove
        '
        resources.ApplyResources(Me.Border_Remove, "Border_Remove")
        Me.Border_Remove.Name = "Border_Remove"
        Me.Border_Remove.UseVisualStyleBackColor = True
        '
        'Border_Add
        '
        resources.ApplyResources(Me.Border_Add, "Border_Add")
        Me.Border_Add.Name = "Border_Add"
        Me.Border_Add.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Border_Width)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Border_Style)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Border_Color_Sample)
        Me.GroupBox3.Controls.Add(Me.Border_Color_B)
        Me.GroupBox3.Controls.Add(Me.Border_Color_G)
        Me.GroupBox3.Controls.Add(Me.Border_Color_R)
        Me.GroupBox3.Controls.Add(Me.Border_Color_Green)
        Me.GroupBox3.Controls.Add(Me.Border_Color_RGB)
        Me.GroupBox3.Controls.Add(Me.Border_Color_Red)
        Me.GroupBox3.Controls.Add(Me.Border_Color_Blue)
        Me.GroupBox3.Controls.Add(Me.Border_Color_Auto)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Border_Width
        '
        Me.Border_Width.FormattingEnabled = True
        resources.ApplyResources(Me.Border_Width, "Border_Width")
        Me.Border_Width.Name = "Border_Width"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Border_Style
        '
        Me.Border_Style.FormattingEnabled = True
        resources.ApplyResources(Me.Border_Style, "Border_Style")
        Me.Border_Style.Name = "Border_Style"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Border_Color_Sample
        '
        resources.ApplyResources(Me.Border_Color_Sample, "Border_Color_Sample")
        Me.Border_Color_Sample.Name = "Border_Color_Sample"
        '
        'Border_Color_B
        '
        resources.ApplyResources(Me.Border_Color_B, "Border_Color_B")
        Me.Border_Color_B.Name = "Border_Color_B"
        '
        'Border_Color_G
        '
        resources.ApplyResources(Me.Border_Color_G, "Border_Color_G")
        Me.Border_Color_G.Name = "Border_Color_G"
        '
        'Border_Color_R
        '
        resources.ApplyResources(Me.Border_Color_R, "Border_Color_R")
        Me.Border_Color_R.Name = "Border_Color_R"
        '
        'Border_Color_Green
        '
        resources.ApplyResources(Me.Border_Color_Green, "Border_Color_Green")
        Me.Border_Color_Green.BackColor = System.Drawing.Color.LightGreen
        Me.Border_Color_Green.Name = "Border_Color_Green"
        Me.Border_Color_Green.UseVisualStyleBackColor = False
        '
        'Border_Color_RGB
        '
        resources.ApplyResources(Me.Border_Color_RGB, "Border_Color_RGB")
        Me.Border_Color_RGB.Name = "Border_Color_RGB"
        Me.Border_Color_RGB.TabStop = True
        Me.Border_Color_RGB.UseVisualStyleBackColor = True
        '
        'Border_Color_Red
        '
        resources.ApplyResources(Me.Border_Color_Red, "Border_Color_Red")
        Me.Border_Color_Red.BackColor = System.Drawing.Color.LightPink
        Me.Border_Color_Red.Name = "Border_Color_Red"
        Me.Border_Color_Red.UseVisualStyleBackColor = False
        '
        'Border_Color_Blue
        '
        resources.ApplyResources(Me.Border_Color_Blue, "Border_Color_Blue")
        Me.Border_Color_Blue.BackColor = System.Drawing.Color.LightBlue
        Me.Border_Color_Blue.Name = "Border_Color_Blue"
        Me.Border_Color_Blue.UseVisualStyleBackColor = False
        '
        'Border_Color_Auto
        '
        resources.ApplyResources(Me.Border_Color_Auto, "Border_Color_Auto")
        Me.Border_Color_Auto.BackColor = System.Drawing.Color.Silver
        Me.Border_Color_Auto.Checked = True
        Me.Border_Color_Auto.Name = "Border_Color_Auto"
        Me.Border_Color_Auto.TabStop = True
        Me.Border_Color_Auto.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bothImages)
        Me.GroupBox1.Controls.Add(Me.picImages)
        Me.GroupBox1.Controls.Add(Me.pptImages)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'bothImages
        '
        resources.ApplyResources(Me.bothImages, "bothImages")
        Me.bothImages.Name = "bothImages"
        Me.bothImages.UseVisualStyleBackColor = True
        '
        'picImages
        '
        resources.ApplyResources(Me.picImages, "picImages")
        Me.picImages.Name = "picImages"
        Me.picImages.UseVisualStyleBackColor = True
        '
        'pptImages
        '
        resources.ApplyResources(Me.pptImages, "pptImages")
        Me.pptImages.Checked = True
        Me.pptImages.Name = "pptImages"
        Me.pptImages.TabStop = True
        Me.pptImages.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'VideoHelpIcon
        '
        resources.ApplyResources(Me.VideoHelpIcon, "VideoHelpIcon")
        Me.VideoHelpIcon.Image = My.Resources.Resources.LGP_Help_Video
        Me.VideoHelpIcon.Name = "VideoHelpIcon"
        Me.VideoHelpIcon.TabStop = False
        '
        'frmResizeNew
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.VideoHelpIcon)
        Me.Controls.Add(Me.WrittenHelpLogo)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.Name = "frmResizeNew"
        Me.TopMost = True
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WrittenHelpLogo As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Scale_Inches As RadioButton
    Friend WithEvents Scale_Pixels As RadioButton
    Friend WithEvents Scale_Amount As TextBox
    Friend WithEvents Scale_Width As RadioButton
    Friend WithEvents Scale_Percent As RadioButton
    Friend WithEvents Percent_Amount As TextBox
    Friend WithEvents Adj_Selective As RadioButton
    Friend WithEvents Adj_All As RadioButton
    Friend WithEvents MsgText As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Border_NoChange As RadioButton
    Friend WithEvents Border_Remove As RadioButton
    Friend WithEvents Border_Add As RadioButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Border_Width As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Border_Style As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Border_Color_Sample As TextBox
    Friend WithEvents Border_Color_B As TextBox
    Friend WithEvents Border_Color_G As TextBox
    Friend WithEvents Border_Color_R As TextBox
    Friend WithEvents Border_Color_Green As RadioButton
    Friend WithEvents Border_Color_RGB As RadioButton
    Friend WithEvents Border_Color_Red As RadioButton
    Friend WithEvents Border_Color_Blue As RadioButton
    Friend WithEvents Border_Color_Auto As RadioButton
    Friend WithEvents Panel5 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents bothImages As RadioButton
    Friend WithEvents picImages As RadioButton
    Friend WithEvents pptImages As RadioButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents Scale_Height As RadioButton
    Friend WithEvents Mark_Button As Button
    Friend WithEvents Adj_Marked As RadioButton
    Friend WithEvents Remove_Button As Button
    Friend WithEvents VideoHelpIcon As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
End Class
