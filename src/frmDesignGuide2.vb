' Lets the user build a course outline of modules and lessons in a three-column grid (name, time,
' goal or objective), then hands the edited outline back through shared arrays. The grid can start
' from one of five stock template files, a custom text file, or an outline already held in
' dtOutline. The radio-button handlers fill Grid1 through ReadDesignFile, and the editing buttons
' rearrange rows. OK copies each row into dtOutline and dtObj and sets dtSelected, dtMLCnt,
' dtOBCnt and dtFirstLoad before closing. A row is a module when its name's first character code
' is above 32 and a lesson when it starts with a space, and every handler relies on that rule;
' Save writes the grid back in the pipe-separated format ReadDesignFile reads.
Imports vb = Microsoft.VisualBasic
Imports System.IO
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports Microsoft.Office.Tools.Word
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core

Public Class frmDesignGuide2
    ''' <summary>
    ''' Number of the template last loaded: 1 to 5 for the stock files, 99 for a custom file picked
    ''' by the user, and 0 until then; OK copies it into dtSelected.
    ''' </summary>
    Dim sSelected As Integer
    ''' <summary>
    ''' Form-level loop index shared by Load, OK and the D6 refresh path, so those loops must not
    ''' run inside one another.
    ''' </summary>
    Dim x As Integer
    Dim strName As String
    ''' <summary>
    ''' Running module counter that Save formats as the two-digit prefix on each module line.
    ''' </summary>
    Dim ModNum As Integer = 0
    Dim nbrRows As Integer = 0

    ''' <summary>
    ''' Which radio button is checked here decides the initial grid contents, because checking it
    ''' raises that button's CheckedChanged handler.
    ''' </summary>
    Private Sub frmDesignGuide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        MsgText.ForeColor = Color.Blue
            MsgText.Text = ""
            dtSelected = 0
            ' Outside a refresh, the shared arrays are wiped (1500 rows by 6 columns each) so
            ' nothing from an earlier outline leaks into the new one; template 3 is then loaded as
            ' the default.
            If RefreshConversion = False Then
                dtMLCnt = 0
                dtOBCnt = 0
                For x = 0 To 1499
                    dtObj(x, 0) = ""
                    dtObj(x, 1) = ""
                    dtObj(x, 2) = ""
                    dtObj(x, 3) = ""
                    dtObj(x, 4) = ""
                    dtObj(x, 5) = ""
                Next x
                For x = 0 To 1499
                    dtOutline(x, 0) = ""
                    dtOutline(x, 1) = ""
                    dtOutline(x, 2) = ""
                    dtOutline(x, 3) = ""
                    dtOutline(x, 4) = ""
                    dtOutline(x, 5) = ""
                Next x
                D3_Button.Checked = True
            Else
                ' In a refresh, D6 is checked first so its handler rebuilds the grid from
                ' dtOutline, and all six buttons are disabled afterwards so no template load can
                ' replace that outline.
                D6_Button.Checked = True
                D1_Button.Enabled = False
                D2_Button.Enabled = False
                D3_Button.Enabled = False
                D4_Button.Enabled = False
                D5_Button.Enabled = False
                D6_Button.Enabled = False
            End If

            ' With the objective block preference on, column 2 holds lesson objectives and module
            ' goals, so its header is renamed to match.
            If ThisAddIn.uPrefObjBlock = True Then
                Grid1.Columns(2).HeaderCell.Value = "    Goals and Objectives"
            End If

            OK_Button.Focus()
    End Sub
    ''' <summary>
    ''' Validates the grid, then converts each row into the shared arrays that later code reads; the
    ''' form closes with OK only when every check passes.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        ' At least one module and one lesson means at least two rows.
        If Grid1.Rows.Count < 2 Then
            MsgText.Text = "The design template outline must have at least 1 module and 1 lesson."
            MsgText.ForeColor = Color.Red
            Beep()
            Exit Sub
        End If
        ' The first row must be a module, because a name starting with a space is a lesson.
        If vb.Left(Grid1.Rows(0).Cells(0).Value, 1) = " " Then
            MsgText.Text = "The design template outline must start with a left aligned module name."
            MsgText.ForeColor = Color.Red
            Beep()
            Exit Sub
        End If

        'Check for empty cells. Return if an empty cell is found.
        Grid1.SelectAll()
        ' SelectAll is needed because the loop walks SelectedRows; the selection is cleared again
        ' only on failure.
        For Each row As DataGridViewRow In Grid1.SelectedRows
            If row.Cells(0).Value = vbNullString Then
                MsgText.Text = "The design template outline cannot contain empty module or lesson names."
                MsgText.ForeColor = Color.Red
                Beep()
                Grid1.ClearSelection()
                Exit Sub
            End If
        Next

        ' The row count is stored in both dtMLCnt and dtOBCnt, so dtOutline and dtObj use the same
        ' row index for the same grid row.
        dtSelected = sSelected
        dtMLCnt = Grid1.Rows.Count
        dtOBCnt = Grid1.Rows.Count
        If dtMLCnt > 0 Then
            For x = 0 To Grid1.Rows.Count - 1
                strName = Grid1.Rows(x).Cells(0).Value
                ' Module branch: dtOutline gets the trimmed name marked "M", and dtObj row x gets
                ' the goal in column 0, also marked "M". A goal still showing the "{Module Goal"
                ' placeholder is stored as empty text.
                If Asc(strName.Chars(0)) > 32 Then
                    strName = Trim(strName)
                    dtOutline(x, 0) = strName
                    dtOutline(x, 1) = "M"
                    strName = Grid1.Rows(x).Cells(2).Value
                    strName = Trim(strName)
                    If strName.StartsWith("{Module Goal") = True Then strName = ""
                    dtObj(x, 0) = strName
                    dtObj(x, 1) = "M"
                Else
                    strName = Trim(strName)
                    dtOutline(x, 0) = strName
                    dtOutline(x, 1) = ""
                    strName = Grid1.Rows(x).Cells(1).Value
                    strName = Trim(strName)
                    If IsNumeric(strName) = False Then strName = 0
                    dtObj(x, 0) = strName
                    dtObj(x, 1) = "L"
                    ' Errors are ignored while the objective cell is read, so a problem in column
                    ' 2 leaves dtObj(x, 2) unchanged instead of stopping the conversion; normal
                    ' error handling is restored right after.
                    On Error Resume Next
                    If Grid1.Rows(x).Cells(2).Value = vbNullString Then
                        dtObj(x, 2) = ""
                    Else
                        strName = Grid1.Rows(x).Cells(2).Value
                        If strName.StartsWith("{Lesson Objective}") Then
                            strName = ""
                        End If
                        dtObj(x, 2) = strName
                    End If
                    On Error GoTo 0
                End If
            Next x
        End If
        ' Signals to the code that reads these arrays that a fresh outline has just been produced.
        dtFirstLoad = True

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Cancelling does not keep the user's edits: the shared arrays are reset to a minimal outline
    ''' of one "New Module" and one "New Lesson" with time 0, and both counts are set to 2.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        dtOutline(0, 0) = "New Module"
        dtOutline(0, 1) = "M"
        dtObj(0, 0) = ""
        dtObj(0, 1) = "M"
        dtOutline(1, 0) = "New Lesson"
        dtOutline(1, 1) = ""
        dtObj(1, 0) = 0
        dtObj(1, 1) = ""
        dtSelected = 0
        dtMLCnt = 2
        dtOBCnt = 2
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub
    ''' <summary>
    ''' Opens the same non-modal help window as the Help button.
    ''' </summary>
    Private Sub LGProLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LGProLogo.Click
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        Dim dlgHelp As New frmHelp()
            dlgHelp.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmDesignGuide_Name
            dlgHelp.RichTextBox1.Text = My.Resources.frmDesignGuide_Help
            dlgHelp.Show()
    End Sub
    ''' <summary>
    ''' After the name column is edited, the row is recoloured to match its kind; dark gray marks a
    ''' cell that does not apply to that row kind, and such a cell is also cleared.
    ''' </summary>
    Private Sub Grid1_CellContentChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Grid1.CellEndEdit
        If Not Grid1.CurrentCell.Value = vbNullString Then
            If Grid1.CurrentCell.ColumnIndex = 0 Then
                strName = Grid1.CurrentCell.Value
                ' Module: the time cell is grayed and emptied, and the goal cell is made editable.
                If Asc(strName.Chars(0)) > 32 Then
                    Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(1).Style.BackColor = Color.DarkGray
                    Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(2).Style.BackColor = Color.White
                    Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(1).Value = Nothing
                Else
                    Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(1).Style.BackColor = Color.White
                    ' Lesson: the objective cell is grayed and cleared unless the objective block
                    ' preference is on. When it is on, the cell is reset to the "{Lesson
                    ' Objective}" placeholder, which replaces any text it held.
                    If ThisAddIn.uPrefObjBlock = False Then
                        Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(2).Style.BackColor = Color.DarkGray
                        Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(2).Value = Nothing
                    Else
                        Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(2).Style.BackColor = Color.White
                            Grid1.Rows(Grid1.CurrentCell.RowIndex).Cells(2).Value = "{Lesson Objective}"
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Appends one grid row per non-blank line of the open file, leaving the file open for the
    ''' caller to close. A line whose first two characters are numeric is a module ("01Intro|Goal"
    ''' becomes module "Intro" with goal "Goal"). Any other line is a lesson ("Basics|15|Know X"
    ''' becomes "    Basics", time 15, objective "Know X").
    ''' </summary>
    Private Function ReadDesignFile(ByRef FileNum As Integer) As Boolean
        Dim strOneLine As String
        Dim arr() As String

        Do Until EOF(FileNum)
            strOneLine = LineInput(FileNum)
            ' A blank line is skipped, and a line without a "|" gets an empty second field.
            If strOneLine = "" Then Continue Do
            arr = Split(strOneLine, "|")
            ' Appending a "|" guarantees arr(1) exists; for "Basics" this gives "Basics" and "",
            ' and the empty time then becomes 10.
            If UBound(arr) < 1 Then arr = Split(strOneLine & "|", "|")
            If IsNumeric(vb.Left(arr(0), 2)) = True Then
                ' The two-digit number prefix is stripped, so module numbers in the file are never
                ' kept; modules are numbered again when saved.
                arr(0) = vb.Right(arr(0), Len(arr(0)) - 2)
                If Grid1.Rows.Count = 0 Then
                    Grid1.Rows.Add()
                    Grid1.Rows(0).Cells(0).Value = arr(0)
                    Grid1.Rows(0).Cells(2).Value = arr(1)
                    Grid1.Rows(0).Cells(1).Style.BackColor = Color.DarkGray
                Else
                    Grid1.Rows.Add()
                    Grid1.Rows(Grid1.Rows.Count - 1).Cells(0).Value = arr(0)
                    Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Value = arr(1)
                    Grid1.Rows(Grid1.Rows.Count - 1).Cells(1).Style.BackColor = Color.DarkGray
                End If
            Else
                Grid1.Rows.Add()
                ' Four leading spaces make the row a lesson under the first-character rule used by
                ' OK, Save and the edit handler.
                Grid1.Rows(Grid1.Rows.Count - 1).Cells(0).Value = "    " & arr(0)
                If IsNumeric(arr(1)) Then
                    Grid1.Rows(Grid1.Rows.Count - 1).Cells(1).Value = arr(1)
                Else
                    Grid1.Rows(Grid1.Rows.Count - 1).Cells(1).Value = 10
                End If
                If ThisAddIn.uPrefObjBlock = False Then
                    Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Style.BackColor = Color.DarkGray
                Else
                    ' Only a line with exactly three fields supplies an objective; with two fields
                    ' the placeholder is shown.
                    If arr.Length = 3 Then
                        Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Value = arr(2)
                    Else
                        Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Value = "{Lesson Objective}"
                    End If
                End If

            End If

        Loop
        Return True
    End Function

    ''' <summary>
    ''' Each stock-template handler only acts on the button becoming checked, not on the one being
    ''' unchecked. It clears the grid, loads that template file from the LGPUserInterface folder,
    ''' and records the template number. D2 to D5 repeat this pattern with their own file and
    ''' number.
    ''' </summary>
    Private Sub D1_Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D1_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        If D1_Button.Checked = True Then
            ClearDataGrid()
            ' FreeFile gives an unused file number, so the file can be opened with the legacy VB
            ' file functions ReadDesignFile expects.
            Dim filenum As Integer = FreeFile()
            FileOpen(filenum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD01a, OpenMode.Input)
            ReadDesignFile(filenum)
            FileClose(filenum)
            sSelected = 1
        End If
    End Sub
    Private Sub D2_Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D2_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        If D2_Button.Checked = True Then
            ClearDataGrid()
            Dim filenum As Integer = FreeFile()
            FileOpen(filenum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD02a, OpenMode.Input)
            ReadDesignFile(filenum)
            FileClose(filenum)
            sSelected = 2
        End If
    End Sub
    Private Sub D3_Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D3_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        If D3_Button.Checked = True Then
            ClearDataGrid()
            Dim filenum As Integer = FreeFile()
            FileOpen(filenum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD03a, OpenMode.Input)
            ReadDesignFile(filenum)
            FileClose(filenum)
            sSelected = 3
        End If
    End Sub
    Private Sub D4_Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D4_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        If D4_Button.Checked = True Then
            ClearDataGrid()
            Dim filenum As Integer = FreeFile()
            FileOpen(filenum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD04a, OpenMode.Input)
            ReadDesignFile(filenum)
            FileClose(filenum)
            sSelected = 4
        End If
    End Sub
    Private Sub D5_Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D5_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        If D5_Button.Checked = True Then
            ClearDataGrid()
            Dim filenum As Integer = FreeFile()
            FileOpen(filenum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD05a, OpenMode.Input)
            ReadDesignFile(filenum)
            FileClose(filenum)
            sSelected = 5
        End If
    End Sub
    ''' <summary>
    ''' D6 has two modes: normally it asks the user for a custom .txt template, but during a refresh
    ''' it rebuilds the grid from the outline already in dtOutline.
    ''' </summary>
    Private Sub D6_Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D6_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        If D6_Button.Checked = True Then
            Dim filename As String
            Dim filenum As Integer
            ClearDataGrid()
            If RefreshConversion = False Then
                ' TopMost is turned off while Word's file picker is open so the picker can appear
                ' above this form, then turned back on in both outcomes.
                Me.TopMost = False
                Dim dlg As Microsoft.Office.Core.FileDialog
                dlg = wApp.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
                dlg.Title = "Select Your Custom Design Template"
                dlg.InitialFileName = ThisAddIn.LGPUserInterface & "MY\"
                dlg.Filters.Clear()
                dlg.AllowMultiSelect = False
                dlg.Filters.Add("Text Files", "*.txt", 1)
                ' Show returns 0 when the picker is cancelled; the grid has already been cleared,
                ' so a cancel leaves it empty.
                If dlg.Show = 0 Then
                    Me.TopMost = True
                    dlg.Filters.Clear()
                    Exit Sub
                Else
                    dlg.Filters.Clear()
                    Me.TopMost = True
                    filenum = FreeFile()
                    ' SelectedItems is one-based, and multi-select is off, so item 1 is the only
                    ' chosen file.
                    FileOpen(filenum, dlg.SelectedItems(1), OpenMode.Input)
                    ReadDesignFile(filenum)
                    FileClose(filenum)
                    sSelected = 99
                End If
                dlg = Nothing
            Else
                Dim rtype As String
                Dim index As Integer = 0

                ' The first outline row always becomes a module with the "{Module Goal}"
                ' placeholder. Each later row becomes a lesson only when its mark is "L"; any
                ' other mark makes it a module.
                For x = 0 To dtMLCnt - 1
                    If Grid1.Rows.Count = 0 Then
                        Grid1.Rows.Add()
                        Grid1.Rows(0).Cells(0).Value = dtOutline(x, 0)
                        Grid1.Rows(0).Cells(2).Value = "{Module Goal}"
                        Grid1.Rows(0).Cells(1).Style.BackColor = Color.DarkGray
                    Else
                        Grid1.Rows.Add()
                        rtype = dtOutline(x, 1)
                        If rtype = "L" Then
                            Grid1.Rows(Grid1.Rows.Count - 1).Cells(0).Value = "    " & dtOutline(x, 0)
                            If ThisAddIn.uPrefObjBlock = False Then
                                Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Style.BackColor = Color.DarkGray
                            Else
                                Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Value = "{Lesson Objective}"
                            End If
                        Else
                            Grid1.Rows(Grid1.Rows.Count - 1).Cells(0).Value = dtOutline(x, 0)
                            Grid1.Rows(Grid1.Rows.Count - 1).Cells(2).Value = "{Module Goal}"
                            Grid1.Rows(Grid1.Rows.Count - 1).Cells(1).Style.BackColor = Color.DarkGray
                        End If
                    End If
                Next

                ' The shared arrays are wiped only after every row has been copied into the grid,
                ' so OK must run to fill them again from the grid.
                For x = 0 To 1499
                    dtObj(x, 0) = ""
                    dtObj(x, 1) = ""
                    dtObj(x, 2) = ""
                    dtObj(x, 3) = ""
                    dtObj(x, 4) = ""
                    dtObj(x, 5) = ""
                Next x
                For x = 0 To 1499
                    dtOutline(x, 0) = ""
                    dtOutline(x, 1) = ""
                    dtOutline(x, 2) = ""
                    dtOutline(x, 3) = ""
                    dtOutline(x, 4) = ""
                    dtOutline(x, 5) = ""
                Next x
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes every row through the selection. The first exception ends the loop silently, so any
    ''' rows not yet removed stay in the grid.
    ''' </summary>
    Private Sub ClearDataGrid()
        Try
            Grid1.SelectAll()
            For Each row As DataGridViewRow In Grid1.SelectedRows
                Grid1.Rows.Remove(row)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Moves the current row by i places (-1 up, +1 down) by removing it and inserting it again.
    ''' The current cell is then set to the same column on the moved row so the next move acts on
    ''' it. A target index out of range raises an exception, which is swallowed and leaves the grid
    ''' as it was after the remove.
    ''' </summary>
    Private Sub MoveRow(ByVal i As Integer)
        Try
            If Grid1.SelectedCells.Count > 0 Then
                Dim iRowIndex As Integer = Grid1.CurrentCell.RowIndex
                Dim iColIndex As Integer = Grid1.CurrentCell.ColumnIndex
                Dim sRow As DataGridViewRow = Grid1.CurrentRow
                Grid1.Rows.Remove(sRow)
                Grid1.Rows.Insert(iRowIndex + i, sRow)
                Grid1.CurrentCell = Grid1(iColIndex, iRowIndex + i)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each selected row triggers one move of the current row, as long as it is not already at the
    ''' top.
    ''' </summary>
    Private Sub UpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUp.Click
        MsgText.Text = ""
        Grid1.CurrentRow.Selected = True
        For Each row As DataGridViewRow In Grid1.SelectedRows
            If Grid1.CurrentCell.RowIndex > 0 Then
                MoveRow(-1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirror of the up handler: one move down per selected row while the current row is above the
    ''' last row.
    ''' </summary>
    Private Sub DownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDown.Click
        MsgText.Text = ""
        Grid1.CurrentRow.Selected = True
        For Each row As DataGridViewRow In Grid1.SelectedRows
            If Grid1.CurrentCell.RowIndex < Grid1.Rows.Count - 1 Then
                MoveRow(1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Inserts an empty row below the current one; the user types a name and the edit handler
    ''' colours the row by its indentation.
    ''' </summary>
    Private Sub BtnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInsert.Click
        MsgText.Text = ""
        Grid1.Rows.Insert(Grid1.CurrentCell.RowIndex + 1)
    End Sub

    ''' <summary>
    ''' Removes all selected rows, falling back to the current row when nothing is selected.
    ''' </summary>
    Private Sub BtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemove.Click
        MsgText.Text = ""
        If Grid1.SelectedRows.Count = 0 Then Grid1.CurrentRow.Selected = True
        For Each row As DataGridViewRow In Grid1.SelectedRows
            Grid1.Rows.Remove(row)
        Next
    End Sub
    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Button.Click
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        Dim dlgHelp As New frmHelp()
            dlgHelp.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmDesignGuide_Name
            dlgHelp.RichTextBox1.Text = My.Resources.frmDesignGuide_Help
            dlgHelp.Show()
    End Sub
    ''' <summary>
    ''' Writes the grid to a user-named .txt file in the MY folder under LGPUserInterface, using the
    ''' layout ReadDesignFile reads back.
    ''' </summary>
    Private Sub LGProSave_Click(sender As System.Object, e As System.EventArgs) Handles LGProSave.Click
        Grid1.SelectAll()
        For Each row As DataGridViewRow In Grid1.SelectedRows
            If row.Cells(0).Value = vbNullString Then
                MsgText.Text = "The design template outline cannot contain empty module or lesson names."
                MsgText.ForeColor = Color.Red
                Beep()
                Grid1.ClearSelection()
                Exit Sub
            End If
        Next
        Dim strModule As String = Nothing
        Dim strTime As String = Nothing
        Dim strGoal As String = Nothing
        Dim strRecord As String = Nothing

        ' The CustomTemplate document variable, or uPrefCollectionFile when it is empty, names the
        ' folder under LGPMasters that holds the empty work file copied into place first.
        Dim strCustomTemplateVar As String = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If strCustomTemplateVar = vbNullString Then strCustomTemplateVar = ThisAddIn.uPrefCollectionFile
        Dim strEmptyDesign As String

        strEmptyDesign = ThisAddIn.LGPMasters & strCustomTemplateVar & "\TemplateDesign_EmptyWorkFile.txt"

        Dim txtName As String
        Dim FullTxtPath As String
        Dim nameExists As Boolean = False

            MsgText.Text = "Saving a Customized Templated"
            MsgText.ForeColor = Color.Blue
        ' Keeps asking for a name until a new name is given or the user agrees to overwrite.
        ' Answering No to the overwrite prompt asks again, and an empty or cancelled InputBox
        ' leaves without saving.
        Do Until nameExists = True
            Me.TopMost = False
            txtName = InputBox("Give the custom template a unique file name.", "Custom Guidebook Design Template")
            If txtName = vbNullString Then
                Me.TopMost = True
                Exit Sub
            End If
            ' ".txt" is appended when missing, so "Course" and "Course.txt" name the same file.
            If txtName.EndsWith(".txt") = False Then txtName = txtName & ".txt"
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "MY\" & txtName) = True Then
                Dim mbResponse = MsgBox(txtName & vbCr & "Already exists." & vbCr & "Do you want to overwrite it?", MsgBoxStyle.YesNo, ThisAddIn.LGPVersion)
                If mbResponse = MsgBoxResult.No Then
                Else
                    ' User chose Yes. overwrite the existing file with a fresh one
                    FileIO.FileSystem.CopyFile(strEmptyDesign, ThisAddIn.LGPUserInterface & "MY\" & txtName, True)
                    nameExists = True
                End If

            Else
                FileIO.FileSystem.CopyFile(strEmptyDesign, ThisAddIn.LGPUserInterface & "MY\" & txtName)
                nameExists = True
            End If
        Loop

        FullTxtPath = ThisAddIn.LGPUserInterface & "MY\" & txtName
        Dim FILE_NAME As String = FullTxtPath

        ' StreamWriter opened on a path replaces the file's contents, so the copied work file is
        ' fully overwritten by the grid rows.
        Dim objWriter As New System.IO.StreamWriter(FILE_NAME)

            For y As Integer = 0 To Grid1.Rows.Count - 1
                strModule = Grid1.Rows(y).Cells(0).Value
                strTime = Grid1.Rows(y).Cells(1).Value
                strGoal = Grid1.Rows(y).Cells(2).Value
                ' Module rows are written as prefix, name, "|", goal; with ModNum at 3 and module
                ' "Safety", the line starts "03Safety|". Lesson rows are trimmed and written as
                ' name|time|objective, so the leading spaces are dropped and come back on reading.
                If Asc(strModule.Chars(0)) > 32 Then
                    ModNum = ModNum + 1
                    strRecord = Format(ModNum, "00")
                    objWriter.WriteLine(strRecord & strModule & "|" & strGoal)
                Else
                    strModule = Trim(strModule)
                    strTime = Trim(strTime)
                    strGoal = Trim(strGoal)
                    objWriter.WriteLine(strModule & "|" & strTime & "|" & strGoal)
                End If

            Next
            ' The writer is closed before the success message so the file is complete when the
            ' user is told it was created.
            objWriter.Close()

        Me.TopMost = True
        MsgText.Text = "Custom template: " & txtName & " created."
        MsgText.ForeColor = Color.Blue
        MsgBox(My.Resources.cMsg_ActionSuccessful)

    End Sub
End Class
