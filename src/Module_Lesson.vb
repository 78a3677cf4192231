Imports Word = Microsoft.Office.Interop.Word

Module Module_Lesson

    Public Function FormatModulePage(ByRef doc As Microsoft.Office.Interop.Word.Document, ByRef mName As String, ByRef mGoal As String) As Boolean
        ' *************************************************************
        '
        '   FormatModulePage()
        '
        '   Purpose:    Inserts the template for a Module page
        '
        '   In:         doc - the destination document
        '
        '               Module Name
        '               Module Goal
        '
        '   Returns:    True/False for success
        '
        '   Requires:   A selection in the document marking the
        '               insertion point for the Module
        '
        ' *************************************************************
        Dim rRow As Object
        Dim rCell1 As Microsoft.Office.Interop.Word.Range
        Dim rCell2 As Microsoft.Office.Interop.Word.Range
        Dim aStyle As Microsoft.Office.Interop.Word.Style
        Dim r1 As Microsoft.Office.Interop.Word.Find

        Dim sNewName As String
        ' Errors from any step are skipped and execution moves to the next statement; the
        ' function returns False when any step has failed.
        On Error Resume Next

        ' mName is ByRef, so the caller's empty name also becomes "New Module"; this default is
        ' also what picks the "New " table title below.
        If mName = vbNullString Then mName = "New Module"

        ' Replace the name of the Module
        r1 = wApp.Selection.Find
        With r1
            .ClearFormatting()
            .Text = My.Resources.mod_ModuleLesson_NewModule
            ' Searches backward from the selection without wrapping, so the placeholder must sit
            ' before the insertion point; Execute moves the selection onto the match, which is
            ' overwritten only when the placeholder is found.
            .Forward = False
            .Wrap = Word.WdFindWrap.wdFindStop
            .Format = False
            If .Execute() Then wApp.Selection.Text = mName
        End With
        r1 = Nothing

        ' Exit now as it is not SyvaTec
        If Not TypeLeader Then Return (Err.Number = 0)

        ' Move into the table
        wApp.Selection.Move(Unit:=Word.WdUnits.wdTable, Count:=1)
        With wApp.Selection.Tables(1).Range
            .Columns(1).Width = wApp.InchesToPoints(CType(Cell1Width, Single))
            ' The two columns always total 7.3 inches, e.g. Cell1Width 1.2 gives 6.1 inches for
            ' the second column.
            .Columns(2).Width = wApp.InchesToPoints(7.3 - CType(Cell1Width, Double))
            ' Table and shape titles are set only when the version string compares at or above
            ' "14.0".
            If wApp.Version >= "14.0" Then
                If mName = "New Module" Then
                    .Tables(1).Title = ("New " & wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                            "Content Blocks", "ClkNewModule"))
                Else
                    .Tables(1).Title = (mName & " " & wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                            "Content Blocks", "ClkNewModule"))
                End If
            End If

            ' Add the icons
            For Each rRow In .Rows
                ' The first cell's style decides which icon the row gets; rows with any other
                ' style are left unchanged.
                rCell1 = rRow.Cells(1).Range
                aStyle = rCell1.Style
                Select Case CType(aStyle, Word.Style).NameLocal
                    Case "zLGPIconPurpose"
                        ' The old icon's range is deleted and the new picture added in its place,
                        ' so the icon keeps its position in the cell.
                        rCell1 = rCell1.InlineShapes(1).Range
                        rCell1.Delete()
                        With rCell1.InlineShapes
                            .AddPicture(GetBlockIconFile("zLGPIconPurpose", sNewName))
                        End With
                        ' When GetBlockIconFile leaves a name in sNewName, that file in the user
                        ' temp folder is deleted once the picture is in the document.
                        If sNewName <> "" Then Kill(ThisAddIn.LGPUserTempDir & sNewName)
                        ' The cell range is read again from a fixed row index, so this code
                        ' expects the Purpose icon in row 1. Likewise Time is in row 2, Process in
                        ' row 3, Materials in row 4 and References in row 5.
                        rCell1 = .Rows(1).Cells(1).Range
                        ' Alternative text is the shared description prefix plus the resource
                        ' string keyed by the style name.
                        rCell1.InlineShapes(1).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString("zLGPIconPurpose")
                        If wApp.Version >= "14.0" Then
                            rCell1.Cells(1).Range.InlineShapes(1).Title = wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                                "Content Blocks", "ClkModuleGoal")
                        End If

                        ' Add the module goal text if provided
                        If mGoal <> vbNullString Then
                            rCell2 = rCell1.Rows(1).Cells(2).Range
                            ' The goal is written only when the second cell holds a field. The
                            ' first field is selected, deleted and replaced by typed text, which
                            ' leaves the selection in that cell.
                            If rCell2.Fields.Count > 0 Then
                                rCell2.Fields(1).Select()
                                wApp.Selection.Delete()
                                wApp.Selection.TypeText(mGoal)
                            End If
                        End If

                    Case "zLGPIconTime"
                        rCell1 = rCell1.InlineShapes(1).Range
                        rCell1.Delete()
                        With rCell1.InlineShapes
                            .AddPicture(GetBlockIconFile("zLGPIconTime", sNewName))
                        End With
                        If sNewName <> "" Then Kill(ThisAddIn.LGPUserTempDir & sNewName)
                        rCell1 = .Rows(2).Cells(1).Range
                        rCell1.InlineShapes(1).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString("zLGPIconTime")
                        If wApp.Version >= "14.0" Then
                            rCell1.Cells(1).Range.InlineShapes(1).Title = wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                                "Content Blocks", "ClkModuleTime")
                        End If
                    Case "zLGPIconProcess"
                        rCell1 = rCell1.InlineShapes(1).Range
                        rCell1.Delete()
                        With rCell1.InlineShapes
                            .AddPicture(GetBlockIconFile("zLGPIconProcess", sNewName))
                        End With
                        If sNewName <> "" Then Kill(ThisAddIn.LGPUserTempDir & sNewName)
                        rCell1 = .Rows(3).Cells(1).Range
                        rCell1.InlineShapes(1).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString("zLGPIconProcess")
                        If wApp.Version >= "14.0" Then
                            rCell1.Cells(1).Range.InlineShapes(1).Title = wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                                "Content Blocks", "ClkModuleProcess")
                        End If
                    Case "zLGPIconMaterials"
                        rCell1 = rCell1.InlineShapes(1).Range
                        rCell1.Delete()
                        With rCell1.InlineShapes
                            .AddPicture(GetBlockIconFile("zLGPIconMaterials", sNewName))
                        End With
                        If sNewName <> "" Then Kill(ThisAddIn.LGPUserTempDir & sNewName)
                        rCell1 = .Rows(4).Cells(1).Range
                        rCell1.InlineShapes(1).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString("zLGPIconMaterials")
                        If wApp.Version >= "14.0" Then
                            rCell1.Cells(1).Range.InlineShapes(1).Title = wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                                "Content Blocks", "ClkModuleMaterials")
                        End If
                    Case "zLGPIconReferences"
                        rCell1 = rCell1.InlineShapes(1).Range
                        rCell1.Delete()
                        With rCell1.InlineShapes
                            .AddPicture(GetBlockIconFile("zLGPIconReferences", sNewName))
                        End With
                        If sNewName <> "" Then Kill(ThisAddIn.LGPUserTempDir & sNewName)
                        rCell1 = .Rows(5).Cells(1).Range
                        rCell1.InlineShapes(1).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString("zLGPIconReferences")
                        If wApp.Version >= "14.0" Then
                            rCell1.Cells(1).Range.InlineShapes(1).Title = wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName,
                                                "Content Blocks", "ClkModuleReferences")
                        End If
                End Select
            Next rRow
        End With
        Return (Err.Number = 0)
    End Function

    Public Sub NewBreak()
        '*************************************************************
        '
        '   NewBreak()
        '
        '   Purpose:    Inserts a new page break on the current page
        '
        '*************************************************************
        Dim frm As New frmInsertBreak
        ' The dialog is modal, so this call blocks until the form closes, and its result is not
        ' read.
        frm.ShowDialog()
    End Sub

    Public Sub NewModule()
        '*************************************************************
        '
        '   NewModule()
        '
        '   Purpose:    Inserts a module page at the cursor, with the
        '               lessons entered in frmNewModule after it
        '
        '*************************************************************
        Dim doc As Word.Document = wApp.ActiveDocument
        Dim frm As New frmNewModule
        Dim mName As String
        Dim i As Integer

        frm.ShowDialog()
        If frm.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        mName = frm.Module_Name.Text
        ' The "{New Module Name}" prompt left in the box is no name; FormatModulePage then uses
        ' "New Module".
        If mName.Contains("Name}") Then mName = vbNullString

        docLayout = getDocVar("docLayout", doc)
        docBlock = getDocVar("docBlock", doc)
        ' The module table is formatted for leader guides, as the document says, and with its
        ' own widths.
        TypeLeader = (getDocVar("LGProDoc", doc) = "1")
        LoadCellWidthVariables()

        TrkChgOff(doc)
        SaveBrowser()
        wApp.Selection.InsertBreak(Word.WdBreakType.wdPageBreak)
        InsertModulePage(doc, mName)
        ' The lessons follow the module page, in the order they were entered.
        For i = 0 To frm.lCnt
            wApp.Selection.InsertBreak(Word.WdBreakType.wdPageBreak)
            InsertLessonPage(doc, frm.LsArray(i, 0), frm.LsArray(i, 1), frm.LsArray(i, 2), frm.LsArray(i, 3))
        Next
        RecordModuleLessonTimes(doc)
        RestoreBrowser()
        TrkChgReset(doc)
    End Sub

    Public Sub NewLesson()
        '*************************************************************
        '
        '   NewLesson()
        '
        '   Purpose:    Inserts the lesson pages entered in frmNewLesson
        '               at the cursor
        '
        '*************************************************************
        Dim doc As Word.Document = wApp.ActiveDocument
        Dim frm As New frmNewLesson
        Dim i As Integer

        frm.ShowDialog()
        If frm.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        docLayout = getDocVar("docLayout", doc)
        docBlock = getDocVar("docBlock", doc)

        TrkChgOff(doc)
        SaveBrowser()
        For i = 0 To frm.lCnt
            wApp.Selection.InsertBreak(Word.WdBreakType.wdPageBreak)
            InsertLessonPage(doc, frm.LsArray(i, 0), frm.LsArray(i, 1), frm.LsArray(i, 2), frm.LsArray(i, 3))
        Next
        RecordModuleLessonTimes(doc)
        RestoreBrowser()
        TrkChgReset(doc)
    End Sub

    ''' <summary>
    ''' Inserts a module page at the selection: the module AutoText entry for the layout
    ''' (docLayout), named and formatted by FormatModulePage. The selection ends after the page.
    ''' </summary>
    Public Sub InsertModulePage(ByRef doc As Word.Document, ByVal mName As String)
        Dim xRng As Word.Range
        xRng = doc.AttachedTemplate.AutoTextEntries(LayoutEntry("zLGP Module")).Insert(Where:=wApp.Selection.Range, RichText:=True)
        FormatModulePage(doc, mName, vbNullString)
        xRng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
        xRng.Select()
    End Sub

    ''' <summary>
    ''' Inserts one lesson page at the selection: the lesson AutoText entry for the layout
    ''' (docLayout) with its name in place of the "New Lesson" placeholder, the objective and the
    ''' time in the entry's "Lesson Objective" and "Lesson Time" content controls. The selection
    ''' ends after the page, where the next lesson goes.
    ''' </summary>
    Public Sub InsertLessonPage(ByRef doc As Word.Document, ByVal lName As String, ByVal lObjective As String,
                                 ByVal lHours As String, ByVal lMinutes As String)
        Dim xRng As Word.Range
        Dim lTime As String = LessonTimeText(lHours, lMinutes)

        xRng = doc.AttachedTemplate.AutoTextEntries(LayoutEntry("zLGP Lesson")).Insert(Where:=wApp.Selection.Range, RichText:=True)

        ' The placeholder is searched backward from the end of the entry just inserted.
        With wApp.Selection.Find
            .ClearFormatting()
            .Text = My.Resources.mod_ModuleLesson_NewLesson
            .Forward = False
            .Wrap = Word.WdFindWrap.wdFindStop
            .Format = False
            .Execute()
        End With
        wApp.Selection.TypeText(lName)

        For Each cc As Word.ContentControl In xRng.ContentControls
            Select Case cc.Tag
                Case "Lesson Objective"
                    If lObjective <> "" Then cc.Range.Text = lObjective
                Case "Lesson Time"
                    If lTime <> "" Then cc.Range.Text = lTime
            End Select
        Next cc
        If xRng.Tables.Count > 0 AndAlso wApp.Version >= "14.0" Then xRng.Tables(1).Title = lName

        xRng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
        xRng.Select()
    End Sub

    ''' <summary>
    ''' The AutoText entry of the document's layout: "Portrait" for layout 1 and any layout not
    ''' named, "PT Wide" for 2, "LS" for 3 (as for the lesson break entries).
    ''' </summary>
    Private Function LayoutEntry(ByVal entryName As String) As String
        Select Case docLayout
            Case "2"
                Return entryName & " PT Wide"
            Case "3"
                Return entryName & " LS"
            Case Else
                Return entryName & " Portrait"
        End Select
    End Function

    ''' <summary>
    ''' The time text of a lesson, for example "1 hour 30 minutes"; empty when neither part is a
    ''' number above 0.
    ''' </summary>
    Private Function LessonTimeText(ByVal lHours As String, ByVal lMinutes As String) As String
        Dim result As String = ""
        If IsNumeric(lHours) AndAlso CInt(lHours) > 0 Then
            result = CInt(lHours) & " " & If(CInt(lHours) = 1, My.Resources.cMsg_hour, My.Resources.cMsg_hours)
        End If
        If IsNumeric(lMinutes) AndAlso CInt(lMinutes) > 0 Then
            If result <> "" Then result &= " "
            result &= CInt(lMinutes) & " " & If(CInt(lMinutes) = 1, My.Resources.cMsg_minute, My.Resources.cMsg_minutes)
        End If
        Return result
    End Function

    ''' <summary>
    ''' The minutes a "Lesson Time" text stands for: each number followed by an hour word counts
    ''' 60 minutes, any other number counts as minutes ("1 hour 30 minutes" is 90, "15" is 15).
    ''' </summary>
    Public Function LessonMinutes(ByVal timeText As String) As Integer
        Dim result As Integer = 0
        For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(timeText, "(\d+)\s*(\w*)")
            If m.Groups(2).Value <> "" AndAlso m.Groups(2).Value.StartsWith(My.Resources.cMsg_hour, StringComparison.CurrentCultureIgnoreCase) Then
                result += CInt(m.Groups(1).Value) * 60
            Else
                result += CInt(m.Groups(1).Value)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Reads the modules ("LGP Module Name" paragraphs), their lessons ("LGP Lesson Name") and the
    ''' lesson times ("Lesson Time" content controls) of the module section of doc, in document
    ''' order, into Common.ModLessonTimeArray: (m, 0, 1) is the name of module m, (m, l, 1) the name
    ''' and (m, l, 0) the minutes of its lesson l, and (0, 0, 0) the minutes of the whole course.
    ''' A time met before a module's first lesson (a module break) counts as a lesson named after
    ''' the module. The counts are kept in the document variables ModuleCount and
    ''' Module(n)NumberOfLessons, which the timing job reads. Returns the number of modules.
    ''' </summary>
    Public Function RecordModuleLessonTimes(ByRef doc As Word.Document) As Integer
        Dim rng As Word.Range
        Dim modCount As Integer = 0
        Dim lesCount As Integer = 0
        Dim minutes As Integer
        Dim total As Integer = 0

        Array.Clear(ModLessonTimeArray, 0, ModLessonTimeArray.Length)
        If doc.Bookmarks.Exists("ModuleSection") And doc.Bookmarks.Exists("zLGPEndOfStory") Then
            rng = doc.Range(doc.Bookmarks("ModuleSection").Range.Start, doc.Bookmarks("zLGPEndOfStory").Range.End)
        Else
            rng = doc.Content
        End If

        For Each para As Word.Paragraph In rng.Paragraphs
            Select Case CType(para.Style, Word.Style).NameLocal
                Case "LGP Module Name"
                    If modCount > 0 Then setDocVar("Module" & modCount & "NumberOfLessons", CStr(lesCount), doc)
                    modCount += 1
                    lesCount = 0
                    ModLessonTimeArray(modCount, 0, 1) = NameText(para.Range)
                Case "LGP Lesson Name"
                    If modCount > 0 Then
                        lesCount += 1
                        ModLessonTimeArray(modCount, lesCount, 1) = NameText(para.Range)
                        ModLessonTimeArray(modCount, lesCount, 0) = "0"
                    End If
            End Select
            For Each cc As Word.ContentControl In para.Range.ContentControls
                If cc.Tag = "Lesson Time" And modCount > 0 Then
                    If lesCount = 0 Then
                        lesCount = 1
                        ModLessonTimeArray(modCount, 1, 1) = ModLessonTimeArray(modCount, 0, 1)
                        ModLessonTimeArray(modCount, 1, 0) = "0"
                    End If
                    minutes = LessonMinutes(cc.Range.Text)
                    ModLessonTimeArray(modCount, lesCount, 0) = CStr(CInt(ModLessonTimeArray(modCount, lesCount, 0)) + minutes)
                    total += minutes
                End If
            Next cc
        Next para
        If modCount > 0 Then setDocVar("Module" & modCount & "NumberOfLessons", CStr(lesCount), doc)
        setDocVar("ModuleCount", CStr(modCount), doc)
        ModLessonTimeArray(0, 0, 0) = CStr(total)
        Return modCount
    End Function

    ''' <summary>
    ''' Refills the Training at a Glance table of doc (bookmark TrainingAtAGlance) from the modCount
    ''' modules of Common.ModLessonTimeArray, in the table's layout: the heading row stays, then a
    ''' row per module with its name, and a row per lesson with its name and lessonTime(m, l). The
    ''' bookmark is set again so that it covers the rows added.
    ''' </summary>
    Public Sub FillTrainingAtAGlance(ByRef doc As Word.Document, ByVal modCount As Integer, ByVal lessonTime As Func(Of Integer, Integer, String))
        Dim tbl As Word.Table = doc.Bookmarks("TrainingAtAGlance").Range.Tables(1)
        Dim tRow As Word.Row
        Do While tbl.Rows.Count > 1
            tbl.Rows(tbl.Rows.Count).Delete()
        Loop
        For A As Integer = 1 To modCount
            tRow = tbl.Rows.Add()
            tRow.Cells(1).Range.Text = ModLessonTimeArray(A, 0, 1)
            tRow.Cells(2).Range.Text = ""
            For B As Integer = 1 To CInt(getDocVar("Module" & A & "NumberOfLessons", doc))
                tRow = tbl.Rows.Add()
                tRow.Cells(1).Range.Text = ModLessonTimeArray(A, B, 1)
                tRow.Cells(2).Range.Text = lessonTime(A, B)
            Next B
        Next A
        doc.Bookmarks.Add("TrainingAtAGlance", tbl.Range)
    End Sub

    ''' <summary>
    ''' The text of a name paragraph without its paragraph or cell mark, or the page break that
    ''' starts a page before it.
    ''' </summary>
    Public Function NameText(ByVal rng As Word.Range) As String
        Return CStr(rng.Text).Trim(ChrW(13), ChrW(7), ChrW(12), " "c)
    End Function

    Public bMrkKey() As String
    Public bMrkVal() As String
    Public bMrkMLN() As String

    Private Sub TrimRange(ByRef rng As Word.Range,
                                    MoveStart As Boolean)
        '*************************************************************
        '
        '   Sub:        TrimRange
        '
        '   Purpose:    Trim non-character elements from an object range
        '
        '   In:         rng - An object range
        '
        '   Out:        rng - The redefined range
        '
        '*************************************************************
        Dim Chars As Word.Characters

        ' Extends the start back two paragraphs before trimming.
        If MoveStart Then rng.MoveStart(Word.WdUnits.wdParagraph, -2)
        Chars = rng.Characters
        ' Only one control character (code below 32, such as a paragraph mark) is trimmed at each
        ' end.
        If Asc(Chars.First.Text) < 32 Then rng.MoveStart(Word.WdUnits.wdCharacter, 1)
        If Asc(Chars.Last.Text) < 32 Then rng.MoveEnd(Word.WdUnits.wdCharacter, -1)

    End Sub

End Module
