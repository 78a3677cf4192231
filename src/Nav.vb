Imports Microsoft.Office.Interop

Module Nav

    Public CurGoToNextStyle As String
    ''' <summary>
    ''' Captured once when the module is first used. GoToTAG reads PGProDoc from this document even
    ''' if another is active later.
    ''' </summary>
    Dim doc As Word.Document = wApp.ActiveDocument

    Public Sub RepeatGoToNext()
        GoToNext(CurGoToNextStyle)
    End Sub

    Sub GoToNextModule()
        GoToNext("LGP Module Name")
    End Sub
    Public Sub GoToTAG()

        ' Either document setting blocks the jump.
        If Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "NoTag") = "True" Then
            MsgBox(My.Resources.mod_GoTo_NoTAG, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If
        If getDocVar("PGProDoc", doc) = "1" Then
            MsgBox(My.Resources.mod_GoTo_NoTAG, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        SaveBrowser()
        GoToBookmark("TrainingAtAGlance")
        wApp.Selection.MoveRight()
        RestoreBrowser()
    End Sub

    Public Sub GoToTOC()
        If wApp.ActiveDocument.TablesOfContents.Count = 0 Then
            MsgBox(My.Resources.mod_GoTo_TOCerror, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        Dim TOCrng As Word.Range
        TOCrng = wApp.ActiveDocument.TablesOfContents(1).Range
        ' Collapsed so the cursor lands at the start of the first table of contents rather than
        ' selecting all of it.
        TOCrng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
        TOCrng.Select()

    End Sub

End Module
