<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMyIconsReorder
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
        Dim ColumnHeader1 As System.Windows.Forms.ColumnHeader
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMyIconsReorder))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonVerify = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LGProName = New System.Windows.Forms.TextBox()
        Me.Button_OpenReference = New System.Windows.Forms.Button()
        Me.Button_AddOrUpdate = New System.Windows.Forms.Button()
        Me.ButtonBrowse = New System.Windows.Forms.Button()
        Me.EditICue = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ICueText = New System.Windows.Forms.TextBox()
        Me.AddICue = New System.Windows.Forms.RadioButton()
        Me.CustomFileName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LGProFileName = New System.Windows.Forms.TextBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonMoveDown = New System.Windows.Forms.Button()
        Me.ButtonMoveUp = New System.Windows.Forms.Button()
        Me.IconImage = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Close_Button = New System.Windows.Forms.Button()
        Me.Save_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.IconImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader1
        '
        resources.ApplyResources(ColumnHeader1, "ColumnHeader1")
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonRemove)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ButtonMoveDown)
        Me.Panel1.Controls.Add(Me.ButtonMoveUp)
        Me.Panel1.Controls.Add(Me.IconImage)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'ButtonRemove
        '
        resources.ApplyResources(Me.ButtonRemove, "ButtonRemove")
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.ButtonVerify)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.LGProName)
        Me.GroupBox2.Controls.Add(Me.Button_OpenReference)
        Me.GroupBox2.Controls.Add(Me.Button_AddOrUpdate)
        Me.GroupBox2.Controls.Add(Me.ButtonBrowse)
        Me.GroupBox2.Controls.Add(Me.EditICue)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ICueText)
        Me.GroupBox2.Controls.Add(Me.AddICue)
        Me.GroupBox2.Controls.Add(Me.CustomFileName)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.LGProFileName)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ButtonVerify
        '
        Me.ButtonVerify.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ButtonVerify, "ButtonVerify")
        Me.ButtonVerify.Name = "ButtonVerify"
        Me.ButtonVerify.UseVisualStyleBackColor = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'LGProName
        '
        resources.ApplyResources(Me.LGProName, "LGProName")
        Me.LGProName.Name = "LGProName"
        '
        'Button_OpenReference
        '
        Me.Button_OpenReference.BackColor = System.Drawing.SystemColors.ActiveBorder
        resources.ApplyResources(Me.Button_OpenReference, "Button_OpenReference")
        Me.Button_OpenReference.Name = "Button_OpenReference"
        Me.Button_OpenReference.UseVisualStyleBackColor = False
        '
        'Button_AddOrUpdate
        '
        Me.Button_AddOrUpdate.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Button_AddOrUpdate, "Button_AddOrUpdate")
        Me.Button_AddOrUpdate.Name = "Button_AddOrUpdate"
        Me.Button_AddOrUpdate.UseVisualStyleBackColor = False
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ButtonBrowse, "ButtonBrowse")
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.UseVisualStyleBackColor = False
        '
        'EditICue
        '
        resources.ApplyResources(Me.EditICue, "EditICue")
        Me.EditICue.Name = "EditICue"
        Me.EditICue.UseVisualStyleBackColor = True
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
        'ICueText
        '
        resources.ApplyResources(Me.ICueText, "ICueText")
        Me.ICueText.Name = "ICueText"
        '
        'AddICue
        '
        resources.ApplyResources(Me.AddICue, "AddICue")
        Me.AddICue.Name = "AddICue"
        Me.AddICue.UseVisualStyleBackColor = True
        '
        'CustomFileName
        '
        resources.ApplyResources(Me.CustomFileName, "CustomFileName")
        Me.CustomFileName.Name = "CustomFileName"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'LGProFileName
        '
        resources.ApplyResources(Me.LGProFileName, "LGProFileName")
        Me.LGProFileName.Name = "LGProFileName"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader1})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.LargeImageList = Me.ImageList1
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        resources.ApplyResources(Me.ImageList1, "ImageList1")
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ButtonMoveDown
        '
        resources.ApplyResources(Me.ButtonMoveDown, "ButtonMoveDown")
        Me.ButtonMoveDown.Name = "ButtonMoveDown"
        Me.ButtonMoveDown.UseVisualStyleBackColor = True
        '
        'ButtonMoveUp
        '
        resources.ApplyResources(Me.ButtonMoveUp, "ButtonMoveUp")
        Me.ButtonMoveUp.Name = "ButtonMoveUp"
        Me.ButtonMoveUp.UseVisualStyleBackColor = True
        '
        'IconImage
        '
        Me.IconImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.IconImage, "IconImage")
        Me.IconImage.Name = "IconImage"
        Me.IconImage.TabStop = False
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.LGP_Plus_Small1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'MsgText
        '
        resources.ApplyResources(Me.MsgText, "MsgText")
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.Name = "MsgText"
        '
        'Close_Button
        '
        resources.ApplyResources(Me.Close_Button, "Close_Button")
        Me.Close_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.UseVisualStyleBackColor = False
        '
        'Save_Button
        '
        resources.ApplyResources(Me.Save_Button, "Save_Button")
        Me.Save_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Save_Button, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Close_Button, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'frmMyIconsReorder
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Close_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.MsgText)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.Name = "frmMyIconsReorder"
        Me.ShowIcon = False
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.IconImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonMoveDown As System.Windows.Forms.Button
    Friend WithEvents ButtonMoveUp As System.Windows.Forms.Button
    Friend WithEvents IconImage As System.Windows.Forms.PictureBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ICueText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LGProFileName As System.Windows.Forms.TextBox
    Friend WithEvents Button_AddOrUpdate As System.Windows.Forms.Button
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustomFileName As System.Windows.Forms.TextBox
    Friend WithEvents Button_OpenReference As System.Windows.Forms.Button
    Friend WithEvents EditICue As System.Windows.Forms.RadioButton
    Friend WithEvents AddICue As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LGProName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonVerify As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Close_Button As Button
    Friend WithEvents Save_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
End Class
