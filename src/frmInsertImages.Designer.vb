<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInsertImages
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsertImages))
        Me.VideoHelpIcon = New System.Windows.Forms.PictureBox()
        Me.WrittenHelpLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button_InsertObject = New System.Windows.Forms.Button()
        Me.Selected_Document = New System.Windows.Forms.RadioButton()
        Me.Selected_Picture = New System.Windows.Forms.RadioButton()
        Me.Group_Insertion_Type = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Insert_Both = New System.Windows.Forms.RadioButton()
        Me.Insert_Linked = New System.Windows.Forms.RadioButton()
        Me.Insert_Embedded = New System.Windows.Forms.RadioButton()
        Me.Group_Scale = New System.Windows.Forms.GroupBox()
        Me.Scale_Height = New System.Windows.Forms.RadioButton()
        Me.Scale_Width = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Scale_Inches = New System.Windows.Forms.RadioButton()
        Me.Scale_Pixels = New System.Windows.Forms.RadioButton()
        Me.Scale_Amount = New System.Windows.Forms.TextBox()
        Me.Scale_None = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.Group_Caption = New System.Windows.Forms.GroupBox()
        Me.Caption_Position = New System.Windows.Forms.ComboBox()
        Me.Caption_Label = New System.Windows.Forms.ComboBox()
        Me.Caption_Exclude = New System.Windows.Forms.CheckBox()
        Me.Caption_Title = New System.Windows.Forms.CheckBox()
        Me.Caption_Insert = New System.Windows.Forms.CheckBox()
        Me.Group_Border = New System.Windows.Forms.GroupBox()
        Me.Border_No = New System.Windows.Forms.RadioButton()
        Me.Border_Yes = New System.Windows.Forms.RadioButton()
        Me.Group_Border_Color = New System.Windows.Forms.GroupBox()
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Group_Insertion_Type.SuspendLayout()
        Me.Group_Scale.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Group_Caption.SuspendLayout()
        Me.Group_Border.SuspendLayout()
        Me.Group_Border_Color.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VideoHelpIcon
        '
        resources.ApplyResources(Me.VideoHelpIcon, "VideoHelpIcon")
        Me.VideoHelpIcon.Image = My.Resources.Resources.LGP_Help_Video
        Me.VideoHelpIcon.Name = "VideoHelpIcon"
        Me.VideoHelpIcon.TabStop = False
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
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 2)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.Group_Insertion_Type)
        Me.Panel2.Controls.Add(Me.Group_Scale)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button_InsertObject)
        Me.GroupBox6.Controls.Add(Me.Selected_Document)
        Me.GroupBox6.Controls.Add(Me.Selected_Picture)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Button_InsertObject
        '
        resources.ApplyResources(Me.Button_InsertObject, "Button_InsertObject")
        Me.Button_InsertObject.Name = "Button_InsertObject"
        Me.Button_InsertObject.UseVisualStyleBackColor = True
        '
        'Selected_Document
        '
        resources.ApplyResources(Me.Selected_Document, "Selected_Document")
        Me.Selected_Document.Name = "Selected_Document"
        Me.Selected_Document.UseVisualStyleBackColor = True
        '
        'Selected_Picture
        '
        resources.ApplyResources(Me.Selected_Picture, "Selected_Picture")
        Me.Selected_Picture.Checked = True
        Me.Selected_Picture.Name = "Selected_Picture"
        Me.Selected_Picture.TabStop = True
        Me.Selected_Picture.UseVisualStyleBackColor = True
        '
        'Group_Insertion_Type
        '
        Me.Group_Insertion_Type.Controls.Add(Me.Label1)
        Me.Group_Insertion_Type.Controls.Add(Me.Insert_Both)
        Me.Group_Insertion_Type.Controls.Add(Me.Insert_Linked)
        Me.Group_Insertion_Type.Controls.Add(Me.Insert_Embedded)
        resources.ApplyResources(Me.Group_Insertion_Type, "Group_Insertion_Type")
        Me.Group_Insertion_Type.Name = "Group_Insertion_Type"
        Me.Group_Insertion_Type.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Insert_Both
        '
        resources.ApplyResources(Me.Insert_Both, "Insert_Both")
        Me.Insert_Both.Name = "Insert_Both"
        Me.Insert_Both.UseVisualStyleBackColor = True
        '
        'Insert_Linked
        '
        resources.ApplyResources(Me.Insert_Linked, "Insert_Linked")
        Me.Insert_Linked.Name = "Insert_Linked"
        Me.Insert_Linked.UseVisualStyleBackColor = True
        '
        'Insert_Embedded
        '
        resources.ApplyResources(Me.Insert_Embedded, "Insert_Embedded")
        Me.Insert_Embedded.Checked = True
        Me.Insert_Embedded.Name = "Insert_Embedded"
        Me.Insert_Embedded.TabStop = True
        Me.Insert_Embedded.UseVisualStyleBackColor = True
        '
        'Group_Scale
        '
        Me.Group_Scale.Controls.Add(Me.Scale_Height)
        Me.Group_Scale.Controls.Add(Me.Scale_Width)
        Me.Group_Scale.Controls.Add(Me.Panel4)
        Me.Group_Scale.Controls.Add(Me.Scale_Amount)
        Me.Group_Scale.Controls.Add(Me.Scale_None)
        resources.ApplyResources(Me.Group_Scale, "Group_Scale")
        Me.Group_Scale.Name = "Group_Scale"
        Me.Group_Scale.TabStop = False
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
        'Scale_None
        '
        resources.ApplyResources(Me.Scale_None, "Scale_None")
        Me.Scale_None.Checked = True
        Me.Scale_None.Name = "Scale_None"
        Me.Scale_None.TabStop = True
        Me.Scale_None.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Controls.Add(Me.MsgText)
        Me.Panel3.Controls.Add(Me.Group_Caption)
        Me.Panel3.Controls.Add(Me.Group_Border)
        Me.Panel3.Name = "Panel3"
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'Group_Caption
        '
        Me.Group_Caption.Controls.Add(Me.Caption_Position)
        Me.Group_Caption.Controls.Add(Me.Caption_Label)
        Me.Group_Caption.Controls.Add(Me.Caption_Exclude)
        Me.Group_Caption.Controls.Add(Me.Caption_Title)
        Me.Group_Caption.Controls.Add(Me.Caption_Insert)
        resources.ApplyResources(Me.Group_Caption, "Group_Caption")
        Me.Group_Caption.Name = "Group_Caption"
        Me.Group_Caption.TabStop = False
        '
        'Caption_Position
        '
        resources.ApplyResources(Me.Caption_Position, "Caption_Position")
        Me.Caption_Position.FormattingEnabled = True
        Me.Caption_Position.Items.AddRange(New Object() {resources.GetString("Caption_Position.Items"), resources.GetString("Caption_Position.Items1"), resources.GetString("Caption_Position.Items2"), resources.GetString("Caption_Position.Items3"), resources.GetString("Caption_Position.Items4"), resources.GetString("Caption_Position.Items5")})
        Me.Caption_Position.Name = "Caption_Position"
        '
        'Caption_Label
        '
        resources.ApplyResources(Me.Caption_Label, "Caption_Label")
        Me.Caption_Label.FormattingEnabled = True
        Me.Caption_Label.Name = "Caption_Label"
        '
        'Caption_Exclude
        '
        resources.ApplyResources(Me.Caption_Exclude, "Caption_Exclude")
        Me.Caption_Exclude.Name = "Caption_Exclude"
        Me.Caption_Exclude.UseVisualStyleBackColor = True
        '
        'Caption_Title
        '
        resources.ApplyResources(Me.Caption_Title, "Caption_Title")
        Me.Caption_Title.Name = "Caption_Title"
        Me.Caption_Title.UseVisualStyleBackColor = True
        '
        'Caption_Insert
        '
        resources.ApplyResources(Me.Caption_Insert, "Caption_Insert")
        Me.Caption_Insert.Name = "Caption_Insert"
        Me.Caption_Insert.UseVisualStyleBackColor = True
        '
        'Group_Border
        '
        Me.Group_Border.Controls.Add(Me.Border_No)
        Me.Group_Border.Controls.Add(Me.Border_Yes)
        Me.Group_Border.Controls.Add(Me.Group_Border_Color)
        resources.ApplyResources(Me.Group_Border, "Group_Border")
        Me.Group_Border.Name = "Group_Border"
        Me.Group_Border.TabStop = False
        '
        'Border_No
        '
        resources.ApplyResources(Me.Border_No, "Border_No")
        Me.Border_No.Checked = True
        Me.Border_No.Name = "Border_No"
        Me.Border_No.TabStop = True
        Me.Border_No.UseVisualStyleBackColor = True
        '
        'Border_Yes
        '
        resources.ApplyResources(Me.Border_Yes, "Border_Yes")
        Me.Border_Yes.Name = "Border_Yes"
        Me.Border_Yes.UseVisualStyleBackColor = True
        '
        'Group_Border_Color
        '
        Me.Group_Border_Color.Controls.Add(Me.Label7)
        Me.Group_Border_Color.Controls.Add(Me.Border_Width)
        Me.Group_Border_Color.Controls.Add(Me.Label6)
        Me.Group_Border_Color.Controls.Add(Me.Border_Style)
        Me.Group_Border_Color.Controls.Add(Me.Label5)
        Me.Group_Border_Color.Controls.Add(Me.Label4)
        Me.Group_Border_Color.Controls.Add(Me.Label3)
        Me.Group_Border_Color.Controls.Add(Me.Label2)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_Sample)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_B)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_G)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_R)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_Green)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_RGB)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_Red)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_Blue)
        Me.Group_Border_Color.Controls.Add(Me.Border_Color_Auto)
        resources.ApplyResources(Me.Group_Border_Color, "Group_Border_Color")
        Me.Group_Border_Color.Name = "Group_Border_Color"
        Me.Group_Border_Color.TabStop = False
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
        'frmInsertImages
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.VideoHelpIcon)
        Me.Controls.Add(Me.WrittenHelpLogo)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.Name = "frmInsertImages"
        Me.TopMost = True
        CType(Me.VideoHelpIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrittenHelpLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Group_Insertion_Type.ResumeLayout(False)
        Me.Group_Insertion_Type.PerformLayout()
        Me.Group_Scale.ResumeLayout(False)
        Me.Group_Scale.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Group_Caption.ResumeLayout(False)
        Me.Group_Caption.PerformLayout()
        Me.Group_Border.ResumeLayout(False)
        Me.Group_Border.PerformLayout()
        Me.Group_Border_Color.ResumeLayout(False)
        Me.Group_Border_Color.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents VideoHelpIcon As PictureBox
    Friend WithEvents WrittenHelpLogo As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Group_Caption As GroupBox
    Friend WithEvents Caption_Position As ComboBox
    Friend WithEvents Caption_Label As ComboBox
    Friend WithEvents Caption_Exclude As CheckBox
    Friend WithEvents Caption_Title As CheckBox
    Friend WithEvents Caption_Insert As CheckBox
    Friend WithEvents Group_Border As GroupBox
    Friend WithEvents Border_No As RadioButton
    Friend WithEvents Border_Yes As RadioButton
    Friend WithEvents Group_Border_Color As GroupBox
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
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Selected_Document As RadioButton
    Friend WithEvents Selected_Picture As RadioButton
    Friend WithEvents Group_Insertion_Type As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Insert_Both As RadioButton
    Friend WithEvents Insert_Linked As RadioButton
    Friend WithEvents Insert_Embedded As RadioButton
    Friend WithEvents Group_Scale As GroupBox
    Friend WithEvents Scale_Height As RadioButton
    Friend WithEvents Scale_Width As RadioButton
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Scale_Inches As RadioButton
    Friend WithEvents Scale_Pixels As RadioButton
    Friend WithEvents Scale_Amount As TextBox
    Friend WithEvents Scale_None As RadioButton
    Friend WithEvents MsgText As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents Button_InsertObject As Button
    Friend WithEvents ToolTip1 As ToolTip
End Class
