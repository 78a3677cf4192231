' Edits the widths of three table columns, keeping separate portrait and landscape widths for
' columns 2 and 3, and stores them in a settings file through wApp.System, addressed by section
' and key. InitializeForm loads the file named by fName into the Decimal fields and the numeric
' controls. If the file is missing, it is first created with defaults. Each ValueChanged handler
' moves a neighbouring column by 0.1 in the opposite direction, so the columns trade space.
' Record_Settings writes the controls back to the file, and Restore_Default_Settings puts fixed
' defaults into the controls only. MadeChanges tracks edits that have not been recorded, for the
' closing prompt.
Imports DrateVel.Common
Imports Microsoft.Office.Interop
Imports System.Windows.Forms

Public Class frmTAGtableFormat
    Dim ButtonBackground As Int32

    Dim NewBlockColor As String
    Dim BlockColorChanged As Boolean
    Dim docLayout As String
    Dim docBlock As String
    ''' <summary>
    ''' Last accepted widths. Each handler compares its control's Value with these to find out
    ''' whether a real change happened and in which direction.
    ''' </summary>
    Dim Cell1Width As Decimal
    Dim Cell2Width As Decimal
    Dim Cell3Width As Decimal
    Dim Cell2Width_Landscape As Decimal
    Dim Cell3Width_Landscape As Decimal
    Dim fName As String
    ''' <summary>
    ''' Set True by any width change or by restoring defaults. Record_Settings and InitializeForm
    ''' clear it, and FormClosing checks it before letting the form go.
    ''' </summary>
    Dim MadeChanges As Boolean = False

    Private Sub frmTAGtableFormat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call InitializeForm()

    End Sub

    Private Sub InitializeForm()
        MsgText.Text = My.Resources.ForHelpWritten
        ' The first load reads the LGPTAGFormat file; the layout radio handlers later point fName
        ' at a layout-specific file instead.
        fName = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTAGFormat
        ' A missing file is seeded with defaults first, so the reads below find numeric entries.
        If Not System.IO.File.Exists(fName) Then
            CreateTableFormatFile(fName)
        End If

        ' A missing or non-numeric entry leaves the field as it was, which on the first load is
        ' the Decimal default of 0.
        If IsNumeric(wApp.System(fName, "Column 1", "Width")) Then
            Cell1Width = wApp.System(fName, "Column 1", "Width")
        End If

        ' The layout choice only decides which portrait keys are read: 3ColP for Traditional,
        ' 2ColP otherwise.
        If Button_Traditional.Checked Then
            If IsNumeric(wApp.System(fName, "Column 2", "3ColP")) Then
                Cell2Width = wApp.System(fName, "Column 2", "3ColP")
            End If
            If IsNumeric(wApp.System(fName, "Column 3", "3ColP")) Then
                Cell3Width = wApp.System(fName, "Column 3", "3ColP")
            End If
        Else
            If IsNumeric(wApp.System(fName, "Column 2", "2ColP")) Then
                Cell2Width = wApp.System(fName, "Column 2", "2ColP")
            End If
            If IsNumeric(wApp.System(fName, "Column 3", "2ColP")) Then
                Cell3Width = wApp.System(fName, "Column 3", "2ColP")
            End If
        End If

        ' Landscape widths always come from the 3ColL keys, whatever the layout.
        If IsNumeric(wApp.System(fName, "Column 2", "3ColL")) Then
            Cell2Width_Landscape = wApp.System(fName, "Column 2", "3ColL")
        End If

        If IsNumeric(wApp.System(fName, "Column 3", "3ColL")) Then
            Cell3Width_Landscape = wApp.System(fName, "Column 3", "3ColL")
        End If

        ' Each Maximum is set before its Value, because a NumericUpDown rejects a Value above its
        ' Maximum. The stored width therefore becomes the upper bound that the column starts at.
        Cell1_Width.Value = Cell1Width
        Cell2Portrait_Width.Maximum = Cell2Width
        Cell3Portrait_Width.Maximum = Cell3Width
        Cell2Landscape_Width.Maximum = Cell2Width_Landscape
        Cell3Landscape_Width.Maximum = Cell3Width_Landscape
        Cell2Portrait_Width.Value = Cell2Width
        Cell3Portrait_Width.Value = Cell3Width
        Cell2Landscape_Width.Value = Cell2Width_Landscape
        Cell3Landscape_Width.Value = Cell3Width_Landscape
        ' The Value assignments above can raise ValueChanged, so the flag is cleared last and a
        ' freshly loaded form counts as unchanged.
        MadeChanges = False

    End Sub

    Private Sub frmLessonBlocks_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If MadeChanges Then
            ' Only a Yes answer lets the form close. No and Cancel both cancel closing. Nothing is
            ' saved either way; saving happens only in Record_Settings.
            Select Case MsgBox(My.Resources.frmTags_Closing, MsgBoxStyle.YesNoCancel, My.Resources.cMsg_Confirm)
                Case MsgBoxResult.Yes
                Case Else
                    e.Cancel = True
            End Select
        End If
    End Sub


    Private Sub CreateTableFormatFile(ByRef fName As String)
        ' These defaults must match the ones in Restore_Default_Settings, or restoring and
        ' recreating the file would disagree.
        wApp.System(fName, "Column 1", "Width") = 1.2
        wApp.System(fName, "Column 2", "2ColP") = 2.13
        wApp.System(fName, "Column 2", "3ColP") = 2.5
        wApp.System(fName, "Column 2", "3ColL") = 3
        wApp.System(fName, "Column 3", "2ColP") = 3
        wApp.System(fName, "Column 3", "3ColP") = 3.6
        wApp.System(fName, "Column 3", "3ColL") = 5.6
    End Sub

    ''' <summary>
    ''' Column 1 trades width with column 2 in both orientations at once. Narrowing column 1 widens
    ''' column 2 by 0.1, and widening it narrows column 2 by 0.1.
    ''' </summary>
    Private Sub Cell1_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell1_Width.ValueChanged
        If Cell1Width <> Cell1_Width.Value Then
            If Cell1_Width.Value < Cell1Width Then
                ' When column 2 sits at its maximum, the maximum is raised first to make room. For
                ' example, Cell1 going from 1.2 to 1.1 with Cell2Width 2.5 at maximum 2.5 gives a
                ' maximum of 2.6 and then a Cell2Width of 2.6.
                If Cell2Width = Cell2Portrait_Width.Maximum Then
                    Cell2Portrait_Width.Maximum = Cell2Portrait_Width.Maximum + 0.1
                End If
                ' The field is changed before the control, so the column 2 handler sees equal
                ' values and does not push column 3 in turn.
                If Cell2Width < Cell2Portrait_Width.Maximum Then
                    Cell2Width = Cell2Width + 0.1
                    Cell2Portrait_Width.Value = Cell2Width
                    ' Cell1Width is only updated inside these branches. If column 2 cannot move,
                    ' the stored value stays behind the control, and the next change is compared
                    ' with the older value.
                    Cell1Width = Cell1_Width.Value
                End If

                If Cell2Width_Landscape = Cell2Landscape_Width.Maximum Then
                    Cell2Landscape_Width.Maximum = Cell2Landscape_Width.Maximum + 0.1
                End If
                If Cell2Width_Landscape < Cell2Landscape_Width.Maximum Then
                    Cell2Width_Landscape = Cell2Width_Landscape + 0.1
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell1Width = Cell1_Width.Value
                End If
            Else
                ' Widening column 1 narrows column 2 and lowers its maximum by the same 0.1,
                ' keeping the gap between them. Nothing happens once column 2 is at its minimum.
                If Cell2Width > Cell2Portrait_Width.Minimum Then
                    Cell2Width = Cell2Width - 0.1
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell1Width = Cell1_Width.Value
                    Cell2Portrait_Width.Maximum = Cell2Portrait_Width.Maximum - 0.1
                End If
                If Cell2Width_Landscape > Cell2Landscape_Width.Minimum Then
                    Cell2Width_Landscape = Cell2Width_Landscape - 0.1
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell1Width = Cell1_Width.Value
                    Cell2Landscape_Width.Maximum = Cell2Landscape_Width.Maximum - 0.1
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Portrait column 2 trades width with portrait column 3 by the same 0.1 rule used for column
    ''' 1.
    ''' </summary>
    Private Sub Cell2Portrait_Width_ValueChanged_1(sender As Object, e As EventArgs) Handles Cell2Portrait_Width.ValueChanged
        If Cell2Width <> Cell2Portrait_Width.Value Then
            If Cell3Width = Cell3Portrait_Width.Maximum Then
                Cell3Portrait_Width.Maximum = Cell3Portrait_Width.Maximum + 0.1
            End If
            If Cell2Portrait_Width.Value < Cell2Width Then
                If Cell3Width < Cell3Portrait_Width.Maximum Then
                    Cell3Width = Cell3Width + 0.1
                    Cell3Portrait_Width.Value = Cell3Width
                    Cell2Width = Cell2Portrait_Width.Value
                End If
            Else
                If Cell3Width > Cell3Portrait_Width.Minimum Then
                    Cell3Width = Cell3Width - 0.1
                    Cell3Portrait_Width.Value = Cell3Width
                    Cell2Width = Cell2Portrait_Width.Value
                    Cell3Portrait_Width.Maximum = Cell3Portrait_Width.Maximum - 0.1
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the column 2 handler: changing portrait column 3 moves portrait column 2 the
    ''' opposite way. Because Cell2Width is set first, the column 2 handler ignores the resulting
    ''' ValueChanged.
    ''' </summary>
    Private Sub Cell3Portrait_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell3Portrait_Width.ValueChanged
        If Cell3Width <> Cell3Portrait_Width.Value Then
            If Cell2Width = Cell2Portrait_Width.Maximum Then
                Cell2Portrait_Width.Maximum = Cell2Portrait_Width.Maximum + 0.1
            End If
            If Cell3Portrait_Width.Value < Cell3Width Then
                If Cell2Width < Cell2Portrait_Width.Maximum Then
                    Cell2Width = Cell2Width + 0.1
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell3Width = Cell3Portrait_Width.Value
                End If
            Else
                If Cell2Width > Cell2Portrait_Width.Minimum Then
                    Cell2Width = Cell2Width - 0.1
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell3Width = Cell3Portrait_Width.Value
                    Cell2Portrait_Width.Maximum = Cell2Portrait_Width.Maximum - 0.1
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Landscape counterpart of the portrait column 2 handler, working on the _Landscape fields and
    ''' controls.
    ''' </summary>
    Private Sub Cell2Landscape_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell2Landscape_Width.ValueChanged
        If Cell2Width_Landscape <> Cell2Landscape_Width.Value Then
            If Cell3Width_Landscape = Cell3Landscape_Width.Maximum Then
                Cell3Landscape_Width.Maximum = Cell3Landscape_Width.Maximum + 0.1
            End If
            If Cell2Landscape_Width.Value < Cell2Width_Landscape Then
                If Cell3Width_Landscape < Cell3Landscape_Width.Maximum Then
                    Cell3Width_Landscape = Cell3Width_Landscape + 0.1
                    Cell3Landscape_Width.Value = Cell3Width_Landscape
                    Cell2Width_Landscape = Cell2Landscape_Width.Value
                End If
            Else
                If Cell3Width_Landscape > Cell3Landscape_Width.Minimum Then
                    Cell3Width_Landscape = Cell3Width_Landscape - 0.1
                    Cell3Landscape_Width.Value = Cell3Width_Landscape
                    Cell2Width_Landscape = Cell2Landscape_Width.Value
                    Cell3Landscape_Width.Maximum = Cell3Landscape_Width.Maximum - 0.1
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Landscape counterpart of the portrait column 3 handler, pushing landscape column 2.
    ''' </summary>
    Private Sub Cell3Landscape_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell3Landscape_Width.ValueChanged
        If Cell3Width_Landscape <> Cell3Landscape_Width.Value Then
            If Cell2Width_Landscape = Cell2Landscape_Width.Maximum Then
                Cell2Landscape_Width.Maximum = Cell2Landscape_Width.Maximum + 0.1
            End If
            If Cell3Landscape_Width.Value < Cell3Width_Landscape Then
                If Cell2Width_Landscape < Cell2Landscape_Width.Maximum Then
                    Cell2Width_Landscape = Cell2Width_Landscape + 0.1
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell3Width_Landscape = Cell3Landscape_Width.Value
                End If
            Else
                If Cell2Width_Landscape > Cell2Landscape_Width.Minimum Then
                    Cell2Width_Landscape = Cell2Width_Landscape - 0.1
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell3Width_Landscape = Cell3Landscape_Width.Value
                    Cell2Landscape_Width.Maximum = Cell2Landscape_Width.Maximum - 0.1
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    Private Sub Restore_Default_Settings_Click(sender As Object, e As EventArgs) Handles Restore_Default_Settings.Click

        ' Column 1 is limited to the range 0.5 to 1.2; the other columns get a minimum of 1 below.
        Cell1_Width.Maximum = 1.2
        Cell1_Width.Minimum = 0.5
        ' Portrait maxima follow the layout: 2.5 and 3.6 for Traditional, 2.13 and 3 otherwise.
        If Button_Traditional.Checked Then
            Cell2Portrait_Width.Maximum = 2.5
            Cell3Portrait_Width.Maximum = 3.6
        Else
            Cell2Portrait_Width.Maximum = 2.13
            Cell3Portrait_Width.Maximum = 3
        End If
        Cell2Landscape_Width.Maximum = 3
        Cell3Landscape_Width.Maximum = 5.6
        Cell2Portrait_Width.Minimum = 1
        Cell3Portrait_Width.Minimum = 1
        Cell2Landscape_Width.Minimum = 1
        Cell3Landscape_Width.Minimum = 1
        ' Every column starts at its maximum. The fields are assigned before the Values, so the
        ' handlers see no difference and do not cascade.
        Cell1Width = Cell1_Width.Maximum
        Cell2Width = Cell2Portrait_Width.Maximum
        Cell3Width = Cell3Portrait_Width.Maximum
        Cell2Width_Landscape = Cell2Landscape_Width.Maximum
        Cell3Width_Landscape = Cell3Landscape_Width.Maximum
        Cell1_Width.Value = Cell1Width
        Cell2Portrait_Width.Value = Cell2Width
        Cell3Portrait_Width.Value = Cell3Width
        Cell2Landscape_Width.Value = Cell2Width_Landscape
        Cell3Landscape_Width.Value = Cell3Width_Landscape
        Beep()
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
        ' The defaults are only on screen until Record_Settings writes them, so closing now still
        ' prompts.
        MadeChanges = True

    End Sub

    Private Sub Restore_Default_Settings_MouseHover(sender As Object, e As EventArgs) Handles Restore_Default_Settings.MouseHover
        ' MsgText acts as a status line. Hovering describes the button, and leaving restores the
        ' general help hint.
        MsgText.Text = "Restore Default Settings"
    End Sub

    Private Sub Restore_Default_Settings_MouseLeave(sender As Object, e As EventArgs) Handles Restore_Default_Settings.MouseLeave
        MsgText.Text = My.Resources.ForHelpWritten
    End Sub

    Private Sub Record_Settings_Click(sender As Object, e As EventArgs) Handles Record_Settings.Click

        wApp.System(fName, "Column 1", "Width") = Cell1_Width.Value
        ' Traditional writes portrait widths under the 3ColP keys and landscape widths under
        ' 3ColL.
        If Button_Traditional.Checked Then
            wApp.System(fName, "Column 2", "3ColP") = Cell2Portrait_Width.Value
            wApp.System(fName, "Column 2", "3ColL") = Cell2Landscape_Width.Value
            wApp.System(fName, "Column 3", "3ColP") = Cell3Portrait_Width.Value
            wApp.System(fName, "Column 3", "3ColL") = Cell3Landscape_Width.Value
        Else
            wApp.System(fName, "Column 2", "2ColP") = Cell1Width
            wApp.System(fName, "Column 3", "3ColL") = Cell3Landscape_Width.Value
            wApp.System(fName, "Column 2", "3ColL") = Cell2Landscape_Width.Value
            wApp.System(fName, "Column 2", "2ColP") = Cell2Portrait_Width.Value
            wApp.System(fName, "Column 3", "2ColP") = Cell3Portrait_Width.Value
        End If
        Beep()
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
        ' The file now holds what the controls show, so closing no longer prompts.
        MadeChanges = False
    End Sub

    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub

    Private Sub Record_Settings_MouseHover(sender As Object, e As EventArgs) Handles Record_Settings.MouseHover
        MsgText.Text = "Record Custom Settings"
    End Sub

    Private Sub Record_Settings_MouseLeave(sender As Object, e As EventArgs) Handles Record_Settings.MouseLeave
        MsgText.Text = My.Resources.ForHelpWritten
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens a separate help window whose title joins two resource strings; the form stays open
        ' beside it.
        Dim fHelp As New frmHelp
        fHelp.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmTagtableFormat_TagtableFormat
        fHelp.RichTextBox1.Text = My.Resources.frmTagtableFormat_Help
        fHelp.Show()
    End Sub

    Private Sub Button_Traditional_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Traditional.CheckedChanged
        ' Switches to the Traditional layout's own file and reloads from it. InitializeForm clears
        ' MadeChanges, so unrecorded edits are dropped without a prompt.
        fName = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat
        Call InitializeForm()
        Cell1_Width.Enabled = True
    End Sub


    Private Sub Button_Virtual_CheckedChanged(sender As Object, e As EventArgs) Handles Button_LargeMargin.CheckedChanged
        ' Same as the Traditional handler, but for the file named by LGPTableFormat_VC, which
        ' InitializeForm creates with defaults if it does not exist.
        fName = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat_VC
        Call InitializeForm()
        Cell1_Width.Enabled = True
    End Sub

End Class
