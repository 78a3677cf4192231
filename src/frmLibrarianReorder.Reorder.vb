Partial Public Class frmLibrarianReorder

    ''' <summary>
    ''' The move: the items of the new list, in its order, take the place where the first of them
    ''' began in the guide. They are gathered in a scratch document, taken out of their old places
    ''' (the last first, so the earlier places stay put) and put back together at that place. The
    ''' lists are then read again from the guide, and the guide is saved if the user agrees.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs)
        Dim order As New List(Of Integer)
        Dim byPlace As New List(Of Integer)
        Dim tmpDoc As Microsoft.Office.Interop.Word.Document = Nothing
        Dim tRng As Microsoft.Office.Interop.Word.Range
        Dim insertAt As Integer = Integer.MaxValue

        MsgText.Text = ""
        MsgText2.Text = My.Resources.cMsg_ForHelp
        If ListBox2.Items.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.frmLibrarianReorder_Empty
            Exit Sub
        End If
        For i As Integer = 0 To ListBox2.Items.Count - 1
            order.Add(CInt(ListArray2(i)))
        Next
        MsgText.Text = My.Resources.frmLibrarianReorder_Reordering
        Me.Refresh()

        Try
            For Each k As Integer In order
                insertAt = Math.Min(insertAt, doc.Bookmarks(ListArray(k, 1)).Range.Start)
            Next

            tmpDoc = wApp.Documents.Add()
            For Each k As Integer In order
                tRng = tmpDoc.Range(tmpDoc.Content.End - 1, tmpDoc.Content.End - 1)
                tRng.FormattedText = doc.Bookmarks(ListArray(k, 1)).Range.FormattedText
                ' The guide's last item comes without the guide's last paragraph mark.
                If Not tRng.Text.EndsWith(vbCr) Then tRng.InsertParagraphAfter()
            Next

            byPlace.AddRange(order)
            byPlace.Sort(Function(a, b) doc.Bookmarks(ListArray(b, 1)).Range.Start.CompareTo(doc.Bookmarks(ListArray(a, 1)).Range.Start))
            For Each k As Integer In byPlace
                doc.Bookmarks(ListArray(k, 1)).Range.Delete()
            Next

            tRng = doc.Range(insertAt, insertAt)
            tRng.FormattedText = tmpDoc.Range(0, tmpDoc.Content.End - 1).FormattedText
            ' Items that ran to the end of the modules leave zLGPEndOfStory at their place: it goes after them again.
            If doc.Bookmarks.Exists("zLGPEndOfStory") AndAlso doc.Bookmarks("zLGPEndOfStory").Range.Start = insertAt Then doc.Bookmarks.Add("zLGPEndOfStory", doc.Range(tRng.End, tRng.End))
            tmpDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            tmpDoc = Nothing
            doc.Activate()

            ' The new order becomes the list to reorder from.
            ListBox2.Items.Clear()
            For i As Integer = 0 To 999
                ListArray(i, 0) = ""
                ListArray(i, 1) = ""
                ListArray(i, 2) = ""
                ListArray2(i) = ""
            Next
            LoadListBox(doc)
            OK_Button.Enabled = False
            MsgText.Text = My.Resources.frmLibrarianReorder_CompleteMessage1
            MsgText2.Text = My.Resources.frmLibrarianReorder_CompleteMessage2
            Me.Refresh()

            If MsgBox(My.Resources.frmLibrarianReorder_SaveMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ThisAddIn.LGPVersion) = MsgBoxResult.Yes Then
                doc.Save()
            End If
        Catch ex As Exception
            If tmpDoc IsNot Nothing Then tmpDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            MsgBox("frmLibrarianReorder_ClickOk" & vbCr & ex.Message, vbCritical + vbOKOnly, ThisAddIn.LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the modules and lessons of the guide, each with a bookmark on its part of the guide
    ''' (ListLibrarianItems). ListArray(i, 0) holds "M" or "L", ListArray(i, 1) the bookmark and
    ''' ListArray(i, 2), filled by Add, the item's place in the new list.
    ''' </summary>
    Private Function LoadListBox(ByRef d As Microsoft.Office.Interop.Word.Document) As Boolean
        Try
            ListLibrarianItems(d, ListBox1, ListArray)
            If ListBox1.Items.Count = 0 Then
                MsgText.Text = My.Resources.frmLibrarianReorder_EmptyList
                MsgText.ForeColor = Color.Red
            End If
            Return True
        Catch ex As Exception
            MsgText.Text = My.Resources.frmLibrarianArchive_ErrorLoadList
            MsgText.ForeColor = Color.Red
            Return False
        End Try
    End Function
End Class
