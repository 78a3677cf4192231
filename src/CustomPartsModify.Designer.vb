<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomPartsModify
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomPartsModify))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_CollectionName = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox_Margin = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Orientation = New System.Windows.Forms.ComboBox()
        Me.Button_Participant = New System.Windows.Forms.RadioButton()
        Me.Button_Facilitator = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button_Audit = New System.Windows.Forms.RadioButton()
        Me.Button_Agenda = New System.Windows.Forms.RadioButton()
        Me.CheckBox_Preparation = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Perspective = New System.Windows.Forms.CheckBox()
        Me.CheckBox_GraphicCues = New System.Windows.Forms.CheckBox()
        Me.CheckBox_GettingStarted = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Acknowledgment = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_Part_Preparation = New System.Windows.Forms.RadioButton()
        Me.Button_Part_Perspective = New System.Windows.Forms.RadioButton()
        Me.Button_Part_GraphicCues = New System.Windows.Forms.RadioButton()
        Me.Button_Part_GettingStarted = New System.Windows.Forms.RadioButton()
        Me.Button_Part_Acknowledgment = New System.Windows.Forms.RadioButton()
        Me.Button_Part_CoverPage = New System.Windows.Forms.RadioButton()
        Me.Button_Open = New System.Windows.Forms.Button()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PartsToModify = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBox_CollectionName
        '
        resources.ApplyResources(Me.TextBox_CollectionName, "TextBox_CollectionName")
        Me.TextBox_CollectionName.Name = "TextBox_CollectionName"
        Me.TextBox_CollectionName.ReadOnly = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Margin)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Orientation)
        Me.GroupBox2.Controls.Add(Me.Button_Participant)
        Me.GroupBox2.Controls.Add(Me.Button_Facilitator)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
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
        'ComboBox_Margin
        '
        Me.ComboBox_Margin.FormattingEnabled = True
        Me.ComboBox_Margin.Items.AddRange(New Object() {resources.GetString("ComboBox_Margin.Items"), resources.GetString("ComboBox_Margin.Items1")})
        resources.ApplyResources(Me.ComboBox_Margin, "ComboBox_Margin")
        Me.ComboBox_Margin.Name = "ComboBox_Margin"
        Me.ComboBox_Margin.Tag = ""
        '
        'ComboBox_Orientation
        '
        Me.ComboBox_Orientation.FormattingEnabled = True
        Me.ComboBox_Orientation.Items.AddRange(New Object() {resources.GetString("ComboBox_Orientation.Items"), resources.GetString("ComboBox_Orientation.Items1"), resources.GetString("ComboBox_Orientation.Items2")})
        resources.ApplyResources(Me.ComboBox_Orientation, "ComboBox_Orientation")
        Me.ComboBox_Orientation.Name = "ComboBox_Orientation"
        '
        'Button_Participant
        '
        resources.ApplyResources(Me.Button_Participant, "Button_Participant")
        Me.Button_Participant.Name = "Button_Participant"
        Me.Button_Participant.TabStop = True
        Me.Button_Participant.UseVisualStyleBackColor = True
        '
        'Button_Facilitator
        '
        resources.ApplyResources(Me.Button_Facilitator, "Button_Facilitator")
        Me.Button_Facilitator.Checked = True
        Me.Button_Facilitator.Name = "Button_Facilitator"
        Me.Button_Facilitator.TabStop = True
        Me.Button_Facilitator.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button_Audit)
        Me.GroupBox3.Controls.Add(Me.Button_Agenda)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Preparation)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Perspective)
        Me.GroupBox3.Controls.Add(Me.CheckBox_GraphicCues)
        Me.GroupBox3.Controls.Add(Me.CheckBox_GettingStarted)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Acknowledgment)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Button_Part_Preparation)
        Me.GroupBox3.Controls.Add(Me.Button_Part_Perspective)
        Me.GroupBox3.Controls.Add(Me.Button_Part_GraphicCues)
        Me.GroupBox3.Controls.Add(Me.Button_Part_GettingStarted)
        Me.GroupBox3.Controls.Add(Me.Button_Part_Acknowledgment)
        Me.GroupBox3.Controls.Add(Me.Button_Part_CoverPage)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Button_Audit
        '
        resources.ApplyResources(Me.Button_Audit, "Button_Audit")
        Me.Button_Audit.Name = "Button_Audit"
        Me.Button_Audit.UseVisualStyleBackColor = True
        '
        'Button_Agenda
        '
        resources.ApplyResources(Me.Button_Agenda, "Button_Agenda")
        Me.Button_Agenda.Name = "Button_Agenda"
        Me.Button_Agenda.UseVisualStyleBackColor = True
        '
        'CheckBox_Preparation
        '
        resources.ApplyResources(Me.CheckBox_Preparation, "CheckBox_Preparation")
        Me.CheckBox_Preparation.Name = "CheckBox_Preparation"
        Me.CheckBox_Preparation.UseVisualStyleBackColor = True
        '
        'CheckBox_Perspective
        '
        resources.ApplyResources(Me.CheckBox_Perspective, "CheckBox_Perspective")
        Me.CheckBox_Perspective.Name = "CheckBox_Perspective"
        Me.CheckBox_Perspective.UseVisualStyleBackColor = True
        '
        'CheckBox_GraphicCues
        '
        resources.ApplyResources(Me.CheckBox_GraphicCues, "CheckBox_GraphicCues")
        Me.CheckBox_GraphicCues.Name = "CheckBox_GraphicCues"
        Me.CheckBox_GraphicCues.UseVisualStyleBackColor = True
        '
        'CheckBox_GettingStarted
        '
        resources.ApplyResources(Me.CheckBox_GettingStarted, "CheckBox_GettingStarted")
        Me.CheckBox_GettingStarted.Name = "CheckBox_GettingStarted"
        Me.CheckBox_GettingStarted.UseVisualStyleBackColor = True
        '
        'CheckBox_Acknowledgment
        '
        resources.ApplyResources(Me.CheckBox_Acknowledgment, "CheckBox_Acknowledgment")
        Me.CheckBox_Acknowledgment.Name = "CheckBox_Acknowledgment"
        Me.CheckBox_Acknowledgment.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Button_Part_Preparation
        '
        resources.ApplyResources(Me.Button_Part_Preparation, "Button_Part_Preparation")
        Me.Button_Part_Preparation.Name = "Button_Part_Preparation"
        Me.Button_Part_Preparation.UseVisualStyleBackColor = True
        '
        'Button_Part_Perspective
        '
        resources.ApplyResources(Me.Button_Part_Perspective, "Button_Part_Perspective")
        Me.Button_Part_Perspective.Name = "Button_Part_Perspective"
        Me.Button_Part_Perspective.UseVisualStyleBackColor = True
        '
        'Button_Part_GraphicCues
        '
        resources.ApplyResources(Me.Button_Part_GraphicCues, "Button_Part_GraphicCues")
        Me.Button_Part_GraphicCues.Name = "Button_Part_GraphicCues"
        Me.Button_Part_GraphicCues.UseVisualStyleBackColor = True
        '
        'Button_Part_GettingStarted
        '
        resources.ApplyResources(Me.Button_Part_GettingStarted, "Button_Part_GettingStarted")
        Me.Button_Part_GettingStarted.Name = "Button_Part_GettingStarted"
        Me.Button_Part_GettingStarted.UseVisualStyleBackColor = True
        '
        'Button_Part_Acknowledgment
        '
        resources.ApplyResources(Me.Button_Part_Acknowledgment, "Button_Part_Acknowledgment")
        Me.Button_Part_Acknowledgment.Name = "Button_Part_Acknowledgment"
        Me.Button_Part_Acknowledgment.UseVisualStyleBackColor = True
        '
        'Button_Part_CoverPage
        '
        resources.ApplyResources(Me.Button_Part_CoverPage, "Button_Part_CoverPage")
        Me.Button_Part_CoverPage.Checked = True
        Me.Button_Part_CoverPage.Name = "Button_Part_CoverPage"
        Me.Button_Part_CoverPage.TabStop = True
        Me.Button_Part_CoverPage.UseVisualStyleBackColor = True
        '
        'Button_Open
        '
        resources.ApplyResources(Me.Button_Open, "Button_Open")
        Me.Button_Open.Name = "Button_Open"
        Me.Button_Open.UseVisualStyleBackColor = True
        '
        'Button_Close
        '
        Me.Button_Close.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        resources.ApplyResources(Me.Button_Close, "Button_Close")
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.LGP_Help_Video
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.LGP_Help_Video
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PartsToModify
        '
        Me.PartsToModify.FormattingEnabled = True
        Me.PartsToModify.Items.AddRange(New Object() {resources.GetString("PartsToModify.Items"), resources.GetString("PartsToModify.Items1"), resources.GetString("PartsToModify.Items2"), resources.GetString("PartsToModify.Items3"), resources.GetString("PartsToModify.Items4"), resources.GetString("PartsToModify.Items5"), resources.GetString("PartsToModify.Items6"), resources.GetString("PartsToModify.Items7"), resources.GetString("PartsToModify.Items8"), resources.GetString("PartsToModify.Items9")})
        resources.ApplyResources(Me.PartsToModify, "PartsToModify")
        Me.PartsToModify.Name = "PartsToModify"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PartsToModify)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CustomPartsModify
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.Button_Open)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox_CollectionName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CustomPartsModify"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents TextBox_CollectionName As Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Margin As Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Orientation As Windows.Forms.ComboBox
    Friend WithEvents Button_Participant As Windows.Forms.RadioButton
    Friend WithEvents Button_Facilitator As Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Preparation As Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Perspective As Windows.Forms.CheckBox
    Friend WithEvents CheckBox_GraphicCues As Windows.Forms.CheckBox
    Friend WithEvents CheckBox_GettingStarted As Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Acknowledgment As Windows.Forms.CheckBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Button_Part_Preparation As Windows.Forms.RadioButton
    Friend WithEvents Button_Part_Perspective As Windows.Forms.RadioButton
    Friend WithEvents Button_Part_GraphicCues As Windows.Forms.RadioButton
    Friend WithEvents Button_Part_GettingStarted As Windows.Forms.RadioButton
    Friend WithEvents Button_Part_Acknowledgment As Windows.Forms.RadioButton
    Friend WithEvents Button_Part_CoverPage As Windows.Forms.RadioButton
    Friend WithEvents Button_Open As Windows.Forms.Button
    Friend WithEvents Button_Close As Windows.Forms.Button
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents PictureBox4 As Windows.Forms.PictureBox
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents PictureBox3 As Windows.Forms.PictureBox
    Friend WithEvents Button_Audit As Windows.Forms.RadioButton
    Friend WithEvents Button_Agenda As Windows.Forms.RadioButton
    Friend WithEvents PartsToModify As Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
End Class
