' Loads, edits and saves the column widths of a lesson-block table, kept in a settings file that
' is read and written through wApp.System by file name, section and key. InitializeForm fills five
' Decimal fields and five spin controls from the file, writing defaults first when the file is
' missing. The ValueChanged handlers use those fields as the last accepted widths: a real change
' to one column moves a paired column by 0.1 the other way. Record_Settings writes the controls
' back. MadeChanges makes closing ask for confirmation, and two radio buttons switch which file is
' loaded.
Option Explicit On
Imports System.IO

Public Class frmLessonBlocks
    Dim ButtonBackground As Integer
    Dim NewBlockColor As String
    Dim BlockColorChanged As Boolean
    Dim docLayout, docBlock As String

    ''' <summary>
    ''' Each width field holds the last value accepted for its control. A handler acts only when the
    ''' control differs from its field, so a field set before its control's Value stops that handler
    ''' from cascading again.
    ''' </summary>
    Dim Cell1Width As Decimal
    Dim Cell2Width As Decimal
    Dim Cell3Width As Decimal
    Dim Cell2Width_Landscape As Decimal
    Dim Cell3Width_Landscape As Decimal
    ''' <summary>
    ''' Chooses the settings file. The radio-button handlers reassign it before reloading.
    ''' </summary>
    Dim fName As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat       'Reads LGP Lesson Blocks
    ''' <summary>
    ''' Set by any accepted width change or by a restore, and cleared by loading or recording.
    ''' </summary>
    Dim MadeChanges As Boolean = False

    Private Sub frmLessonBlocks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call InitializeForm()
    End Sub
    Private Sub InitializeForm()
        MsgText.Text = My.Resources.ForHelpWritten

        ' Writing the defaults first means the reads below find entries when the file is new.
        If File.Exists(fName) = False Then CreateTableFormatFile(fName)
        CheckBox_Vertical.Checked = CBool(wApp.System(fName, "Column 3", "Border"))
        ' A missing or non-numeric entry leaves the field unchanged: zero on first load, or the
        ' previous file's width after a switch.
        If IsNumeric(wApp.System(fName, "Column 1", "Width")) Then Cell1Width = CDec(wApp.System(fName, "Column 1", "Width"))
        If IsNumeric(wApp.System(fName, "Column 2", "3ColP")) Then Cell2Width = CDec(wApp.System(fName, "Column 2", "3ColP"))
        If IsNumeric(wApp.System(fName, "Column 3", "3ColP")) Then Cell3Width = CDec(wApp.System(fName, "Column 3", "3ColP"))
        If IsNumeric(wApp.System(fName, "Column 2", "3ColL")) Then Cell2Width_Landscape = CDec(wApp.System(fName, "Column 2", "3ColL"))
        If IsNumeric(wApp.System(fName, "Column 3", "3ColL")) Then Cell3Width_Landscape = CDec(wApp.System(fName, "Column 3", "3ColL"))

        Cell1_Width.Value = Cell1Width
        ' Each Maximum is set to the loaded width before Value, since Value must lie within
        ' Minimum..Maximum. A column therefore starts at its ceiling and can only grow when a
        ' neighbour shrinks.
        Cell2Portrait_Width.Maximum = Cell2Width
        Cell3Portrait_Width.Maximum = Cell3Width
        Cell2Landscape_Width.Maximum = Cell2Width_Landscape
        Cell3Landscape_Width.Maximum = Cell3Width_Landscape

        ' The fields already equal these values, so the ValueChanged handlers fire but find no
        ' difference and cascade nothing.
        Cell2Portrait_Width.Value = Cell2Width
        Cell3Portrait_Width.Value = Cell3Width
        Cell2Landscape_Width.Value = Cell2Width_Landscape
        Cell3Landscape_Width.Value = Cell3Width_Landscape
        ' A freshly loaded file counts as unedited, including after a reload from a radio button.
        MadeChanges = False
    End Sub
    Private Sub frmLessonBlocks_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If MadeChanges Then
            Dim Response As MsgBoxResult = MsgBox(My.Resources.frmTags_Closing, MsgBoxStyle.YesNoCancel, My.Resources.cMsg_Confirm)
            ' Both No and Cancel keep the form open. Only Yes lets it close, and nothing is saved
            ' here.
            If Response <> MsgBoxResult.Yes Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the default widths. In portrait, 1.2 + 4 + 2.1 and 1.2 + 6.1 both come to 7.3, the
    ''' total that Record_Settings also uses.
    ''' </summary>
    Private Sub CreateTableFormatFile(ByRef fName As String)
        wApp.System(fName, "Column 1", "Width") = 1.2
        wApp.System(fName, "Column 2", "2ColP") = 6.1
        wApp.System(fName, "Column 2", "3ColP") = 4
        wApp.System(fName, "Column 2", "3ColL") = 5.9
        wApp.System(fName, "Column 3", "3ColP") = 2.1
        wApp.System(fName, "Column 3", "3ColL") = 2.7
        wApp.System(fName, "Column 3", "Border") = "False"
    End Sub
    ''' <summary>
    ''' Narrowing column 1 widens column 2 by 0.1 in both portrait and landscape; widening it does
    ''' the reverse. If column 2 cannot move, Cell1Width keeps its old value.
    ''' </summary>
    Private Sub Cell1_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell1_Width.ValueChanged
        If Cell1Width <> Cell1_Width.Value Then
            If Cell1_Width.Value < Cell1Width Then
                ' The ceiling is raised first so the increment fits. Example: Cell1 1.2 to 1.1
                ' with Cell2 at 4.0 of Maximum 4.0 makes Maximum 4.1 and Cell2 4.1.
                If Cell2Width = Cell2Portrait_Width.Maximum Then Cell2Portrait_Width.Maximum = CDec(Cell2Portrait_Width.Maximum + 0.1)
                If Cell2Width < Cell2Portrait_Width.Maximum Then
                    ' The field is updated before the control, so Cell2Portrait_Width's handler
                    ' sees no difference and leaves column 3 alone.
                    Cell2Width = CDec(Cell2Width + 0.1)
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell1Width = Cell1_Width.Value
                End If
                If Cell2Width_Landscape = Cell2Landscape_Width.Maximum Then Cell2Landscape_Width.Maximum = CDec(Cell2Landscape_Width.Maximum + 0.1)
                If Cell2Width_Landscape < Cell2Landscape_Width.Maximum Then
                    Cell2Width_Landscape = CDec(Cell2Width_Landscape + 0.1)
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell1Width = Cell1_Width.Value
                End If

            Else
                ' Column 2 gives up width only while it is above its Minimum, so column 1 cannot
                ' grow past that point.
                If Cell2Width > Cell2Portrait_Width.Minimum Then
                    Cell2Width = CDec(Cell2Width - 0.1)
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell1Width = Cell1_Width.Value
                    ' The ceiling drops with the value, keeping the gap between Value and Maximum
                    ' unchanged.
                    Cell2Portrait_Width.Maximum = CDec(Cell2Portrait_Width.Maximum - 0.1)
                End If
                If Cell2Width_Landscape > Cell2Landscape_Width.Minimum Then
                    Cell2Width_Landscape = CDec(Cell2Width_Landscape - 0.1)
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell1Width = Cell1_Width.Value
                    Cell2Landscape_Width.Maximum = CDec(Cell2Landscape_Width.Maximum - 0.1)
                End If

            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Trades 0.1 between portrait columns 2 and 3. Example: Cell2 4.0 to 3.9 with Cell3 at 2.1 of
    ''' Maximum 2.1 raises Maximum to 2.2 and sets Cell3 to 2.2, so 1.2 + 3.9 + 2.2 still totals
    ''' 7.3.
    ''' </summary>
    Private Sub Cell2Portrait_Width_ValueChanged_1(sender As Object, e As EventArgs) Handles Cell2Portrait_Width.ValueChanged
        If Cell2Width <> Cell2Portrait_Width.Value Then
            ' The ceiling is raised before the direction is known. On the widening path the
            ' decrement below lowers it again, so Maximum ends where it began.
            If Cell3Width = Cell3Portrait_Width.Maximum Then Cell3Portrait_Width.Maximum = CDec(Cell3Portrait_Width.Maximum + 0.1)
            If Cell2Portrait_Width.Value < Cell2Width Then
                If Cell3Width < Cell3Portrait_Width.Maximum Then
                    Cell3Width = CDec(Cell3Width + 0.1)
                    Cell3Portrait_Width.Value = Cell3Width
                    Cell2Width = Cell2Portrait_Width.Value
                End If
            Else
                If Cell3Width > Cell3Portrait_Width.Minimum Then
                    Cell3Width = CDec(Cell3Width - 0.1)
                    Cell3Portrait_Width.Value = Cell3Width
                    Cell2Width = Cell2Portrait_Width.Value
                    Cell3Portrait_Width.Maximum = CDec(Cell3Portrait_Width.Maximum - 0.1)
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the column 2 handler, trading width back into portrait column 2.
    ''' </summary>
    Private Sub Cell3Portrait_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell3Portrait_Width.ValueChanged
        If Cell3Width <> Cell3Portrait_Width.Value Then

            If Cell2Width = Cell2Portrait_Width.Maximum Then Cell2Portrait_Width.Maximum = CDec(Cell2Portrait_Width.Maximum + 0.1)
            If Cell3Portrait_Width.Value < Cell3Width Then
                If Cell2Width < Cell2Portrait_Width.Maximum Then
                    Cell2Width = CDec(Cell2Width + 0.1)
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell3Width = Cell3Portrait_Width.Value
                End If
            Else
                If Cell2Width > Cell2Portrait_Width.Minimum Then
                    Cell2Width = CDec(Cell2Width - 0.1)
                    Cell2Portrait_Width.Value = Cell2Width
                    Cell3Width = Cell3Portrait_Width.Value
                    Cell2Portrait_Width.Maximum = CDec(Cell2Portrait_Width.Maximum - 0.1)
                End If
            End If
            MadeChanges = True
        End If
    End Sub
    ''' <summary>
    ''' Same exchange as the portrait pair, between landscape columns 2 and 3.
    ''' </summary>
    Private Sub Cell2Landscape_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell2Landscape_Width.ValueChanged
        If Cell2Width_Landscape <> Cell2Landscape_Width.Value Then
            If Cell3Width_Landscape = Cell3Landscape_Width.Maximum Then Cell3Landscape_Width.Maximum = CDec(Cell3Landscape_Width.Maximum + 0.1)
            If Cell2Landscape_Width.Value < Cell2Width_Landscape Then
                If Cell3Width_Landscape < Cell3Landscape_Width.Maximum Then
                    Cell3Width_Landscape = CDec(Cell3Width_Landscape + 0.1)
                    Cell3Landscape_Width.Value = Cell3Width_Landscape
                    Cell2Width_Landscape = Cell2Landscape_Width.Value
                End If
            Else
                If Cell3Width_Landscape > Cell3Landscape_Width.Minimum Then
                    Cell3Width_Landscape = CDec(Cell3Width_Landscape - 0.1)
                    Cell3Landscape_Width.Value = Cell3Width_Landscape
                    Cell2Width_Landscape = Cell2Landscape_Width.Value
                    Cell3Landscape_Width.Maximum = CDec(Cell3Landscape_Width.Maximum - 0.1)
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the landscape column 2 handler.
    ''' </summary>
    Private Sub Cell3Landscape_Width_ValueChanged(sender As Object, e As EventArgs) Handles Cell3Landscape_Width.ValueChanged
        If Cell3Width_Landscape <> Cell3Landscape_Width.Value Then
            If Cell2Width_Landscape = Cell2Landscape_Width.Maximum Then Cell2Landscape_Width.Maximum = CDec(Cell2Landscape_Width.Maximum + 0.1)
            If Cell3Landscape_Width.Value < Cell3Width_Landscape Then
                If Cell2Width_Landscape < Cell2Landscape_Width.Maximum Then
                    Cell2Width_Landscape = CDec(Cell2Width_Landscape + 0.1)
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell3Width_Landscape = Cell3Landscape_Width.Value
                End If
            Else
                If Cell2Width_Landscape > Cell2Landscape_Width.Minimum Then
                    Cell2Width_Landscape = CDec(Cell2Width_Landscape - 0.1)
                    Cell2Landscape_Width.Value = Cell2Width_Landscape
                    Cell3Width_Landscape = Cell3Landscape_Width.Value
                    Cell2Landscape_Width.Maximum = CDec(Cell2Landscape_Width.Maximum - 0.1)
                End If
            End If
            MadeChanges = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the limits and values to the defaults used by CreateTableFormatFile and sets every
    ''' Minimum to 1. Nothing is written to the file, and MadeChanges stays set until Record
    ''' Settings is clicked.
    ''' </summary>
    Private Sub Restore_Default_Settings_Click(sender As Object, e As EventArgs) Handles Restore_Default_Settings.Click
        CheckBox_Vertical.Checked = False
        Cell1_Width.Maximum = 1.2
        Cell1_Width.Minimum = 0.5
        Cell2Portrait_Width.Maximum = 4
        Cell3Portrait_Width.Maximum = 2.1
        Cell2Landscape_Width.Maximum = 5.9
        Cell3Landscape_Width.Maximum = 2.7
        Cell2Portrait_Width.Minimum = 1
        Cell3Portrait_Width.Minimum = 1
        Cell2Landscape_Width.Minimum = 1
        Cell3Landscape_Width.Minimum = 1

        ' Fields are filled from the new limits before the Values are set, so the handlers see no
        ' change.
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
        MadeChanges = True
    End Sub

    Private Sub Restore_Default_Settings_MouseHover(sender As Object, e As EventArgs) Handles Restore_Default_Settings.MouseHover
        MsgText.Text = "Restore Default Settings"
    End Sub

    Private Sub Restore_Default_Settings_MouseLeave(sender As Object, e As EventArgs) Handles Restore_Default_Settings.MouseLeave
        MsgText.Text = My.Resources.ForHelpWritten
    End Sub

    Private Sub Record_Settings_Click(sender As Object, e As EventArgs) Handles Record_Settings.Click
        ' The Boolean is stored here and read back with CBool in InitializeForm.
        wApp.System(fName, "Column 3", "Border") = CheckBox_Vertical.Checked
        wApp.System(fName, "Column 1", "Width") = Cell1_Width.Value
        ' Column 2 in the two-column portrait layout gets whatever is left of 7.3 after column 1.
        ' Example: column 1 at 1.2 gives 6.1, the default.
        Cell1Width = CDec(7.3 - Cell1_Width.Value)
        wApp.System(fName, "Column 2", "2ColP") = Cell1Width
        ' Restores the field to column 1's width, so later change checks compare against the
        ' control and not the derived value.
        Cell1Width = Cell1_Width.Value

        wApp.System(fName, "Column 2", "3ColP") = Cell2Portrait_Width.Value
        wApp.System(fName, "Column 2", "3ColL") = Cell2Landscape_Width.Value
        wApp.System(fName, "Column 3", "3ColP") = Cell3Portrait_Width.Value
        wApp.System(fName, "Column 3", "3ColL") = Cell3Landscape_Width.Value

        Beep()
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
        ' Clearing the flag after saving lets the form close without a prompt.
        MadeChanges = False
    End Sub

    Private Sub Record_Settings_MouseHover(sender As Object, e As EventArgs) Handles Record_Settings.MouseHover
        ' Hover text shown in the status label until the mouse leaves.
        MsgText.Text = "Record Custom Settings"
    End Sub

    Private Sub Record_Settings_MouseLeave(sender As Object, e As EventArgs) Handles Record_Settings.MouseLeave
        MsgText.Text = My.Resources.ForHelpWritten
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens the help window with Show, so it does not block this form, and each click opens
        ' another window.
        Dim frm As New frmHelp
        frm.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmLessonBlocks_LessonBlocks
        frm.RichTextBox1.Text = My.Resources.frmLessonBlocks_Help
        frm.Show()
    End Sub

    Private Sub Button_Traditional_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Traditional.CheckedChanged
        ' This handler runs on unchecking as well as checking. Reloading through InitializeForm
        ' drops unsaved edits without a prompt.
        fName = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat       'Reads LGP Lesson Blocks
        Call InitializeForm()
        Cell1_Width.Enabled = True
    End Sub

    Private Sub Button_Virtual_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Virtual.CheckedChanged
        ' Loads the second settings file and disables column 1, so that width cannot change in
        ' this mode.
        fName = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat_VC       'Reads LGP Lesson Blocks
        Call InitializeForm()
        Cell1_Width.Enabled = False
    End Sub

    Private Sub CheckBox_Vertical_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Vertical.CheckedChanged

    End Sub
End Class
