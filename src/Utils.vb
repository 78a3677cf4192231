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

    ''' <summary>
    ''' A picture file, read through a file stream so that its path goes through the same file calls
    ''' as the add-in's other files (the picture loader, given a path, opens it on its own). The
    ''' stream stays open, as Image.FromFile keeps its file open.
    ''' </summary>
    Public Function LoadPicture(ByVal path As String) As Image
        Return Image.FromStream(IO.File.OpenRead(path))
    End Function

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

    ''' <summary>
    ''' For the librarian's forms: lists the modules and lessons of the guide in lst, lessons indented,
    ''' and bookmarks the part of the guide each one covers: from its name (from the start of the name's
    ''' table when the name is in one) to the next module for a module, to the next lesson or module for
    ''' a lesson, or to the end of the modules (zLGPEndOfStory; the guide's last paragraph mark in a
    ''' guide without it). items(i, 0) gets "M" or "L" and items(i, 1) the bookmark.
    ''' </summary>
    Public Sub ListLibrarianItems(ByRef d As Word.Document, lst As ListBox, items(,) As String)
        Dim starts As New List(Of Integer)
        Dim kinds As New List(Of String)
        Dim names As New List(Of String)
        Dim styName As String
        Dim pRng As Word.Range
        Dim endPos As Integer

        ClearLibrarianBookmarks(d)
        lst.Items.Clear()
        For Each para As Word.Paragraph In d.Paragraphs
            styName = CType(para.Style, Word.Style).NameLocal
            If styName = "LGP Module Name" Or styName = "PGP Module Name" Or styName = "LGP Lesson Name" Or styName = "PGP Lesson Name" Then
                pRng = para.Range
                If CBool(pRng.Information(Word.WdInformation.wdWithInTable)) Then
                    starts.Add(pRng.Tables(1).Range.Start)
                Else
                    starts.Add(pRng.Start)
                End If
                kinds.Add(If(styName.EndsWith("Module Name"), "M", "L"))
                names.Add(NameText(pRng))
            End If
        Next

        For i As Integer = 0 To Math.Min(starts.Count, 1000) - 1
            endPos = If(d.Bookmarks.Exists("zLGPEndOfStory"), d.Bookmarks("zLGPEndOfStory").Range.Start, d.Content.End - 1)
            For j As Integer = i + 1 To starts.Count - 1
                If kinds(i) = "L" Or kinds(j) = "M" Then
                    endPos = starts(j)
                    Exit For
                End If
            Next
            items(i, 0) = kinds(i)
            items(i, 1) = "LGProLibrary" & Format(i, "0000")
            d.Bookmarks.Add(items(i, 1), d.Range(starts(i), endPos))
            lst.Items.Add(If(kinds(i) = "M", names(i), "    " & names(i)))
        Next
    End Sub

    ''' <summary>
    ''' Deletes the bookmarks ListLibrarianItems made.
    ''' </summary>
    Public Sub ClearLibrarianBookmarks(ByRef d As Word.Document)
        For i As Integer = d.Bookmarks.Count To 1 Step -1
            If d.Bookmarks(i).Name.StartsWith("LGProLibrary") Then d.Bookmarks(i).Delete()
        Next
    End Sub

    ''' <summary>
    ''' For the librarian's forms: the choices a tag's range of the meta tags document offers, one a
    ''' paragraph without its paragraph and cell marks; the instruction paragraphs are left out.
    ''' </summary>
    Public Function MetaTagValues(ByVal TagRange As Word.Range) As List(Of String)
        Dim values As New List(Of String)
        Dim metaValue As String

        For Each tagParagraph As Word.Paragraph In TagRange.Paragraphs
            metaValue = tagParagraph.Range.Text
            If metaValue.StartsWith(My.Resources.frmLibrarianArchive_Leave) Or metaValue.StartsWith(My.Resources.frmLibrarianArchive_DoNotDelete) Or
                metaValue.StartsWith(My.Resources.frmLibrarianArchive_EnterSpecific) Then
                Continue For
            End If
            values.Add(metaValue.TrimEnd(Chr(13), Chr(7)))
        Next
        Return values
    End Function

End Module
