<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectoryLocations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDirectoryLocations))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NewLocalMove = New System.Windows.Forms.Button()
        Me.NewLocalSet = New System.Windows.Forms.Button()
        Me.NewLocalBrowse = New System.Windows.Forms.Button()
        Me.NewLocal = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CurrentLocal = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NewMasterMove = New System.Windows.Forms.Button()
        Me.NewMasterSet = New System.Windows.Forms.Button()
        Me.NewMasterBrowse = New System.Windows.Forms.Button()
        Me.NewMaster = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CurrentMaster = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.NewGCLMove = New System.Windows.Forms.Button()
        Me.NewGCLSet = New System.Windows.Forms.Button()
        Me.NewGCLBrowse = New System.Windows.Forms.Button()
        Me.NewGCL = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CurrentGCL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.NewLocalMove)
        Me.TabPage1.Controls.Add(Me.NewLocalSet)
        Me.TabPage1.Controls.Add(Me.NewLocalBrowse)
        Me.TabPage1.Controls.Add(Me.NewLocal)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.CurrentLocal)
        Me.TabPage1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'NewLocalMove
        '
        resources.ApplyResources(Me.NewLocalMove, "NewLocalMove")
        Me.NewLocalMove.Name = "NewLocalMove"
        Me.NewLocalMove.UseVisualStyleBackColor = True
        '
        'NewLocalSet
        '
        resources.ApplyResources(Me.NewLocalSet, "NewLocalSet")
        Me.NewLocalSet.Name = "NewLocalSet"
        Me.NewLocalSet.UseVisualStyleBackColor = True
        '
        'NewLocalBrowse
        '
        resources.ApplyResources(Me.NewLocalBrowse, "NewLocalBrowse")
        Me.NewLocalBrowse.Name = "NewLocalBrowse"
        Me.NewLocalBrowse.UseVisualStyleBackColor = True
        '
        'NewLocal
        '
        resources.ApplyResources(Me.NewLocal, "NewLocal")
        Me.NewLocal.Name = "NewLocal"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'CurrentLocal
        '
        resources.ApplyResources(Me.CurrentLocal, "CurrentLocal")
        Me.CurrentLocal.Name = "CurrentLocal"
        Me.CurrentLocal.ReadOnly = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.NewMasterMove)
        Me.TabPage2.Controls.Add(Me.NewMasterSet)
        Me.TabPage2.Controls.Add(Me.NewMasterBrowse)
        Me.TabPage2.Controls.Add(Me.NewMaster)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.CurrentMaster)
        Me.TabPage2.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'NewMasterMove
        '
        resources.ApplyResources(Me.NewMasterMove, "NewMasterMove")
        Me.NewMasterMove.Name = "NewMasterMove"
        Me.NewMasterMove.UseVisualStyleBackColor = True
        '
        'NewMasterSet
        '
        resources.ApplyResources(Me.NewMasterSet, "NewMasterSet")
        Me.NewMasterSet.Name = "NewMasterSet"
        Me.NewMasterSet.UseVisualStyleBackColor = True
        '
        'NewMasterBrowse
        '
        resources.ApplyResources(Me.NewMasterBrowse, "NewMasterBrowse")
        Me.NewMasterBrowse.Name = "NewMasterBrowse"
        Me.NewMasterBrowse.UseVisualStyleBackColor = True
        '
        'NewMaster
        '
        resources.ApplyResources(Me.NewMaster, "NewMaster")
        Me.NewMaster.Name = "NewMaster"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'CurrentMaster
        '
        resources.ApplyResources(Me.CurrentMaster, "CurrentMaster")
        Me.CurrentMaster.Name = "CurrentMaster"
        Me.CurrentMaster.ReadOnly = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.NewGCLMove)
        Me.TabPage3.Controls.Add(Me.NewGCLSet)
        Me.TabPage3.Controls.Add(Me.NewGCLBrowse)
        Me.TabPage3.Controls.Add(Me.NewGCL)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.CurrentGCL)
        Me.TabPage3.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'NewGCLMove
        '
        resources.ApplyResources(Me.NewGCLMove, "NewGCLMove")
        Me.NewGCLMove.Name = "NewGCLMove"
        Me.NewGCLMove.UseVisualStyleBackColor = True
        '
        'NewGCLSet
        '
        resources.ApplyResources(Me.NewGCLSet, "NewGCLSet")
        Me.NewGCLSet.Name = "NewGCLSet"
        Me.NewGCLSet.UseVisualStyleBackColor = True
        '
        'NewGCLBrowse
        '
        resources.ApplyResources(Me.NewGCLBrowse, "NewGCLBrowse")
        Me.NewGCLBrowse.Name = "NewGCLBrowse"
        Me.NewGCLBrowse.UseVisualStyleBackColor = True
        '
        'NewGCL
        '
        resources.ApplyResources(Me.NewGCL, "NewGCL")
        Me.NewGCL.Name = "NewGCL"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'CurrentGCL
        '
        resources.ApplyResources(Me.CurrentGCL, "CurrentGCL")
        Me.CurrentGCL.Name = "CurrentGCL"
        Me.CurrentGCL.ReadOnly = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'frmDirectoryLocations
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDirectoryLocations"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents NewLocalSet As Button
    Friend WithEvents NewLocalBrowse As Button
    Friend WithEvents NewLocal As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CurrentLocal As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents NewMasterSet As Button
    Friend WithEvents NewMasterBrowse As Button
    Friend WithEvents NewMaster As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CurrentMaster As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents NewGCLSet As Button
    Friend WithEvents NewGCLBrowse As Button
    Friend WithEvents NewGCL As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents CurrentGCL As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents NewLocalMove As Button
    Friend WithEvents NewMasterMove As Button
    Friend WithEvents NewGCLMove As Button
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents MsgText As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
