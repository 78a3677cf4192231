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
        ' Errors from any step are skipped and execution moves to the next statement, so the
        ' function reaches Return True even when a step fails.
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
            ' before the insertion point; Execute moves the selection onto the match, which the
            ' next line overwrites.
            .Forward = False
            .Wrap = Word.WdFindWrap.wdFindStop
            .Format = False
            .Execute()
            wApp.Selection.Text = mName
        End With
        r1 = Nothing

        ' Exit now as it is not SyvaTec
        If Not TypeLeader Then Return True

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
        Return True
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
