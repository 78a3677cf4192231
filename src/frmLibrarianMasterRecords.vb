' Adds, updates or removes one record row in a local registry workbook, a master registry
' workbook, or both, through Excel automation. Load attaches to Excel, looks up the workbooks
' chosen by the shared localOnly, masterOnly and bothLibs flags, and takes the mode from the form
' caption. Find must come first: FindMasterOk scans the active sheet, and only then is OK enabled.
' On an update or remove it also fills the boxes and records matched rows; on an add it confirms
' there is no match. OK rechecks duplicates for adds, writes or deletes rows through
' AddOrUpdateMaster or RemoveMaster, and saves. All sheet access goes through xApp.Cells or
' xApp.Rows, so the activated workbook decides which registry is read or changed, and the fields
' r, EndRow and rSaved carry row positions between these calls.
Imports Excel = Microsoft.Office.Interop.Excel


Public Class frmLibrarianMasterRecords
    ''' <summary>
    ''' Excel instance used for all cell access; Cells and Rows on it act on the active sheet of the
    ''' active workbook.
    ''' </summary>
    Dim xApp As Excel.Application
    Dim xRng As Excel.Range
    ''' <summary>
    ''' Set only when Load had to start Excel rather than attach to a running instance.
    ''' </summary>
    Dim newXL As Boolean = False
    ''' <summary>
    ''' Registry workbooks looked up by name in Load; only the ones the shared flags call for are
    ''' set.
    ''' </summary>
    Dim localReg As Excel.Workbook
    Dim masterReg As Excel.Workbook
    ''' <summary>
    ''' Row cursor shared by the search, write and delete methods; each resets it before use.
    ''' </summary>
    Dim r As Integer
    ''' <summary>
    ''' First empty row in column A after a scan, and also the row that AddOrUpdateMaster and
    ''' RemoveMaster act on.
    ''' </summary>
    Dim EndRow As Integer
    ''' <summary>
    ''' Row of the last match found by FindMasterOk.
    ''' </summary>
    Dim rSaved As Integer
    ''' <summary>
    ''' Shared flags set before the form is shown; the code treats them as alternatives, testing
    ''' localOnly and masterOnly before bothLibs.
    ''' </summary>
    Public Shared localOnly As Boolean = False
    Public Shared masterOnly As Boolean = False
    Public Shared bothLibs As Boolean = False
    ''' <summary>
    ''' Matched rows per workbook, kept apart because each search overwrites rSaved.
    ''' </summary>
    Dim localRow As Integer
    Dim masterRow As Integer
    Dim done As Boolean
    ''' <summary>
    ''' Mode flags set in Load from the caption; at most one becomes True.
    ''' </summary>
    Dim addRecord As Boolean
    Dim updateRecord As Boolean
    Dim removeRecord As Boolean
    ''' <summary>
    ''' Suffixes appended to the result message in Ok_Button_Click.
    ''' </summary>
    Dim addString As String = My.Resources.frmLibrarianMaster_Added
    Dim updateString As String = My.Resources.frmLibrarianMaster_Updated
    Dim removeString As String = My.Resources.frmLibrarianMaster_Removed

    ''' <summary>
    ''' Validates the entered keys before OK is enabled. For an add, FindMasterOk returning True
    ''' means no row matches; for an update or remove it means a row matched and the boxes now hold
    ''' that row's values.
    ''' </summary>
    Private Sub Find_Button_Click(sender As Object, e As EventArgs) Handles Find_Button.Click
        Try
            ' Activation matters because FindMasterOk reads through xApp.Cells, which targets
            ' whichever workbook is active.
            If localOnly Or bothLibs Then
                localReg.Activate()
            Else
                masterReg.Activate()
            End If
            If addRecord = True Then
                If localOnly = True Or masterOnly = True Then
                    If FindMasterOk() = True Then
                        Label1.Text = My.Resources.frmLibrarianMaster_NoMatchingRecord
                        Label1.ForeColor = Color.Blue
                        OK_Button.Enabled = True
                        Refresh()
                        Beep()
                    Else
                        Exit Sub
                    End If
                ElseIf bothLibs = True Then
                    ' The local workbook is searched first. A match there stops the add, and
                    ' Label2 is replaced with a local-duplicate note.
                    localReg.Activate()
                    If FindMasterOk() = True Then
                        masterReg.Activate()
                        If FindMasterOk() = True Then
                            Label1.Text = My.Resources.frmLibrarianMaster_NoMatchingRecord
                            Label1.ForeColor = Color.Blue
                            OK_Button.Enabled = True
                            Refresh()
                            Beep()
                        Else
                            Label2.Text = My.Resources.frmLibrarianMaster_DuplicateInMasterLibrary
                            Refresh()
                            Exit Sub
                        End If
                    Else
                        Label2.Text = My.Resources.frmLibrarianMaster_DuplicateInLocalLibrary
                        Refresh()
                        Exit Sub
                    End If
                End If
            End If
            If addRecord = False Then
                If localOnly = True Or masterOnly = True Then
                    If FindMasterOk() = True Then
                        If updateRecord = True Then
                            ' With one workbook, both row fields take the same match, so OK can
                            ' use either one.
                            localRow = rSaved
                            masterRow = rSaved
                            Label1.Text = My.Resources.frmLibrarianMaster_UpdateToApply
                        ElseIf removeRecord = True Then
                            localRow = rSaved
                            masterRow = rSaved
                            Label1.Text = My.Resources.frmLibrarianMaster_VerifyDelete
                        End If
                        Label1.ForeColor = Color.Blue
                        OK_Button.Enabled = True
                        Refresh()
                        Beep()
                    Else
                        Exit Sub
                    End If
                ElseIf bothLibs = True Then
                    localReg.Activate()
                    ' localRow must be stored before the master search, because that search
                    ' overwrites rSaved. The master search also reloads the boxes, so they end up
                    ' showing the master row's values.
                    If FindMasterOk() = True Then
                        localRow = rSaved
                        masterReg.Activate()
                        If FindMasterOk() = True Then
                            If updateRecord = True Then
                                masterRow = rSaved
                                Label1.Text = My.Resources.frmLibrarianMaster_UpdateToApply
                            ElseIf removeRecord = True Then
                                masterRow = rSaved
                                Label1.Text = My.Resources.frmLibrarianMaster_VerifyDelete
                            End If
                            Label1.ForeColor = Color.Blue
                            OK_Button.Enabled = True
                            Refresh()
                            Beep()
                        Else
                            ' Clears the second label after a failed match, leaving FindMasterOk's
                            ' not-found text in Label1.
                            Label2.Text = vbNullString
                            Refresh()
                            Exit Sub
                        End If
                    Else
                        Label2.Text = vbNullString
                        Refresh()
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_ClickFind" & vbCr & ex.Message, vbCritical, ThisAddIn.LGPVersion)
        End Try

    End Sub
    ''' <summary>
    ''' Applies the chosen action to each selected workbook and saves it; with both libraries the
    ''' local workbook is changed first, then the master.
    ''' </summary>
    Private Sub Ok_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            If localOnly = True Or bothLibs = True Then
                localReg.Activate()
            Else
                masterReg.Activate()
            End If


            If addRecord = True Then
                ' Repeats the duplicate check with exact matching on all four key boxes, since
                ' their text can change after Find.
                Dim duplicate As Boolean
                If localOnly = True Or masterOnly = True Then
                    duplicate = False
                    If DuplicateStillExists() = True Then
                        duplicate = True
                    End If
                ElseIf bothLibs = True Then
                    duplicate = False
                    ' The master is scanned first so its first empty row can be kept in masterRow.
                    ' The local scan runs last so that EndRow holds the local first empty row for
                    ' the write that follows while local is active. Example: master column A ends
                    ' at row 20 and local at row 12, so masterRow = 20, the local add goes to row
                    ' 12, and then EndRow = 20 for the master add.
                    masterReg.Activate()
                    If DuplicateStillExists() = True Then
                        duplicate = True
                    End If
                    masterRow = EndRow
                    localReg.Activate()
                    If DuplicateStillExists() = True Then
                        duplicate = True
                    End If
                End If
                ' A duplicate disables both buttons, so the form must be reopened to try again.
                If duplicate = True Then
                    Label1.Text = My.Resources.frmLibrarianMaster_DuplicateExists
                    Label2.Text = My.Resources.frmLibrarianMaster_StartOver
                    Label1.ForeColor = Color.Red
                    Label2.ForeColor = Color.Red
                    Refresh()
                    OK_Button.Enabled = False
                    Find_Button.Enabled = False
                    Beep()
                    Exit Sub
                End If
                ' For a single workbook, EndRow is still the first empty row from the scan that
                ' DuplicateStillExists just ran.
                AddOrUpdateMaster()
                xApp.ActiveWorkbook.Save()
                If bothLibs = True Then
                    EndRow = masterRow
                    masterReg.Activate()
                    AddOrUpdateMaster()
                    xApp.ActiveWorkbook.Save()
                End If
            ElseIf updateRecord = True Then
                ' Updates target the matched row recorded by Find, not a scanned empty row.
                If masterOnly = True Then
                    EndRow = masterRow
                Else
                    EndRow = localRow
                End If
                AddOrUpdateMaster()
                xApp.ActiveWorkbook.Save()
                If bothLibs = True Then
                    EndRow = masterRow
                    masterReg.Activate()
                    AddOrUpdateMaster()
                    xApp.ActiveWorkbook.Save()
                End If
            ElseIf removeRecord = True Then
                ' RemoveMaster deletes starting at EndRow.
                If masterOnly = True Then
                    EndRow = masterRow
                Else
                    EndRow = localRow
                End If
                RemoveMaster()
                xApp.ActiveWorkbook.Save()
                If bothLibs = True Then
                    EndRow = masterRow
                    masterReg.Activate()
                    RemoveMaster()
                    xApp.ActiveWorkbook.Save()
                End If
            End If
            ' After a success both action buttons are disabled, so one opening of the form makes
            ' at most one successful change.
            Cancel_Button.Text = My.Resources.cMsg_Close
            OK_Button.Enabled = False
            Find_Button.Enabled = False
            Label1.ForeColor = Color.Blue
            ' The message is built as the location text followed by the action suffix.
            If localOnly = True Then
                Label1.Text = My.Resources.frmLibrarianMaster_RecordLocal
            ElseIf masterOnly = True Then
                Label1.Text = My.Resources.frmLibrarianMaster_RecordMaster
            ElseIf bothLibs = True Then
                Label1.Text = My.Resources.frmLibrarianMaster_RecordBoth
            End If

            If addRecord = True Then
                Label1.Text = Label1.Text & addString
            ElseIf updateRecord = True Then
                Label1.Text = Label1.Text & updateString
            ElseIf removeRecord = True Then
                Label1.Text = Label1.Text & removeString
            End If
            Refresh()
            Beep()
        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_ClickOk" & vbCr & ex.Message, vbCritical, ThisAddIn.LGPVersion)
        End Try
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs)
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets the mode, connects to Excel, looks up the registry workbooks and picks the mode and
    ''' branding. A failure is only reported, which leaves the form open with some fields possibly
    ''' unset.
    ''' </summary>
    Private Sub frmLibrarianCreateMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reset on each load, because the mode is derived afresh from the caption below.
        addRecord = False                  '20170623
        updateRecord = False               '20170623
        removeRecord = False               '20170623

        Try
            ' Any running Excel process leads to attaching to the running instance through
            ' GetActiveObject; otherwise a new visible instance is started.
            If System.Diagnostics.Process.GetProcessesByName("EXCEL").Count Then
                xApp = Runtime.InteropServices.Marshal.GetActiveObject("Excel.Application")
                xApp.Visible = True
            Else
                xApp = New Excel.Application
                xApp.Visible = True
                newXL = True
            End If
            OK_Button.Enabled = False
            Label2.Text = My.Resources.frmLibrarianMaster_MasterName
            Label2.ForeColor = Color.Blue
            If localOnly = True Or bothLibs = True Then
                ' Workbooks(name) looks up an already open workbook, so the registry must be open
                ' in this Excel instance.
                localReg = xApp.Workbooks(ThisAddIn.LocalRegistry)
            End If
            If masterOnly = True Or bothLibs = True Then
                masterReg = xApp.Workbooks(ThisAddIn.MasterRegistry)
            End If


            ' The caption is tested for the Add, Update and Remove words in that order, and the
            ' first one contained sets the mode; a caption with none of them leaves all three
            ' flags False.
            If Me.Text.Contains(My.Resources.frmLibrarianMaster_Add) Then               '20160801
                addRecord = True
                OK_Button.Text = My.Resources.frmLibrarianMaster_Add
            ElseIf Me.Text.Contains(My.Resources.cMsg_Update) Then
                updateRecord = True
                OK_Button.Text = My.Resources.cMsg_Update
            ElseIf Me.Text.Contains(My.Resources.frmLibrarianMaster_Remove) Then
                removeRecord = True
                OK_Button.Text = My.Resources.frmLibrarianMaster_Remove
            End If

            ' Branding follows two document variables of the active document, tested in order,
            ' with a default when neither equals 1.
            If Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "PGProDoc") = 1 Then
                Icon = My.Resources.PROTurquoise1
                PictureBox1.Image = My.Resources.LGP_PGPTurquoise
            ElseIf Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "EGProDoc") = 1 Then
                Icon = My.Resources.PROBlue1
                PictureBox1.Image = My.Resources.LGP_LGPBlue
            Else
                Icon = My.Resources.PRORed1
                PictureBox1.Image = My.Resources.LGP_Plus_Small
            End If

        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_Load" & vbCr & ex.Message, vbCritical, ThisAddIn.LGPVersion)
        End Try

    End Sub
    ''' <summary>
    ''' Searches the active sheet for a record matching the key boxes and returns True when the
    ''' caller may proceed. For an add, that means no row matches; for an update or remove, a row
    ''' matches and has been loaded into the boxes. Otherwise it sets red messages, disables OK and
    ''' returns False; an exception is also reported and returns False.
    ''' </summary>
    Private Function FindMasterOk() As Boolean
        Dim found As Boolean = False
        Try
            Label1.Text = vbNullString
            Label2.Text = vbNullString
            ' Finds EndRow, the first empty cell in column A after row 1. Example: column A filled
            ' in rows 1 to 9 gives EndRow = 10. If A1 is empty the loop never runs and EndRow
            ' keeps its earlier value.
            r = 1
            xRng = xApp.Cells(r, 1)
            While xRng.Value <> Nothing
                r = r + 1
                xRng = xApp.Cells(r, 1)
                If xRng.Value = Nothing Then
                    EndRow = xRng.Row
                End If
            End While

            ' Records are searched from row 3 up to EndRow - 1, and only rows with "1" in column A
            ' count.
            r = 3
            done = False
            While done = False
                xRng = xApp.Cells(r, 1)
                ' Reaching EndRow with no match means success for an add; in other modes it ends
                ' the loop, and the not-found path follows.
                If r >= EndRow Then
                    done = True
                    If addRecord = True Then
                        found = True
                        Return found
                    End If
                ElseIf xRng.Value2 = "1" Then
                    xRng = xApp.Cells(r, 3)

                    ' Curriculum, subject and audience boxes left at the select-from-list prompt
                    ' match any value; the name must match exactly.
                    If CurriculumBox.Text = My.Resources.frmLibrarianAssoc_SelectFromList Or
                                   xRng.Value2 = CurriculumBox.Text Then                    '20241117
                        xRng = xApp.Cells(r, 4)
                        If SubjectBox.Text = My.Resources.frmLibrarianAssoc_SelectFromList Or
                                   xRng.Value2 = SubjectBox.Text Then                       '20241117
                            xRng = xApp.Cells(r, 5)                                         '20241117
                            If xRng.Value2 = NameBox.Text Then
                                xRng = xApp.Cells(r, 6)
                                If AudienceBox.Text = My.Resources.frmLibrarianAssoc_SelectFromList Or
                                   xRng.Value2 = AudienceBox.Text Then                      '20241117
                                    done = True
                                    rSaved = r
                                    ' For an add, a match is a duplicate, so done ends the loop
                                    ' without returning, and the duplicate messages below are
                                    ' shown.
                                    If addRecord = False Then
                                        ' Columns 3 to 22 map one to one onto the boxes, the same
                                        ' layout AddOrUpdateMaster writes.
                                        CurriculumBox.Text = xApp.Cells(r, 3).Value
                                        SubjectBox.Text = xApp.Cells(r, 4).Value
                                        NameBox.Text = xApp.Cells(r, 5).Value
                                        AudienceBox.Text = xApp.Cells(r, 6).Value
                                        KPI1Box.Text = xApp.Cells(r, 7).Value
                                        KPI2Box.Text = xApp.Cells(r, 8).Value
                                        KPI3Box.Text = xApp.Cells(r, 9).Value
                                        Meta1Box.Text = xApp.Cells(r, 10).Value
                                        Meta2Box.Text = xApp.Cells(r, 11).Value
                                        Meta3Box.Text = xApp.Cells(r, 12).Value
                                        TimeBox.Text = xApp.Cells(r, 13).Value
                                        CreditHoursBox.Text = xApp.Cells(r, 14).Value
                                        ClassSizeBox.Text = xApp.Cells(r, 15).Value
                                        DateBox.Text = xApp.Cells(r, 16).Value
                                        SummaryBox.Text = xApp.Cells(r, 17).Value
                                        GoalBox.Text = xApp.Cells(r, 18).Value
                                        PreAssignBox.Text = xApp.Cells(r, 19).Value
                                        PostAssignBox.Text = xApp.Cells(r, 20).Value
                                        PrePrecBox.Text = xApp.Cells(r, 21).Value
                                        SourceBox.Text = xApp.Cells(r, 22).Value
                                        found = True
                                        Return found
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                r = r + 1
            End While

            If addRecord = True Then
                Label1.Text = My.Resources.frmLibrarianMaster_ExactDuplicate
                Label2.Text = My.Resources.frmLibrarianMaster_ChangeDuplicate
            Else
                Label1.Text = My.Resources.frmLibrarianAssoc_MatchNotFound          '20160824
            End If
            Label1.ForeColor = Color.Red
            Label2.ForeColor = Color.Red
            OK_Button.Enabled = False

            Beep()

            found = False
        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_FindMasterOk" & vbCr & ex.Message, vbCritical, ThisAddIn.LGPVersion)
            found = False
        End Try
        Return found
    End Function
    ''' <summary>
    ''' Writes the box values into row EndRow of the active sheet, marking column A with "1" so the
    ''' searches treat the row as a record, then saves. Errors are shown and rethrown, so
    ''' Ok_Button_Click stops before reporting success.
    ''' </summary>
    Private Sub AddOrUpdateMaster()
        Try
            ' Writes over row EndRow. For an add it is the first empty row found by that sheet's scan;
            ' for an update it is the matched row set in Ok_Button_Click.
            r = EndRow
            xApp.Cells(r, 1).Value = "1"
            xApp.Cells(r, 2).Value = My.Resources.frmLibrarianMaster_Master
            xApp.Cells(r, 3).Value = CurriculumBox.Text
            xApp.Cells(r, 4).Value = SubjectBox.Text
            xApp.Cells(r, 5).Value = NameBox.Text
            xApp.Cells(r, 6).Value = AudienceBox.Text
            xApp.Cells(r, 7).Value = KPI1Box.Text
            xApp.Cells(r, 8).Value = KPI2Box.Text
            xApp.Cells(r, 9).Value = KPI3Box.Text
            xApp.Cells(r, 10).Value = Meta1Box.Text
            xApp.Cells(r, 11).Value = Meta2Box.Text
            xApp.Cells(r, 12).Value = Meta3Box.Text
            xApp.Cells(r, 13).Value = TimeBox.Text
            xApp.Cells(r, 14).Value = CreditHoursBox.Text
            xApp.Cells(r, 15).Value = ClassSizeBox.Text
            xApp.Cells(r, 16).Value = DateBox.Text
            xApp.Cells(r, 17).Value = SummaryBox.Text
            xApp.Cells(r, 18).Value = GoalBox.Text
            xApp.Cells(r, 19).Value = PreAssignBox.Text
            xApp.Cells(r, 20).Value = PostAssignBox.Text
            xApp.Cells(r, 21).Value = PrePrecBox.Text
            xApp.Cells(r, 22).Value = SourceBox.Text
            xApp.ActiveWorkbook.Save()
        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_AddOrUpdateMaster" & ex.Message, vbCritical, ThisAddIn.LGPVersion)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Deletes row EndRow and any following rows that belong to it, shifting the rest up, then
    ''' saves; errors are shown and rethrown.
    ''' </summary>
    Private Sub RemoveMaster()
        Dim less As String
        Dim xRng As Excel.Range
        Dim done As Boolean = False
        Try
            r = EndRow
            ' A row address such as "7:7" selects the whole row. It stays valid for every delete
            ' because the next row shifts into the same place.
            less = r.ToString & ":" & r.ToString
            xRng = xApp.Rows(less)
            xRng.Delete(Excel.XlDeleteShiftDirection.xlShiftUp)

            ' Keeps deleting while the row now at r has column A other than "1", empty or the
            ' record indicator text. Example: a record at row 7, rows 8 and 9 with other content
            ' in column A, and row 10 starting with "1" give three deletes, after which the former
            ' row 10 sits at row 7.
            While done = False
                xRng = xApp.Cells(r, 1)
                If xRng.Value2 = "1" Or xRng.Value2 = Nothing Or xRng.Value2 = My.Resources.frmLibrarianMaster_RecordIndicator Then
                    done = True
                Else
                    xRng = xApp.Rows(less)
                    xRng.Delete(Excel.XlDeleteShiftDirection.xlShiftUp)
                End If
            End While
            xApp.ActiveWorkbook.Save()
        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_RemoveMaster" & vbCr & ex.Message, vbCritical, ThisAddIn.LGPVersion)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Exact-match check of the four key boxes across rows 3 to EndRow of the active sheet, with no
    ''' select-from-list wildcard. It also leaves EndRow at that sheet's first empty row, which
    ''' Ok_Button_Click uses as the add target. An exception counts as a duplicate, which blocks the
    ''' add.
    ''' </summary>
    Private Function DuplicateStillExists() As Boolean
        Dim stillExists As Boolean = True
        Try
            Label1.Text = vbNullString
            Label2.Text = vbNullString
            r = 1
            xRng = xApp.Cells(r, 1)
            While xRng.Value <> Nothing
                r = r + 1
                xRng = xApp.Cells(r, 1)
                If xRng.Value = Nothing Then
                    EndRow = xRng.Row
                End If
            End While

            ' The bound includes EndRow itself; that row is empty in column A, so it never
            ' matches.
            For r = 3 To EndRow
                xRng = xApp.Cells(r, 1)
                If xRng.Value2 = "1" Then
                    xRng = xApp.Cells(r, 3)
                    If xRng.Value2 = CurriculumBox.Text Then
                        xRng = xApp.Cells(r, 4)
                        If xRng.Value2 = SubjectBox.Text Then
                            xRng = xApp.Cells(r, 5)
                            If xRng.Value2 = NameBox.Text Then
                                xRng = xApp.Cells(r, 6)
                                If xRng.Value2 = AudienceBox.Text Then
                                    stillExists = True
                                    Return stillExists
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            stillExists = False
        Catch ex As Exception
            MsgBox("frmLibrarianMasterRecords_DuplicateStillExists" & vbCr & ex.Message, vbCritical, ThisAddIn.LGPVersion)
            stillExists = True
        End Try
        Return stillExists
    End Function
    ''' <summary>
    ''' Releases a COM reference and then forces a garbage collection.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
End Class
