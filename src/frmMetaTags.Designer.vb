<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMetaTags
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMetaTags))
        Me.MsgText = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_Reload = New System.Windows.Forms.Button()
        Me.Button_Edit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Combo_Curriculum = New System.Windows.Forms.ComboBox()
        Me.Combo_OptionTag2 = New System.Windows.Forms.ComboBox()
        Me.Combo_Subject = New System.Windows.Forms.ComboBox()
        Me.Combo_Competency = New System.Windows.Forms.ComboBox()
        Me.Combo_OptionTag1 = New System.Windows.Forms.ComboBox()
        Me.Combo_TargetAudience = New System.Windows.Forms.ComboBox()
        Me.Combo_Source = New System.Windows.Forms.ComboBox()
        Me.Combo_Owner = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_Tag = New System.Windows.Forms.TextBox()
        Me.RemoveTag = New System.Windows.Forms.PictureBox()
        Me.AddTag = New System.Windows.Forms.PictureBox()
        Me.Button_Done = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.RemoveTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddTag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button_Reload)
        Me.Panel1.Controls.Add(Me.Button_Edit)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Button_Reload
        '
        resources.ApplyResources(Me.Button_Reload, "Button_Reload")
        Me.Button_Reload.Name = "Button_Reload"
        Me.Button_Reload.UseVisualStyleBackColor = True
        '
        'Button_Edit
        '
        resources.ApplyResources(Me.Button_Edit, "Button_Edit")
        Me.Button_Edit.Name = "Button_Edit"
        Me.Button_Edit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Combo_Curriculum)
        Me.GroupBox2.Controls.Add(Me.Combo_OptionTag2)
        Me.GroupBox2.Controls.Add(Me.Combo_Subject)
        Me.GroupBox2.Controls.Add(Me.Combo_Competency)
        Me.GroupBox2.Controls.Add(Me.Combo_OptionTag1)
        Me.GroupBox2.Controls.Add(Me.Combo_TargetAudience)
        Me.GroupBox2.Controls.Add(Me.Combo_Source)
        Me.GroupBox2.Controls.Add(Me.Combo_Owner)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Combo_Curriculum
        '
        Me.Combo_Curriculum.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_Curriculum, "Combo_Curriculum")
        Me.Combo_Curriculum.Name = "Combo_Curriculum"
        '
        'Combo_OptionTag2
        '
        Me.Combo_OptionTag2.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_OptionTag2, "Combo_OptionTag2")
        Me.Combo_OptionTag2.Name = "Combo_OptionTag2"
        '
        'Combo_Subject
        '
        Me.Combo_Subject.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_Subject, "Combo_Subject")
        Me.Combo_Subject.Name = "Combo_Subject"
        '
        'Combo_Competency
        '
        Me.Combo_Competency.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_Competency, "Combo_Competency")
        Me.Combo_Competency.Name = "Combo_Competency"
        '
        'Combo_OptionTag1
        '
        Me.Combo_OptionTag1.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_OptionTag1, "Combo_OptionTag1")
        Me.Combo_OptionTag1.Name = "Combo_OptionTag1"
        '
        'Combo_TargetAudience
        '
        Me.Combo_TargetAudience.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_TargetAudience, "Combo_TargetAudience")
        Me.Combo_TargetAudience.Name = "Combo_TargetAudience"
        '
        'Combo_Source
        '
        Me.Combo_Source.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_Source, "Combo_Source")
        Me.Combo_Source.Name = "Combo_Source"
        '
        'Combo_Owner
        '
        Me.Combo_Owner.FormattingEnabled = True
        resources.ApplyResources(Me.Combo_Owner, "Combo_Owner")
        Me.Combo_Owner.Name = "Combo_Owner"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.Name = "ListBox1"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RichTextBox1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_Tag)
        Me.GroupBox3.Controls.Add(Me.RemoveTag)
        Me.GroupBox3.Controls.Add(Me.AddTag)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TextBox_Tag
        '
        resources.ApplyResources(Me.TextBox_Tag, "TextBox_Tag")
        Me.TextBox_Tag.Name = "TextBox_Tag"
        '
        'RemoveTag
        '
        Me.RemoveTag.Image = My.Resources.Resources.remove_button
        resources.ApplyResources(Me.RemoveTag, "RemoveTag")
        Me.RemoveTag.Name = "RemoveTag"
        Me.RemoveTag.TabStop = False
        '
        'AddTag
        '
        Me.AddTag.Image = My.Resources.Resources.add_button
        resources.ApplyResources(Me.AddTag, "AddTag")
        Me.AddTag.Name = "AddTag"
        Me.AddTag.TabStop = False
        '
        'Button_Done
        '
        resources.ApplyResources(Me.Button_Done, "Button_Done")
        Me.Button_Done.Name = "Button_Done"
        Me.Button_Done.UseVisualStyleBackColor = True
        '
        'frmMetaTags
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button_Done)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "frmMetaTags"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.RemoveTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddTag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MsgText As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Combo_OptionTag2 As ComboBox
    Friend WithEvents Combo_OptionTag1 As ComboBox
    Friend WithEvents Combo_Owner As ComboBox
    Friend WithEvents Combo_Source As ComboBox
    Friend WithEvents Combo_TargetAudience As ComboBox
    Friend WithEvents Combo_Competency As ComboBox
    Friend WithEvents Combo_Curriculum As ComboBox
    Friend WithEvents Combo_Subject As ComboBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TextBox_Tag As TextBox
    Friend WithEvents AddTag As PictureBox
    Friend WithEvents RemoveTag As PictureBox
    Friend WithEvents Button_Edit As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button_Reload As Button
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button_Done As Button
    Friend WithEvents ToolTip1 As ToolTip
End Class
