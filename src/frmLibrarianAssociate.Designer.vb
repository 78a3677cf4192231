<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLibrarianAssociate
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
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Find_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLibrarianAssociate))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Find_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.SourcePathBox = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ClassSizeBox = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TimeBox = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DateBox = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Meta3Box = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Meta2Box = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Meta1Box = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.AudienceBox = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SubjectBox = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CurriculumBox = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NameBox = New System.Windows.Forms.ComboBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBoxOther = New System.Windows.Forms.TextBox()
        Me.ButtonOther = New System.Windows.Forms.RadioButton()
        Me.ButtonHandout = New System.Windows.Forms.RadioButton()
        Me.ButtonCaseStudy = New System.Windows.Forms.RadioButton()
        Me.ButtonAssessment = New System.Windows.Forms.RadioButton()
        Me.ButtonPPT = New System.Windows.Forms.RadioButton()
        Me.ButtonPG = New System.Windows.Forms.RadioButton()
        Me.ButtonLG = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TableLayoutPanel2.SuspendLayout
        Me.Panel11.SuspendLayout
        Me.Panel10.SuspendLayout
        Me.Panel9.SuspendLayout
        Me.Panel8.SuspendLayout
        Me.Panel7.SuspendLayout
        Me.Panel6.SuspendLayout
        Me.Panel5.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.Panel12.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.SuspendLayout
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Find_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Find_Button
        '
        resources.ApplyResources(Me.Find_Button, "Find_Button")
        Me.Find_Button.Name = "Find_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = false
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel11, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel10, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel9, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel8, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel7, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel12, 1, 11)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Controls.Add(Me.SourcePathBox)
        Me.Panel11.Name = "Panel11"
        '
        'SourcePathBox
        '
        resources.ApplyResources(Me.SourcePathBox, "SourcePathBox")
        Me.SourcePathBox.Name = "SourcePathBox"
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Controls.Add(Me.ClassSizeBox)
        Me.Panel10.Name = "Panel10"
        '
        'ClassSizeBox
        '
        resources.ApplyResources(Me.ClassSizeBox, "ClassSizeBox")
        Me.ClassSizeBox.Name = "ClassSizeBox"
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.TimeBox)
        Me.Panel9.Name = "Panel9"
        '
        'TimeBox
        '
        resources.ApplyResources(Me.TimeBox, "TimeBox")
        Me.TimeBox.Name = "TimeBox"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.DateBox)
        Me.Panel8.Name = "Panel8"
        '
        'DateBox
        '
        resources.ApplyResources(Me.DateBox, "DateBox")
        Me.DateBox.Name = "DateBox"
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.Meta3Box)
        Me.Panel7.Name = "Panel7"
        '
        'Meta3Box
        '
        Me.Meta3Box.FormattingEnabled = true
        resources.ApplyResources(Me.Meta3Box, "Meta3Box")
        Me.Meta3Box.Name = "Meta3Box"
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Controls.Add(Me.Meta2Box)
        Me.Panel6.Name = "Panel6"
        '
        'Meta2Box
        '
        Me.Meta2Box.FormattingEnabled = true
        resources.ApplyResources(Me.Meta2Box, "Meta2Box")
        Me.Meta2Box.Name = "Meta2Box"
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.Meta1Box)
        Me.Panel5.Name = "Panel5"
        '
        'Meta1Box
        '
        Me.Meta1Box.FormattingEnabled = true
        resources.ApplyResources(Me.Meta1Box, "Meta1Box")
        Me.Meta1Box.Name = "Meta1Box"
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.AudienceBox)
        Me.Panel4.Name = "Panel4"
        '
        'AudienceBox
        '
        Me.AudienceBox.FormattingEnabled = true
        resources.ApplyResources(Me.AudienceBox, "AudienceBox")
        Me.AudienceBox.Name = "AudienceBox"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.SubjectBox)
        Me.Panel3.Name = "Panel3"
        '
        'SubjectBox
        '
        Me.SubjectBox.FormattingEnabled = true
        resources.ApplyResources(Me.SubjectBox, "SubjectBox")
        Me.SubjectBox.Name = "SubjectBox"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.CurriculumBox)
        Me.Panel2.Name = "Panel2"
        '
        'CurriculumBox
        '
        Me.CurriculumBox.FormattingEnabled = true
        resources.ApplyResources(Me.CurriculumBox, "CurriculumBox")
        Me.CurriculumBox.Name = "CurriculumBox"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Name = "Label2"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.NameBox)
        Me.Panel1.Name = "Panel1"
        '
        'NameBox
        '
        Me.NameBox.FormattingEnabled = true
        resources.ApplyResources(Me.NameBox, "NameBox")
        Me.NameBox.Name = "NameBox"
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Controls.Add(Me.GroupBox6)
        Me.Panel12.Name = "Panel12"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBoxOther)
        Me.GroupBox6.Controls.Add(Me.ButtonOther)
        Me.GroupBox6.Controls.Add(Me.ButtonHandout)
        Me.GroupBox6.Controls.Add(Me.ButtonCaseStudy)
        Me.GroupBox6.Controls.Add(Me.ButtonAssessment)
        Me.GroupBox6.Controls.Add(Me.ButtonPPT)
        Me.GroupBox6.Controls.Add(Me.ButtonPG)
        Me.GroupBox6.Controls.Add(Me.ButtonLG)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = false
        '
        'TextBoxOther
        '
        resources.ApplyResources(Me.TextBoxOther, "TextBoxOther")
        Me.TextBoxOther.Name = "TextBoxOther"
        '
        'ButtonOther
        '
        resources.ApplyResources(Me.ButtonOther, "ButtonOther")
        Me.ButtonOther.Name = "ButtonOther"
        Me.ButtonOther.TabStop = true
        Me.ButtonOther.UseVisualStyleBackColor = true
        '
        'ButtonHandout
        '
        resources.ApplyResources(Me.ButtonHandout, "ButtonHandout")
        Me.ButtonHandout.Name = "ButtonHandout"
        Me.ButtonHandout.TabStop = true
        Me.ButtonHandout.UseVisualStyleBackColor = true
        '
        'ButtonCaseStudy
        '
        resources.ApplyResources(Me.ButtonCaseStudy, "ButtonCaseStudy")
        Me.ButtonCaseStudy.Name = "ButtonCaseStudy"
        Me.ButtonCaseStudy.TabStop = true
        Me.ButtonCaseStudy.UseVisualStyleBackColor = true
        '
        'ButtonAssessment
        '
        resources.ApplyResources(Me.ButtonAssessment, "ButtonAssessment")
        Me.ButtonAssessment.Name = "ButtonAssessment"
        Me.ButtonAssessment.TabStop = true
        Me.ButtonAssessment.UseVisualStyleBackColor = true
        '
        'ButtonPPT
        '
        resources.ApplyResources(Me.ButtonPPT, "ButtonPPT")
        Me.ButtonPPT.Name = "ButtonPPT"
        Me.ButtonPPT.TabStop = true
        Me.ButtonPPT.UseVisualStyleBackColor = true
        '
        'ButtonPG
        '
        resources.ApplyResources(Me.ButtonPG, "ButtonPG")
        Me.ButtonPG.Name = "ButtonPG"
        Me.ButtonPG.TabStop = true
        Me.ButtonPG.UseVisualStyleBackColor = true
        '
        'ButtonLG
        '
        resources.ApplyResources(Me.ButtonLG, "ButtonLG")
        Me.ButtonLG.Name = "ButtonLG"
        Me.ButtonLG.TabStop = true
        Me.ButtonLG.UseVisualStyleBackColor = true
        '
        'frmLibrarianAssociate
        '
        Me.AcceptButton = Me.Find_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MinimizeBox = false
        Me.Name = "frmLibrarianAssociate"
        Me.TableLayoutPanel1.ResumeLayout(false)
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.TableLayoutPanel2.PerformLayout
        Me.Panel11.ResumeLayout(false)
        Me.Panel11.PerformLayout
        Me.Panel10.ResumeLayout(false)
        Me.Panel10.PerformLayout
        Me.Panel9.ResumeLayout(false)
        Me.Panel9.PerformLayout
        Me.Panel8.ResumeLayout(false)
        Me.Panel8.PerformLayout
        Me.Panel7.ResumeLayout(false)
        Me.Panel6.ResumeLayout(false)
        Me.Panel5.ResumeLayout(false)
        Me.Panel4.ResumeLayout(false)
        Me.Panel3.ResumeLayout(false)
        Me.Panel2.ResumeLayout(false)
        Me.Panel1.ResumeLayout(false)
        Me.Panel12.ResumeLayout(false)
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NameBox As System.Windows.Forms.ComboBox
    Friend WithEvents CurriculumBox As System.Windows.Forms.ComboBox
    Friend WithEvents SubjectBox As System.Windows.Forms.ComboBox
    Friend WithEvents AudienceBox As System.Windows.Forms.ComboBox
    Friend WithEvents Meta1Box As System.Windows.Forms.ComboBox
    Friend WithEvents Meta2Box As System.Windows.Forms.ComboBox
    Friend WithEvents Meta3Box As System.Windows.Forms.ComboBox
    Friend WithEvents DateBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents SourcePathBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As Windows.Forms.GroupBox
    Friend WithEvents TextBoxOther As Windows.Forms.TextBox
    Friend WithEvents ButtonOther As Windows.Forms.RadioButton
    Friend WithEvents ButtonHandout As Windows.Forms.RadioButton
    Friend WithEvents ButtonCaseStudy As Windows.Forms.RadioButton
    Friend WithEvents ButtonAssessment As Windows.Forms.RadioButton
    Friend WithEvents ButtonPPT As Windows.Forms.RadioButton
    Friend WithEvents ButtonPG As Windows.Forms.RadioButton
    Friend WithEvents ButtonLG As Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
End Class
