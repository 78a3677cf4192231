' Moves the selection to the next text in a given style, to the TrainingAtAGlance bookmark, or to
' the first table of contents. GoToNext stores its style in CurGoToNextStyle so that
' RepeatGoToNext can run the same search again.
Imports Microsoft.Office.Interop

Module Nav

    ''' <summary>
    ''' Holds Nothing until GoToNext runs, and VB treats Nothing as equal to "", so calling
    ''' RepeatGoToNext before any search only shows the no-blocks message.
    ''' </summary>
    Public CurGoToNextStyle As String
    ''' <summary>
    ''' Captured once when the module is first used.
    ''' </summary>
    Dim doc As Word.Document = wApp.ActiveDocument

    Public Sub RepeatGoToNext()
        GoToNext(CurGoToNextStyle)
    End Sub

    ''' <summary>
    ''' Selects the next text of the style after the selection and remembers the style for
    ''' RepeatGoToNext. With none left, the selection stays and the user is told.
    ''' </summary>
    Public Sub GoToNext(ByVal style As String)
        Dim rng As Word.Range
        CurGoToNextStyle = style

        If style <> "" Then
            rng = wApp.Selection.Range
            ' Collapsing to the end starts the search after the selection, so the text already
            ' selected is not found again.
            rng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
            With rng.Find
                .ClearFormatting()
                .Text = ""
                .Style = style
                .Format = True
                .Forward = True
                ' There is no wrapping: past the last match the search fails instead of restarting
                ' from the top.
                .Wrap = Word.WdFindWrap.wdFindStop
                .Execute()
            End With
            If rng.Find.Found Then
                rng.Select()
                Exit Sub
            End If
        End If
        MsgBox(My.Resources.mod_GoTo_NoBlocks, vbExclamation, ThisAddIn.LGPVersion)
    End Sub

    Sub GoToNextModule()
        GoToNext("LGP Module Name")
    End Sub
    Public Sub GoToTAG()

        ' A NoTag variable of "True" or a PGProDoc variable of "1" stops the jump with the same
        ' message.
        If Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "NoTag") = "True" Then
            MsgBox(My.Resources.mod_GoTo_NoTAG, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If
        If getDocVar("PGProDoc", wApp.ActiveDocument) = "1" Then
            MsgBox(My.Resources.mod_GoTo_NoTAG, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        SaveBrowser()
        GoToBookmark("TrainingAtAGlance")
        wApp.Selection.MoveRight()
        RestoreBrowser()
    End Sub

    Public Sub GoToTOC()
        ' This is checked first, since asking for item 1 of an empty collection would fail.
        If wApp.ActiveDocument.TablesOfContents.Count = 0 Then
            MsgBox(My.Resources.mod_GoTo_TOCerror, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        Dim TOCrng As Word.Range
        TOCrng = wApp.ActiveDocument.TablesOfContents(1).Range
        ' Collapsing to the start puts the cursor before the table instead of selecting all of it.
        TOCrng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
        TOCrng.Select()

    End Sub

End Module
