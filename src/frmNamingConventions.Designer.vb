<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNamingConventions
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
                Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamingConventions))
                Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
                Me.Panel1 = New System.Windows.Forms.Panel()
                Me.StatusMessage = New System.Windows.Forms.Label()
                Me.Button_Update = New System.Windows.Forms.Button()
                Me.Label2 = New System.Windows.Forms.Label()
                Me.TextBox_Replace6 = New System.Windows.Forms.TextBox()
                Me.TextBox_Replace5 = New System.Windows.Forms.TextBox()
                Me.TextBox_Replace4 = New System.Windows.Forms.TextBox()
                Me.TextBox_Replace3 = New System.Windows.Forms.TextBox()
                Me.TextBox_Replace2 = New System.Windows.Forms.TextBox()
                Me.TextBox_Replace1 = New System.Windows.Forms.TextBox()
                Me.Label1 = New System.Windows.Forms.Label()
                Me.TextBox_Current6 = New System.Windows.Forms.TextBox()
                Me.TextBox_Current5 = New System.Windows.Forms.TextBox()
                Me.TextBox_Current4 = New System.Windows.Forms.TextBox()
                Me.TextBox_Current3 = New System.Windows.Forms.TextBox()
                Me.TextBox_Current2 = New System.Windows.Forms.TextBox()
                Me.TextBox_Current1 = New System.Windows.Forms.TextBox()
                Me.PictureBox1 = New System.Windows.Forms.PictureBox()
                Me.MsgText = New System.Windows.Forms.Label()
                Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
                Me.TableLayoutPanel1.SuspendLayout()
                Me.Panel1.SuspendLayout()
                CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
                Me.SuspendLayout()
                '
                'TableLayoutPanel1
                '
                resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
                Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
                Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
                '
                'Panel1
                '
                Me.Panel1.Controls.Add(Me.StatusMessage)
                Me.Panel1.Controls.Add(Me.Button_Update)
                Me.Panel1.Controls.Add(Me.Label2)
                Me.Panel1.Controls.Add(Me.TextBox_Replace6)
                Me.Panel1.Controls.Add(Me.TextBox_Replace5)
                Me.Panel1.Controls.Add(Me.TextBox_Replace4)
                Me.Panel1.Controls.Add(Me.TextBox_Replace3)
                Me.Panel1.Controls.Add(Me.TextBox_Replace2)
                Me.Panel1.Controls.Add(Me.TextBox_Replace1)
                Me.Panel1.Controls.Add(Me.Label1)
                Me.Panel1.Controls.Add(Me.TextBox_Current6)
                Me.Panel1.Controls.Add(Me.TextBox_Current5)
                Me.Panel1.Controls.Add(Me.TextBox_Current4)
                Me.Panel1.Controls.Add(Me.TextBox_Current3)
                Me.Panel1.Controls.Add(Me.TextBox_Current2)
                Me.Panel1.Controls.Add(Me.TextBox_Current1)
                resources.ApplyResources(Me.Panel1, "Panel1")
                Me.Panel1.Name = "Panel1"
                '
                'StatusMessage
                '
                resources.ApplyResources(Me.StatusMessage, "StatusMessage")
                Me.StatusMessage.Name = "StatusMessage"
                '
                'Button_Update
                '
                resources.ApplyResources(Me.Button_Update, "Button_Update")
                Me.Button_Update.Name = "Button_Update"
                Me.Button_Update.UseVisualStyleBackColor = True
                '
                'Label2
                '
                resources.ApplyResources(Me.Label2, "Label2")
                Me.Label2.Name = "Label2"
                '
                'TextBox_Replace6
                '
                resources.ApplyResources(Me.TextBox_Replace6, "TextBox_Replace6")
                Me.TextBox_Replace6.Name = "TextBox_Replace6"
                '
                'TextBox_Replace5
                '
                resources.ApplyResources(Me.TextBox_Replace5, "TextBox_Replace5")
                Me.TextBox_Replace5.Name = "TextBox_Replace5"
                '
                'TextBox_Replace4
                '
                resources.ApplyResources(Me.TextBox_Replace4, "TextBox_Replace4")
                Me.TextBox_Replace4.Name = "TextBox_Replace4"
                '
                'TextBox_Replace3
                '
                resources.ApplyResources(Me.TextBox_Replace3, "TextBox_Replace3")
                Me.TextBox_Replace3.Name = "TextBox_Replace3"
                '
                'TextBox_Replace2
                '
                resources.ApplyResources(Me.TextBox_Replace2, "TextBox_Replace2")
                Me.TextBox_Replace2.Name = "TextBox_Replace2"
                '
                'TextBox_Replace1
                '
                resources.ApplyResources(Me.TextBox_Replace1, "TextBox_Replace1")
                Me.TextBox_Replace1.Name = "TextBox_Replace1"
                '
                'Label1
                '
                resources.ApplyResources(Me.Label1, "Label1")
                Me.Label1.Name = "Label1"
                '
                'TextBox_Current6
                '
                resources.ApplyResources(Me.TextBox_Current6, "TextBox_Current6")
                Me.TextBox_Current6.Name = "TextBox_Current6"
                '
                'TextBox_Current5
                '
                resources.ApplyResources(Me.TextBox_Current5, "TextBox_Current5")
                Me.TextBox_Current5.Name = "TextBox_Current5"
                '
                'TextBox_Current4
                '
                resources.ApplyResources(Me.TextBox_Current4, "TextBox_Current4")
                Me.TextBox_Current4.Name = "TextBox_Current4"
                '
                'TextBox_Current3
                '
                resources.ApplyResources(Me.TextBox_Current3, "TextBox_Current3")
                Me.TextBox_Current3.Name = "TextBox_Current3"
                '
                'TextBox_Current2
                '
                resources.ApplyResources(Me.TextBox_Current2, "TextBox_Current2")
                Me.TextBox_Current2.Name = "TextBox_Current2"
                '
                'TextBox_Current1
                '
                resources.ApplyResources(Me.TextBox_Current1, "TextBox_Current1")
                Me.TextBox_Current1.Name = "TextBox_Current1"
                '
                'PictureBox1
                '
                resources.ApplyResources(Me.PictureBox1, "PictureBox1")
                Me.PictureBox1.Image = My.Resources.Resources.LGP_Plus_Small1
                Me.PictureBox1.Name = "PictureBox1"
                Me.PictureBox1.TabStop = False
                '
                'MsgText
                '
                resources.ApplyResources(Me.MsgText, "MsgText")
                Me.MsgText.ForeColor = System.Drawing.Color.Blue
                Me.MsgText.Name = "MsgText"
                '
                'frmNamingConventions
                '
                resources.ApplyResources(Me, "$this")
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
                Me.Controls.Add(Me.MsgText)
                Me.Controls.Add(Me.PictureBox1)
                Me.Controls.Add(Me.TableLayoutPanel1)
                Me.MaximizeBox = False
                Me.Name = "frmNamingConventions"
                Me.TableLayoutPanel1.ResumeLayout(False)
                Me.Panel1.ResumeLayout(False)
                Me.Panel1.PerformLayout()
                CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
                Me.ResumeLayout(False)
                Me.PerformLayout()

        End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
        Friend WithEvents StatusMessage As System.Windows.Forms.Label
        Friend WithEvents Button_Update As System.Windows.Forms.Button
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents TextBox_Replace6 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Replace5 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Replace4 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Replace3 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Replace2 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Replace1 As System.Windows.Forms.TextBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents TextBox_Current6 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Current5 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Current4 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Current3 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Current2 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox_Current1 As System.Windows.Forms.TextBox
        Friend WithEvents MsgText As System.Windows.Forms.Label
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
