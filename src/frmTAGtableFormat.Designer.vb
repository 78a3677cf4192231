<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTAGtableFormat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTAGtableFormat))
        Me.MsgText = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox_Column1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cell1_Width = New System.Windows.Forms.NumericUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox_Column2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cell2Landscape_Width = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Cell2Portrait_Width = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox_Column3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Cell3Landscape_Width = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Cell3Portrait_Width = New System.Windows.Forms.NumericUpDown()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button_LargeMargin = New System.Windows.Forms.RadioButton()
        Me.Button_Traditional = New System.Windows.Forms.RadioButton()
        Me.Record_Settings = New System.Windows.Forms.Button()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.Restore_Default_Settings = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox_Column1.SuspendLayout()
        CType(Me.Cell1_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox_Column2.SuspendLayout()
        CType(Me.Cell2Landscape_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cell2Portrait_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox_Column3.SuspendLayout()
        CType(Me.Cell3Landscape_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cell3Portrait_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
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
        Me.PictureBox1.Image = My.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox_Column1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox_Column1
        '
        Me.GroupBox_Column1.Controls.Add(Me.Label8)
        Me.GroupBox_Column1.Controls.Add(Me.Label4)
        Me.GroupBox_Column1.Controls.Add(Me.Cell1_Width)
        resources.ApplyResources(Me.GroupBox_Column1, "GroupBox_Column1")
        Me.GroupBox_Column1.Name = "GroupBox_Column1"
        Me.GroupBox_Column1.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Cell1_Width
        '
        Me.Cell1_Width.DecimalPlaces = 1
        Me.Cell1_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.Cell1_Width, "Cell1_Width")
        Me.Cell1_Width.Maximum = New Decimal(New Integer() {20, 0, 0, 65536})
        Me.Cell1_Width.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.Cell1_Width.Name = "Cell1_Width"
        Me.Cell1_Width.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox_Column2)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox_Column2
        '
        Me.GroupBox_Column2.Controls.Add(Me.Label2)
        Me.GroupBox_Column2.Controls.Add(Me.Label1)
        Me.GroupBox_Column2.Controls.Add(Me.Cell2Landscape_Width)
        Me.GroupBox_Column2.Controls.Add(Me.Label5)
        Me.GroupBox_Column2.Controls.Add(Me.Cell2Portrait_Width)
        resources.ApplyResources(Me.GroupBox_Column2, "GroupBox_Column2")
        Me.GroupBox_Column2.Name = "GroupBox_Column2"
        Me.GroupBox_Column2.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Cell2Landscape_Width
        '
        Me.Cell2Landscape_Width.DecimalPlaces = 1
        Me.Cell2Landscape_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.Cell2Landscape_Width, "Cell2Landscape_Width")
        Me.Cell2Landscape_Width.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.Cell2Landscape_Width.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cell2Landscape_Width.Name = "Cell2Landscape_Width"
        Me.Cell2Landscape_Width.Value = New Decimal(New Integer() {59, 0, 0, 65536})
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Cell2Portrait_Width
        '
        Me.Cell2Portrait_Width.DecimalPlaces = 1
        Me.Cell2Portrait_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.Cell2Portrait_Width, "Cell2Portrait_Width")
        Me.Cell2Portrait_Width.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Cell2Portrait_Width.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cell2Portrait_Width.Name = "Cell2Portrait_Width"
        Me.Cell2Portrait_Width.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox_Column3)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'GroupBox_Column3
        '
        Me.GroupBox_Column3.Controls.Add(Me.Label7)
        Me.GroupBox_Column3.Controls.Add(Me.Cell3Landscape_Width)
        Me.GroupBox_Column3.Controls.Add(Me.Label3)
        Me.GroupBox_Column3.Controls.Add(Me.Label6)
        Me.GroupBox_Column3.Controls.Add(Me.Cell3Portrait_Width)
        resources.ApplyResources(Me.GroupBox_Column3, "GroupBox_Column3")
        Me.GroupBox_Column3.Name = "GroupBox_Column3"
        Me.GroupBox_Column3.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Cell3Landscape_Width
        '
        Me.Cell3Landscape_Width.DecimalPlaces = 1
        Me.Cell3Landscape_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.Cell3Landscape_Width, "Cell3Landscape_Width")
        Me.Cell3Landscape_Width.Maximum = New Decimal(New Integer() {27, 0, 0, 65536})
        Me.Cell3Landscape_Width.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cell3Landscape_Width.Name = "Cell3Landscape_Width"
        Me.Cell3Landscape_Width.Value = New Decimal(New Integer() {27, 0, 0, 65536})
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Cell3Portrait_Width
        '
        Me.Cell3Portrait_Width.DecimalPlaces = 1
        Me.Cell3Portrait_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.Cell3Portrait_Width, "Cell3Portrait_Width")
        Me.Cell3Portrait_Width.Maximum = New Decimal(New Integer() {21, 0, 0, 65536})
        Me.Cell3Portrait_Width.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cell3Portrait_Width.Name = "Cell3Portrait_Width"
        Me.Cell3Portrait_Width.Value = New Decimal(New Integer() {21, 0, 0, 65536})
        '
        'Panel4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 2)
        Me.Panel4.Controls.Add(Me.Button_LargeMargin)
        Me.Panel4.Controls.Add(Me.Button_Traditional)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Button_LargeMargin
        '
        resources.ApplyResources(Me.Button_LargeMargin, "Button_LargeMargin")
        Me.Button_LargeMargin.Name = "Button_LargeMargin"
        Me.Button_LargeMargin.UseVisualStyleBackColor = True
        '
        'Button_Traditional
        '
        resources.ApplyResources(Me.Button_Traditional, "Button_Traditional")
        Me.Button_Traditional.Checked = True
        Me.Button_Traditional.Name = "Button_Traditional"
        Me.Button_Traditional.TabStop = True
        Me.Button_Traditional.UseVisualStyleBackColor = True
        '
        'Record_Settings
        '
        resources.ApplyResources(Me.Record_Settings, "Record_Settings")
        Me.Record_Settings.Name = "Record_Settings"
        Me.Record_Settings.UseVisualStyleBackColor = True
        '
        'Button_Close
        '
        Me.Button_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button_Close, "Button_Close")
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'Restore_Default_Settings
        '
        resources.ApplyResources(Me.Restore_Default_Settings, "Restore_Default_Settings")
        Me.Restore_Default_Settings.Name = "Restore_Default_Settings"
        Me.Restore_Default_Settings.UseVisualStyleBackColor = True
        '
        'frmTAGtableFormat
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_Close
        Me.Controls.Add(Me.Record_Settings)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.Restore_Default_Settings)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.Name = "frmTAGtableFormat"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox_Column1.ResumeLayout(False)
        Me.GroupBox_Column1.PerformLayout()
        CType(Me.Cell1_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox_Column2.ResumeLayout(False)
        Me.GroupBox_Column2.PerformLayout()
        CType(Me.Cell2Landscape_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cell2Portrait_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox_Column3.ResumeLayout(False)
        Me.GroupBox_Column3.PerformLayout()
        CType(Me.Cell3Landscape_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cell3Portrait_Width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_Column1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cell1_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_Column2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cell2Landscape_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cell2Portrait_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_Column3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Cell3Landscape_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cell3Portrait_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button_LargeMargin As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Traditional As System.Windows.Forms.RadioButton
    Friend WithEvents Record_Settings As System.Windows.Forms.Button
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    Friend WithEvents Restore_Default_Settings As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
