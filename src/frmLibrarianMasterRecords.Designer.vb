<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLibrarianMasterRecords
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLibrarianMasterRecords))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Find_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Meta3Box = New System.Windows.Forms.ComboBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Meta2Box = New System.Windows.Forms.ComboBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Meta1Box = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.KPI3Box = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.KPI2Box = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.KPI1Box = New System.Windows.Forms.ComboBox()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NameBox = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.DateBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TimeBox = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ClassSizeBox = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.SummaryBox = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GoalBox = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PrePrecBox = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.PreAssignBox = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PostAssignBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.CreditHoursBox = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.SourceBox = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Find_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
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
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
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
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel11, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel12, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel13, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel14, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel15, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel16, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel17, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel18, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel19, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel20, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel21, 3, 12)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Controls.Add(Me.Meta3Box)
        Me.Panel10.Name = "Panel10"
        '
        'Meta3Box
        '
        Me.Meta3Box.FormattingEnabled = True
        resources.ApplyResources(Me.Meta3Box, "Meta3Box")
        Me.Meta3Box.Name = "Meta3Box"
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.Meta2Box)
        Me.Panel9.Name = "Panel9"
        '
        'Meta2Box
        '
        Me.Meta2Box.FormattingEnabled = True
        resources.ApplyResources(Me.Meta2Box, "Meta2Box")
        Me.Meta2Box.Name = "Meta2Box"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.Meta1Box)
        Me.Panel8.Name = "Panel8"
        '
        'Meta1Box
        '
        Me.Meta1Box.FormattingEnabled = True
        resources.ApplyResources(Me.Meta1Box, "Meta1Box")
        Me.Meta1Box.Name = "Meta1Box"
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.KPI3Box)
        Me.Panel7.Name = "Panel7"
        '
        'KPI3Box
        '
        Me.KPI3Box.FormattingEnabled = True
        resources.ApplyResources(Me.KPI3Box, "KPI3Box")
        Me.KPI3Box.Name = "KPI3Box"
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Controls.Add(Me.KPI2Box)
        Me.Panel6.Name = "Panel6"
        '
        'KPI2Box
        '
        Me.KPI2Box.FormattingEnabled = True
        resources.ApplyResources(Me.KPI2Box, "KPI2Box")
        Me.KPI2Box.Name = "KPI2Box"
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.KPI1Box)
        Me.Panel5.Name = "Panel5"
        '
        'KPI1Box
        '
        Me.KPI1Box.FormattingEnabled = True
        resources.ApplyResources(Me.KPI1Box, "KPI1Box")
        Me.KPI1Box.Name = "KPI1Box"
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.AudienceBox)
        Me.Panel4.Name = "Panel4"
        '
        'AudienceBox
        '
        Me.AudienceBox.FormattingEnabled = True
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
        Me.SubjectBox.FormattingEnabled = True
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
        resources.ApplyResources(Me.CurriculumBox, "CurriculumBox")
        Me.CurriculumBox.FormattingEnabled = True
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
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.NameBox)
        Me.Panel1.Name = "Panel1"
        '
        'NameBox
        '
        Me.NameBox.FormattingEnabled = True
        resources.ApplyResources(Me.NameBox, "NameBox")
        Me.NameBox.Name = "NameBox"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label15)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel11, 3)
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Controls.Add(Me.DateBox)
        Me.Panel12.Name = "Panel12"
        '
        'DateBox
        '
        resources.ApplyResources(Me.DateBox, "DateBox")
        Me.DateBox.Name = "DateBox"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label2, 4)
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Name = "Label1"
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
        'Panel13
        '
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Controls.Add(Me.TimeBox)
        Me.Panel13.Name = "Panel13"
        '
        'TimeBox
        '
        resources.ApplyResources(Me.TimeBox, "TimeBox")
        Me.TimeBox.Name = "TimeBox"
        '
        'Panel14
        '
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Controls.Add(Me.ClassSizeBox)
        Me.Panel14.Name = "Panel14"
        '
        'ClassSizeBox
        '
        resources.ApplyResources(Me.ClassSizeBox, "ClassSizeBox")
        Me.ClassSizeBox.Name = "ClassSizeBox"
        '
        'Panel15
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel15, 2)
        Me.Panel15.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel15, 2)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.SummaryBox)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'SummaryBox
        '
        resources.ApplyResources(Me.SummaryBox, "SummaryBox")
        Me.SummaryBox.Name = "SummaryBox"
        '
        'Panel16
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel16, 2)
        Me.Panel16.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Name = "Panel16"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel16, 2)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GoalBox)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'GoalBox
        '
        resources.ApplyResources(Me.GoalBox, "GoalBox")
        Me.GoalBox.Name = "GoalBox"
        '
        'Panel17
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel17, 2)
        Me.Panel17.Controls.Add(Me.GroupBox10)
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Name = "Panel17"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel17, 2)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PrePrecBox)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'PrePrecBox
        '
        resources.ApplyResources(Me.PrePrecBox, "PrePrecBox")
        Me.PrePrecBox.Name = "PrePrecBox"
        '
        'Panel18
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel18, 2)
        Me.Panel18.Controls.Add(Me.GroupBox11)
        resources.ApplyResources(Me.Panel18, "Panel18")
        Me.Panel18.Name = "Panel18"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel18, 2)
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PreAssignBox)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'PreAssignBox
        '
        resources.ApplyResources(Me.PreAssignBox, "PreAssignBox")
        Me.PreAssignBox.Name = "PreAssignBox"
        '
        'Panel19
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel19, 2)
        Me.Panel19.Controls.Add(Me.GroupBox16)
        resources.ApplyResources(Me.Panel19, "Panel19")
        Me.Panel19.Name = "Panel19"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel19, 2)
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PostAssignBox)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'PostAssignBox
        '
        resources.ApplyResources(Me.PostAssignBox, "PostAssignBox")
        Me.PostAssignBox.Name = "PostAssignBox"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.CreditHoursBox)
        resources.ApplyResources(Me.Panel20, "Panel20")
        Me.Panel20.Name = "Panel20"
        '
        'CreditHoursBox
        '
        resources.ApplyResources(Me.CreditHoursBox, "CreditHoursBox")
        Me.CreditHoursBox.Name = "CreditHoursBox"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.SourceBox)
        resources.ApplyResources(Me.Panel21, "Panel21")
        Me.Panel21.Name = "Panel21"
        '
        'SourceBox
        '
        Me.SourceBox.FormattingEnabled = True
        resources.ApplyResources(Me.SourceBox, "SourceBox")
        Me.SourceBox.Name = "SourceBox"
        '
        'frmLibrarianMasterRecords
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLibrarianMasterRecords"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ClassSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TimeBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents DateBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Meta3Box As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Meta2Box As System.Windows.Forms.ComboBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Meta1Box As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents AudienceBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SubjectBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CurriculumBox As System.Windows.Forms.ComboBox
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NameBox As System.Windows.Forms.ComboBox
    Friend WithEvents KPI1Box As System.Windows.Forms.ComboBox
    Friend WithEvents KPI2Box As System.Windows.Forms.ComboBox
    Friend WithEvents KPI3Box As System.Windows.Forms.ComboBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents SummaryBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GoalBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents PrePrecBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents PreAssignBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents PostAssignBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents CreditHoursBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceBox As System.Windows.Forms.ComboBox
    Friend WithEvents Find_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
