Imports Word = Microsoft.Office.Interop.Word

Partial Module TextTableFormatting

    ''' <summary>
    ''' Asks whether to restart at 1 or continue the list at the selection, then offers to rescan
    ''' all numbered lists with RestartNumbers.
    ''' </summary>
    Public Sub LGPRestartNbrs()

        ' Treat it as a whole list, not segment.
        If MsgBox("Click ""Yes"" to restart the numbering at 1 or ""No"" to continue the numbering from previous list.", MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) = MsgBoxResult.No Then
            With wApp.Selection.Range.ListFormat
                ' Passing the list's own template with ContinuePreviousList True keeps the list
                ' format and carries its numbering on from the previous list.
                .ApplyListTemplate(.ListTemplate, True, Word.WdListApplyTo.wdListApplyToWholeList)
            End With
        Else
            ' Restart the numbering at 1
            LGP_NumberList()
        End If

        ' Any answer but No runs the scan. A False result from RestartNumbers is only reported,
        ' and nothing is undone.
        If MsgBox(My.Resources.cMsg_ScanNumberedLists, MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) <> MsgBoxResult.No Then
            If RestartNumbers() Then
                MsgBox(My.Resources.cMsg_ActionSuccessful, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
            Else
                MsgBox(My.Resources.cMsg_ActionFailed & vbCr & vbCr & My.Resources.err_ManualCheck, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Restarts the list holding the selection at 1, keeping its list format.
    ''' </summary>
    Public Sub LGP_NumberList()

        With wApp.Selection.Range.ListFormat
            ' The same call as the continue branch of LGPRestartNbrs, with ContinuePreviousList
            ' False, so the whole list starts again at 1.
            .ApplyListTemplate(.ListTemplate, False, Word.WdListApplyTo.wdListApplyToWholeList)
        End With

    End Sub

    ''' <summary>
    ''' Scans every numbered paragraph of the active document: a numbered list that starts after any
    ''' other paragraph (text, a title, another cell) starts again at 1, and the paragraphs that
    ''' follow it continue from it. Returns False when the scan fails part way.
    ''' </summary>
    Public Function RestartNumbers() As Boolean

        Dim doc As Word.Document = wApp.ActiveDocument
        Dim para As Word.Paragraph
        Dim prevNumbered As Boolean = False

        Try
            For Each para In doc.Paragraphs
                Select Case para.Range.ListFormat.ListType
                    Case Word.WdListType.wdListNoNumbering, Word.WdListType.wdListBullet, Word.WdListType.wdListPictureBullet
                        prevNumbered = False
                    Case Else
                        ' Only the first item of a run restarts; the items after it continue.
                        If Not prevNumbered Then
                            With para.Range.ListFormat
                                .ApplyListTemplate(.ListTemplate, False, Word.WdListApplyTo.wdListApplyToThisPointForward)
                            End With
                        End If
                        prevNumbered = True
                End Select
            Next
            Return True
        Catch ex As Exception
            Err.Clear()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Lets every row of the table holding the cursor break across pages. Change tracking is paused
    ''' so the format change is not recorded as a revision.
    ''' </summary>
    Public Sub FlowTable()

        Dim isChangeTracking As Boolean = False

        If wApp.ActiveDocument.TrackRevisions = True Then
            isChangeTracking = True
            wApp.ActiveDocument.TrackRevisions = False
        End If

        If wApp.Selection.Information(Word.WdInformation.wdWithInTable) = True Then
            ' -1 is the COM value of True.
            wApp.Selection.Tables(1).Rows.AllowBreakAcrossPages = -1
        Else
            MsgBox(My.Resources.mod_Style_CursorNotInTable, MsgBoxStyle.Exclamation, My.Resources.mod_Style_BreakAcrossError)
        End If

        ' Tracking is turned back on only if it was on before this call.
        If isChangeTracking = True Then
            wApp.ActiveDocument.TrackRevisions = True
        End If

    End Sub

    ''' <summary>
    ''' Splits the table holding the cursor before the cursor's row, so that a break page fits
    ''' between the halves; the cursor ends in the empty paragraph between them.
    ''' </summary>
    Public Sub BreakTable()

        If MsgBox(My.Resources.mod_Common_BreakTable, MsgBoxStyle.YesNo + MsgBoxStyle.Question, ThisAddIn.LGPVersion) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            wApp.Selection.SplitTable()
        Catch ex As Exception
            ' Word refuses outside a table and in a row it cannot split.
            Err.Clear()
            MsgBox(My.Resources.mod_Style_BreakTableError, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try

    End Sub

    ''' <summary>
    ''' Maps SGP template styles to their LGP names, points STYLEREF fields at the new names, then
    ''' refreshes all fields.
    ''' </summary>
    Public Sub PerformElementsConversion(ByRef doc As Word.Document)

        ' Any failing step is skipped and the rest still run, so a document lacking some source
        ' styles is still converted as far as it can be.
        On Error Resume Next

        ' Conversion of "textual" styles only, NOT paragraph numbers please.

        Dim ranMain As Word.Range
        Dim fldMain As Word.Field

        ChangeStyleGlobal(doc, "SGP Text", "LGP Text")
        ChangeStyleGlobal(doc, "SGP Title", "LGP Title")
        ChangeStyleGlobal(doc, "SGP Topic Name", "LGP Module Name")
        ChangeStyleGlobal(doc, "SGP Sub Topic Name", "LGP Lesson Name")
        ChangeStyleGlobal(doc, "SGP Presentation Name", "LGP Program Name")
        ChangeStyleGlobal(doc, "SGP Topic Name Continued", "LGP Module Continued")
        ChangeStyleGlobal(doc, "SGP Sub Topic Name Continued", "LGP Lesson Name Continued")
        ChangeStyleGlobal(doc, "SGP Copyright", "LGP Copyright")
        ChangeStyleGlobal(doc, "SGP Revision Date", "LGP Revision Date")
        ChangeStyleGlobal(doc, "zSGP Header", "zLGP Header")
        ChangeStyleGlobal(doc, "zSGP Footer", "zLGP Footer")

        ' Both the unnumbered and the level-1 bullet styles map to LGP Bullet 1.
        ChangeStyleGlobal(doc, "SGP Bullet", "LGP Bullet 1")
        ChangeStyleGlobal(doc, "SGP Bullet 1", "LGP Bullet 1")
        ChangeStyleGlobal(doc, "SGP Bullet 2", "LGP Bullet 2")
        ChangeStyleGlobal(doc, "SGP Bullet 3", "LGP Bullet 3")
        ChangeStyleGlobal(doc, "SGP Bullet 4", "LGP Bullet 4")
        ChangeStyleGlobal(doc, "SGP Bullet 5", "LGP Bullet 5")
        ChangeStyleGlobal(doc, "SGP Bullet 6", "LGP Bullet 6")
        ChangeStyleGlobal(doc, "SGP Bullet 7", "LGP Bullet 7")
        ChangeStyleGlobal(doc, "SGP Bullet 8", "LGP Bullet 8")
        ChangeStyleGlobal(doc, "SGP Bullet 9", "LGP Bullet 9")

        ChangeStyleGlobal(doc, "SGP Number 1", "LGP Number 1")
        ChangeStyleGlobal(doc, "SGP Number 2", "LGP Number 2")
        ChangeStyleGlobal(doc, "SGP Number 3", "LGP Number 3")
        ChangeStyleGlobal(doc, "SGP Number 4", "LGP Number 4")
        ChangeStyleGlobal(doc, "SGP Number 5", "LGP Number 5")
        ChangeStyleGlobal(doc, "SGP Number 6", "LGP Number 6")
        ChangeStyleGlobal(doc, "SGP Number 7", "LGP Number 7")
        ChangeStyleGlobal(doc, "SGP Number 8", "LGP Number 8")
        ChangeStyleGlobal(doc, "SGP Number 9", "LGP Number 9")

        ' Every story is visited (main text, headers, footers, text boxes), as ChangeStyleGlobal
        ' visits them.
        For Each ranMain In AllStories(doc)
            For Each fldMain In ranMain.Fields
                If fldMain.Type = Word.WdFieldType.wdFieldStyleRef Then

                    ' The quotes are part of the match, so a longer name sharing the prefix does
                    ' not match. The whole code is replaced, which drops any switches the field
                    ' had.
                    If fldMain.Code.Text.Contains("""SGP Presentation Name""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Program Name"""
                    ElseIf fldMain.Code.Text.Contains("""SGP Copyright""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Copyright"""
                    ElseIf fldMain.Code.Text.Contains("""SGP Revision Date""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Revision Date"""
                    End If

                End If
            Next
        Next

        ' Runs after the style renames and code rewrites so that field results show the LGP text.
        Update_AllFields()

    End Sub

    ''' <summary>
    ''' Same steps as PerformElementsConversion, for PGP template styles.
    ''' </summary>
    Public Sub PerformPGPStyleConversion(ByRef doc As Word.Document)

        On Error Resume Next
        ' Conversion of "textual" styles only, NOT paragraph numbers please.

        Dim ranMain As Word.Range
        Dim fldMain As Word.Field

        ChangeStyleGlobal(doc, "PGP Text", "LGP Text")
        ChangeStyleGlobal(doc, "PGP Title", "LGP Title")
        ChangeStyleGlobal(doc, "PGP Module Name", "LGP Module Name")
        ChangeStyleGlobal(doc, "PGP Module Continued", "LGP Module Continued")
        ChangeStyleGlobal(doc, "PGP Lesson Name", "LGP Lesson Name")
        ChangeStyleGlobal(doc, "PGP Lesson Name Continued", "LGP Lesson Name Continued")
        ChangeStyleGlobal(doc, "PGP Program Name", "LGP Program Name")
        ChangeStyleGlobal(doc, "PGP Copyright", "LGP Copyright")
        ChangeStyleGlobal(doc, "PGP Revision Date", "LGP Revision Date")
        ChangeStyleGlobal(doc, "zPGP Header", "zLGP Header")
        ChangeStyleGlobal(doc, "zPGP Footer", "zLGP Footer")

        ChangeStyleGlobal(doc, "PGP Bullet", "LGP Bullet 1")
        ChangeStyleGlobal(doc, "PGP Bullet 1", "LGP Bullet 1")
        ChangeStyleGlobal(doc, "PGP Bullet 2", "LGP Bullet 2")
        ChangeStyleGlobal(doc, "PGP Bullet 3", "LGP Bullet 3")
        ChangeStyleGlobal(doc, "PGP Bullet 4", "LGP Bullet 4")
        ChangeStyleGlobal(doc, "PGP Bullet 5", "LGP Bullet 5")
        ChangeStyleGlobal(doc, "PGP Bullet 6", "LGP Bullet 6")
        ChangeStyleGlobal(doc, "PGP Bullet 7", "LGP Bullet 7")
        ChangeStyleGlobal(doc, "PGP Bullet 8", "LGP Bullet 8")
        ChangeStyleGlobal(doc, "PGP Bullet 9", "LGP Bullet 9")

        ChangeStyleGlobal(doc, "PGP Number 1", "LGP Number 1")
        ChangeStyleGlobal(doc, "PGP Number 2", "LGP Number 2")
        ChangeStyleGlobal(doc, "PGP Number 3", "LGP Number 3")
        ChangeStyleGlobal(doc, "PGP Number 4", "LGP Number 4")
        ChangeStyleGlobal(doc, "PGP Number 5", "LGP Number 5")
        ChangeStyleGlobal(doc, "PGP Number 6", "LGP Number 6")
        ChangeStyleGlobal(doc, "PGP Number 7", "LGP Number 7")
        ChangeStyleGlobal(doc, "PGP Number 8", "LGP Number 8")
        ChangeStyleGlobal(doc, "PGP Number 9", "LGP Number 9")

        ' Update "StyleRef" fields
        For Each ranMain In AllStories(doc)
            For Each fldMain In ranMain.Fields
                If fldMain.Type = Word.WdFieldType.wdFieldStyleRef Then

                    If fldMain.Code.Text.Contains("""PGP Program Name""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Program Name"""
                    ElseIf fldMain.Code.Text.Contains("""PGP Copyright""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Copyright"""
                    ElseIf fldMain.Code.Text.Contains("""PGP Revision Date""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Revision Date"""
                    End If

                End If
            Next
        Next

        Update_AllFields()

    End Sub

    Public Sub PerformLGPStyleConversion(ByRef doc As Word.Document)

        On Error Resume Next
        ' Conversion of "textual" styles only, NOT paragraph numbers please.

        Dim ranMain As Word.Range
        Dim fldMain As Word.Field

        ' The aliased and plain heading names map to the same target.
        ChangeStyleGlobal(doc, "Heading 1,Module Title", "LGP Module Name")
        ChangeStyleGlobal(doc, "Heading 1", "LGP Module Name")
        ChangeStyleGlobal(doc, "Heading 2,Lesson Title", "LGP Lesson Name")
        ChangeStyleGlobal(doc, "Heading 2", "LGP Lesson Name")
        ChangeStyleGlobal(doc, "Lesson Title Continued", "LGP Lesson Name Continued")

        ChangeStyleGlobal(doc, "Program Name", "LGP Program Name")

        ChangeStyleGlobal(doc, "LGP Bullet List 2", "LGP Bullet 2")
        ChangeStyleGlobal(doc, "LGP Bullet List 3", "LGP Bullet 3")

        ' Update "StyleRef" fields
        For Each ranMain In AllStories(doc)
            For Each fldMain In ranMain.Fields
                If fldMain.Type = Word.WdFieldType.wdFieldStyleRef Then

                    ' These are separate Ifs, not ElseIf. No rewritten code contains a later
                    ' search string, so at most one rewrite applies.
                    If fldMain.Code.Text.Contains("""Program Name""") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Program Name"""
                    End If

                    If fldMain.Code.Text.Contains("Heading 1,Module Title") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Module Name"""
                    End If

                    If fldMain.Code.Text.Contains("Heading 2,Lesson Title") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Lesson Name"""
                    End If

                    If fldMain.Code.Text.Contains("Lesson Title Continued") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Lesson Name Continued"""
                    End If

                    If fldMain.Code.Text.Contains("Lesson Title") Then
                        fldMain.Code.Text = "STYLEREF ""LGP Lesson Name"""
                    End If

                End If
            Next
        Next

        Update_AllFields()

    End Sub


    ''' <summary>
    ''' Gives every paragraph and run that uses oldStyle the style newStyle, in every story of doc
    ''' (main text, headers, footers, text boxes). A document that holds no style of either name
    ''' is left as it is.
    ''' </summary>
    Public Sub ChangeStyleGlobal(ByRef doc As Word.Document, ByVal oldStyle As String, ByVal newStyle As String)

        Dim oldSty As Word.Style
        Dim newSty As Word.Style
        Dim rng As Word.Range

        Try
            oldSty = doc.Styles(oldStyle)
            newSty = doc.Styles(newStyle)
        Catch ex As Exception
            ' Word raises an error for a style name the document does not hold: there is nothing
            ' to change, or nothing to change it to.
            Err.Clear()
            Exit Sub
        End Try

        For Each rng In AllStories(doc)
            With rng.Find
                .ClearFormatting()
                .Replacement.ClearFormatting()
                .Text = ""
                .Replacement.Text = ""
                .Style = oldSty
                .Replacement.Style = newSty
                .Format = True
                .Forward = True
                .Wrap = Word.WdFindWrap.wdFindStop
                .Execute(Replace:=Word.WdReplace.wdReplaceAll)
            End With
        Next

    End Sub

    ''' <summary>
    ''' Every story of doc: main text, headers, footers and text boxes. Later stories of the same
    ''' type, such as the headers of later sections, follow through NextStoryRange.
    ''' </summary>
    Private Iterator Function AllStories(ByVal doc As Word.Document) As IEnumerable(Of Word.Range)
        For Each rng As Word.Range In doc.StoryRanges
            Do Until rng Is Nothing
                Yield rng
                rng = rng.NextStoryRange
            Loop
        Next
    End Function

    ''' <summary>
    ''' Updates the fields of every story of the active document, then its tables of contents.
    ''' </summary>
    Public Sub Update_AllFields()
        Update_AllFields(wApp.ActiveDocument)
    End Sub

    ''' <summary>
    ''' Updates the fields of every story of doc (main text, headers, footers, text boxes), then its
    ''' tables of contents, so that their page numbers follow the updated text.
    ''' </summary>
    Public Sub Update_AllFields(ByRef doc As Word.Document)

        Dim rng As Word.Range
        Dim toc As Word.TableOfContents

        For Each rng In AllStories(doc)
            rng.Fields.Update()
        Next
        For Each toc In doc.TablesOfContents
            toc.Update()
        Next

    End Sub

End Module
