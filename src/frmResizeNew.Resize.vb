Partial Public Class frmResizeNew

    ''' <summary>
    ''' Resizes and borders the chosen pictures: those of the whole document, of the selection, or
    ''' of each LGProResize mark. The border style and width are read from the lists here, index 0
    ''' to 4 giving line styles 1 to 5 and index 5 giving -2, as in Insert Pictures. The dialog
    ''' stays open, and Close then reports OK.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs)
        Dim marked As Boolean = False
        MsgText.ForeColor = Color.Blue
        rDoc = Common.wApp.ActiveDocument
        scaleSize = Percent_Amount.Text
        sldNbr = 1
        lineStyle = Border_Style.SelectedIndex + 1
        If lineStyle = 6 Then lineStyle = -2
        lineWidth = CInt(Border_Width.Text)

        If Adj_Marked.Checked Then
            For Each bm As Microsoft.Office.Interop.Word.Bookmark In rDoc.Bookmarks
                If bm.Name.StartsWith("LGProResize") Then
                    marked = True
                    rng = bm.Range
                    loopThruShapes()
                End If
            Next
            If Not marked Then
                Beep()
                MsgText.Text = My.Resources.err_NoMarkedSelections
                MsgText.ForeColor = Color.Red
                Exit Sub
            End If
        ElseIf Adj_Selective.Checked Then
            rng = Common.wApp.Selection.Range
            loopThruShapes()
        Else
            rng = rDoc.Content
            loopThruShapes()
        End If

        doneOK = True
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
        Cancel_Button.Text = My.Resources.cMsg_Close
    End Sub

    ''' <summary>
    ''' Marks the picture selected in the document for a marked run.
    ''' </summary>
    Private Sub Mark_Button_Click(sender As Object, e As EventArgs)
        MsgText.Text = ""
        Extracts.MarkImages()
    End Sub

    ''' <summary>
    ''' Takes every LGProResize mark out of the active document; the pictures stay as they are.
    ''' </summary>
    Private Sub Remove_Button_Click(sender As Object, e As EventArgs)
        Dim doc As Microsoft.Office.Interop.Word.Document = Common.wApp.ActiveDocument
        MsgText.Text = ""
        For i As Integer = doc.Bookmarks.Count To 1 Step -1
            If doc.Bookmarks(i).Name.StartsWith("LGProResize") Then doc.Bookmarks(i).Delete()
        Next
    End Sub
End Class
