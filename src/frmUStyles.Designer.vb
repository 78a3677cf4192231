<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUStyles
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Save_Button = New System.Windows.Forms.Button()
        Me.Close_Button = New System.Windows.Forms.Button()
        Me.MsgText = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.MYUSERS1 = New System.Windows.Forms.TextBox()
        Me.MYUSERS2 = New System.Windows.Forms.TextBox()
        Me.MYUSERS3 = New System.Windows.Forms.TextBox()
        Me.MYUSERS4 = New System.Windows.Forms.TextBox()
        Me.MYUSERS5 = New System.Windows.Forms.TextBox()
        Me.MYUSERS6 = New System.Windows.Forms.TextBox()
        Me.MYUSERS12 = New System.Windows.Forms.TextBox()
        Me.MYUSERS11 = New System.Windows.Forms.TextBox()
        Me.MYUSERS10 = New System.Windows.Forms.TextBox()
        Me.MYUSERS9 = New System.Windows.Forms.TextBox()
        Me.MYUSERS8 = New System.Windows.Forms.TextBox()
        Me.MYUSERS7 = New System.Windows.Forms.TextBox()
        Me.CK1 = New System.Windows.Forms.CheckBox()
        Me.CK2 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CK4 = New System.Windows.Forms.CheckBox()
        Me.CK3 = New System.Windows.Forms.CheckBox()
        Me.CK6 = New System.Windows.Forms.CheckBox()
        Me.CK5 = New System.Windows.Forms.CheckBox()
        Me.CK8 = New System.Windows.Forms.CheckBox()
        Me.CK7 = New System.Windows.Forms.CheckBox()
        Me.CK10 = New System.Windows.Forms.CheckBox()
        Me.CK9 = New System.Windows.Forms.CheckBox()
        Me.CK12 = New System.Windows.Forms.CheckBox()
        Me.CK11 = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LGProLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Save_Button, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Close_Button, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(477, 730)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(6)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(292, 56)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'Save_Button
        '
        Me.Save_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Save_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Save_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Save_Button.Location = New System.Drawing.Point(6, 6)
        Me.Save_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(134, 44)
        Me.Save_Button.TabIndex = 0
        Me.Save_Button.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Save_Button, "Click to update your list of styles.")
        Me.Save_Button.UseVisualStyleBackColor = False
        '
        'Close_Button
        '
        Me.Close_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Close_Button.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Close_Button.Location = New System.Drawing.Point(152, 6)
        Me.Close_Button.Margin = New System.Windows.Forms.Padding(6)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(134, 44)
        Me.Close_Button.TabIndex = 1
        Me.Close_Button.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.Close_Button, "If you close this form without saving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your changes, your changes are ignored.")
        Me.Close_Button.UseVisualStyleBackColor = False
        '
        'MsgText
        '
        Me.MsgText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgText.ForeColor = System.Drawing.Color.Blue
        Me.MsgText.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MsgText.Location = New System.Drawing.Point(13, 645)
        Me.MsgText.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MsgText.Name = "MsgText"
        Me.MsgText.Size = New System.Drawing.Size(620, 75)
        Me.MsgText.TabIndex = 8
        Me.MsgText.Text = "111"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 25
        Me.ListBox1.Location = New System.Drawing.Point(18, 60)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(292, 554)
        Me.ListBox1.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ListBox1, "This is a list of all available styles. Click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the one you want added to your list.")
        '
        'MYUSERS1
        '
        Me.MYUSERS1.Location = New System.Drawing.Point(342, 57)
        Me.MYUSERS1.Name = "MYUSERS1"
        Me.MYUSERS1.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS1.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.MYUSERS1, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS2
        '
        Me.MYUSERS2.Location = New System.Drawing.Point(342, 103)
        Me.MYUSERS2.Name = "MYUSERS2"
        Me.MYUSERS2.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.MYUSERS2, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS3
        '
        Me.MYUSERS3.Location = New System.Drawing.Point(342, 149)
        Me.MYUSERS3.Name = "MYUSERS3"
        Me.MYUSERS3.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS3.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.MYUSERS3, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS4
        '
        Me.MYUSERS4.Location = New System.Drawing.Point(342, 197)
        Me.MYUSERS4.Name = "MYUSERS4"
        Me.MYUSERS4.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS4.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.MYUSERS4, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS5
        '
        Me.MYUSERS5.Location = New System.Drawing.Point(342, 246)
        Me.MYUSERS5.Name = "MYUSERS5"
        Me.MYUSERS5.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS5.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.MYUSERS5, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS6
        '
        Me.MYUSERS6.Location = New System.Drawing.Point(342, 295)
        Me.MYUSERS6.Name = "MYUSERS6"
        Me.MYUSERS6.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS6.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.MYUSERS6, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS12
        '
        Me.MYUSERS12.Location = New System.Drawing.Point(342, 581)
        Me.MYUSERS12.Name = "MYUSERS12"
        Me.MYUSERS12.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS12.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.MYUSERS12, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS11
        '
        Me.MYUSERS11.Location = New System.Drawing.Point(342, 532)
        Me.MYUSERS11.Name = "MYUSERS11"
        Me.MYUSERS11.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS11.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.MYUSERS11, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS10
        '
        Me.MYUSERS10.Location = New System.Drawing.Point(342, 483)
        Me.MYUSERS10.Name = "MYUSERS10"
        Me.MYUSERS10.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS10.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.MYUSERS10, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS9
        '
        Me.MYUSERS9.Location = New System.Drawing.Point(342, 435)
        Me.MYUSERS9.Name = "MYUSERS9"
        Me.MYUSERS9.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS9.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.MYUSERS9, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS8
        '
        Me.MYUSERS8.Location = New System.Drawing.Point(342, 389)
        Me.MYUSERS8.Name = "MYUSERS8"
        Me.MYUSERS8.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS8.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.MYUSERS8, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'MYUSERS7
        '
        Me.MYUSERS7.Location = New System.Drawing.Point(342, 343)
        Me.MYUSERS7.Name = "MYUSERS7"
        Me.MYUSERS7.Size = New System.Drawing.Size(291, 31)
        Me.MYUSERS7.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.MYUSERS7, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'CK1
        '
        Me.CK1.AutoSize = True
        Me.CK1.Location = New System.Drawing.Point(701, 60)
        Me.CK1.Name = "CK1"
        Me.CK1.Size = New System.Drawing.Size(28, 27)
        Me.CK1.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.CK1, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK1.UseVisualStyleBackColor = True
        '
        'CK2
        '
        Me.CK2.AutoSize = True
        Me.CK2.Location = New System.Drawing.Point(701, 107)
        Me.CK2.Name = "CK2"
        Me.CK2.Size = New System.Drawing.Size(28, 27)
        Me.CK2.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.CK2, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(672, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 25)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Visible"
        Me.ToolTip1.SetToolTip(Me.Label1, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(391, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 25)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Your Style Names"
        Me.ToolTip1.SetToolTip(Me.Label2, "Your list of custom styles that  will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appear on the LGPro ribbon. To remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from your list, clear the style name.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 25)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Available Styles"
        Me.ToolTip1.SetToolTip(Me.Label3, "This is a list of all available styles. Click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the one you want added to your list.")
        '
        'CK4
        '
        Me.CK4.AutoSize = True
        Me.CK4.Location = New System.Drawing.Point(701, 197)
        Me.CK4.Name = "CK4"
        Me.CK4.Size = New System.Drawing.Size(28, 27)
        Me.CK4.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.CK4, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK4.UseVisualStyleBackColor = True
        '
        'CK3
        '
        Me.CK3.AutoSize = True
        Me.CK3.Location = New System.Drawing.Point(701, 150)
        Me.CK3.Name = "CK3"
        Me.CK3.Size = New System.Drawing.Size(28, 27)
        Me.CK3.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.CK3, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK3.UseVisualStyleBackColor = True
        '
        'CK6
        '
        Me.CK6.AutoSize = True
        Me.CK6.Location = New System.Drawing.Point(701, 299)
        Me.CK6.Name = "CK6"
        Me.CK6.Size = New System.Drawing.Size(28, 27)
        Me.CK6.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.CK6, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK6.UseVisualStyleBackColor = True
        '
        'CK5
        '
        Me.CK5.AutoSize = True
        Me.CK5.Location = New System.Drawing.Point(701, 246)
        Me.CK5.Name = "CK5"
        Me.CK5.Size = New System.Drawing.Size(28, 27)
        Me.CK5.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.CK5, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK5.UseVisualStyleBackColor = True
        '
        'CK8
        '
        Me.CK8.AutoSize = True
        Me.CK8.Location = New System.Drawing.Point(701, 393)
        Me.CK8.Name = "CK8"
        Me.CK8.Size = New System.Drawing.Size(28, 27)
        Me.CK8.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.CK8, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK8.UseVisualStyleBackColor = True
        '
        'CK7
        '
        Me.CK7.AutoSize = True
        Me.CK7.Location = New System.Drawing.Point(701, 346)
        Me.CK7.Name = "CK7"
        Me.CK7.Size = New System.Drawing.Size(28, 27)
        Me.CK7.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.CK7, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK7.UseVisualStyleBackColor = True
        '
        'CK10
        '
        Me.CK10.AutoSize = True
        Me.CK10.Location = New System.Drawing.Point(701, 486)
        Me.CK10.Name = "CK10"
        Me.CK10.Size = New System.Drawing.Size(28, 27)
        Me.CK10.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.CK10, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK10.UseVisualStyleBackColor = True
        '
        'CK9
        '
        Me.CK9.AutoSize = True
        Me.CK9.Location = New System.Drawing.Point(701, 439)
        Me.CK9.Name = "CK9"
        Me.CK9.Size = New System.Drawing.Size(28, 27)
        Me.CK9.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.CK9, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK9.UseVisualStyleBackColor = True
        '
        'CK12
        '
        Me.CK12.AutoSize = True
        Me.CK12.Location = New System.Drawing.Point(701, 583)
        Me.CK12.Name = "CK12"
        Me.CK12.Size = New System.Drawing.Size(28, 27)
        Me.CK12.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.CK12, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK12.UseVisualStyleBackColor = True
        '
        'CK11
        '
        Me.CK11.AutoSize = True
        Me.CK11.Location = New System.Drawing.Point(701, 536)
        Me.CK11.Name = "CK11"
        Me.CK11.Size = New System.Drawing.Size(28, 27)
        Me.CK11.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.CK11, "If marked, the style will appear on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Syvatec Pro ribbon.")
        Me.CK11.UseVisualStyleBackColor = True
        '
        'LGProLogo
        '
        Me.LGProLogo.AccessibleDescription = "SyvaTec Pro Logo, click for help."
        Me.LGProLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LGProLogo.Image = Global.DrateVel.My.Resources.Resources.LGP_Plus_Small1
        Me.LGProLogo.Location = New System.Drawing.Point(15, 741)
        Me.LGProLogo.Margin = New System.Windows.Forms.Padding(6)
        Me.LGProLogo.Name = "LGProLogo"
        Me.LGProLogo.Size = New System.Drawing.Size(174, 45)
        Me.LGProLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LGProLogo.TabIndex = 39
        Me.LGProLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LGProLogo, "Click for ""how to"" help with this form.")
        '
        'frmUStyles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(783, 796)
        Me.Controls.Add(Me.LGProLogo)
        Me.Controls.Add(Me.CK12)
        Me.Controls.Add(Me.CK11)
        Me.Controls.Add(Me.CK10)
        Me.Controls.Add(Me.CK9)
        Me.Controls.Add(Me.CK8)
        Me.Controls.Add(Me.CK7)
        Me.Controls.Add(Me.CK6)
        Me.Controls.Add(Me.CK5)
        Me.Controls.Add(Me.CK4)
        Me.Controls.Add(Me.CK3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CK2)
        Me.Controls.Add(Me.CK1)
        Me.Controls.Add(Me.MYUSERS12)
        Me.Controls.Add(Me.MYUSERS11)
        Me.Controls.Add(Me.MYUSERS10)
        Me.Controls.Add(Me.MYUSERS9)
        Me.Controls.Add(Me.MYUSERS8)
        Me.Controls.Add(Me.MYUSERS7)
        Me.Controls.Add(Me.MYUSERS6)
        Me.Controls.Add(Me.MYUSERS5)
        Me.Controls.Add(Me.MYUSERS4)
        Me.Controls.Add(Me.MYUSERS3)
        Me.Controls.Add(Me.MYUSERS2)
        Me.Controls.Add(Me.MYUSERS1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.MsgText)
        Me.MaximizeBox = False
        Me.Name = "frmUStyles"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add User Styles"
        Me.TopMost = True
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.LGProLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents Close_Button As System.Windows.Forms.Button
    Friend WithEvents MsgText As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents MYUSERS1 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS2 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS3 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS4 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS5 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS6 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS12 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS11 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS10 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS9 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS8 As System.Windows.Forms.TextBox
    Friend WithEvents MYUSERS7 As System.Windows.Forms.TextBox
    Friend WithEvents CK1 As System.Windows.Forms.CheckBox
    Friend WithEvents CK2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CK4 As System.Windows.Forms.CheckBox
    Friend WithEvents CK3 As System.Windows.Forms.CheckBox
    Friend WithEvents CK6 As System.Windows.Forms.CheckBox
    Friend WithEvents CK5 As System.Windows.Forms.CheckBox
    Friend WithEvents CK8 As System.Windows.Forms.CheckBox
    Friend WithEvents CK7 As System.Windows.Forms.CheckBox
    Friend WithEvents CK10 As System.Windows.Forms.CheckBox
    Friend WithEvents CK9 As System.Windows.Forms.CheckBox
    Friend WithEvents CK12 As System.Windows.Forms.CheckBox
    Friend WithEvents CK11 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LGProLogo As System.Windows.Forms.PictureBox
End Class
