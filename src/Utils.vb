Imports Word = Microsoft.Office.Interop.Word

Module Utils

    Public Sub GoHome()
        wApp.Selection.HomeKey(Unit:=Word.WdUnits.wdStory)
    End Sub

    ''' <summary>
    ''' With includeVersion, strMsg completes a sentence: SB("saving") shows LGPVersion followed by
    ''' " is saving".
    ''' </summary>
    Public Sub SB(ByVal strMsg As String, Optional ByVal includeVersion As Boolean = True)

        If includeVersion = True Then
            wApp.StatusBar = ThisAddIn.LGPVersion & " is " & strMsg
        Else
            wApp.StatusBar = strMsg
        End If

    End Sub

    Public Sub SaveBrowser()
        ' Only one slot: a second SaveBrowser before RestoreBrowser overwrites the first target.
        curBrowseTarget = wApp.Browser.Target
    End Sub

    Public Sub RestoreBrowser()
        wApp.Browser.Target = curBrowseTarget
    End Sub

    Public Sub ScreenOff()
        wApp.ScreenUpdating = False
    End Sub

    Public Sub ScreenOn()
        wApp.ScreenUpdating = True
    End Sub

    Public Sub TrkChgOff(ByRef doc As Word.Document)

        If doc.TrackRevisions Then
            ' Nothing here clears trkchgSet, so once it is set, TrkChgReset turns tracking on for
            ' any document passed.
            trkchgSet = True   ' It was ON, it's now OFF
            doc.TrackRevisions = False
        End If

    End Sub

    Public Sub TrkChgReset(ByRef doc As Word.Document)

        If trkchgSet Then
            doc.TrackRevisions = True
        End If

    End Sub

    Public Sub AddBookmark(ByVal str As String)
        wApp.ActiveDocument.Bookmarks.Add(str)
    End Sub

    Public Sub GoToBookmark(ByVal str As String)
        ' -1 is wdGoToBookmark, and str names the bookmark.
        wApp.Selection.GoTo(-1, , , str.ToString)
    End Sub

End Module
