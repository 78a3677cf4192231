Imports Microsoft.Office.Interop

''' <summary>
''' Replaces the slide pictures in the guide with those of the presentation chosen in frmPPTOpen.
''' Add Slides titles each slide picture "Slide" and its number, so a picture is matched to the
''' slide of the same number; each new picture takes the place, width and frame of the old one.
''' Pictures are exported in the format and quality of the last import, kept in the document.
''' </summary>
Public Class frmPPTReplace
    ''' <summary>
    ''' Captured once when the form is built, like frmPPTAdd's.
    ''' </summary>
    Dim doc As Word.Document = Common.wApp.ActiveDocument
    Dim wrkDir As String = ThisAddIn.LGProLibLcl & "PowerPoint Slides\Temp\"

    Private Sub frmPPTReplace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sPPI As String
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        ImportSlides.bReplace = True
        ImportSlides.bSelective = False

        ' The same format as Add Slides; its resolution is the one the last import recorded.
        ImportSlides.extFormat = 18
        ImportSlides.extFormatName = ".png"
        ImportSlides.strFormat = "PNG"
        setDocVar("SlideFormat", ImportSlides.strFormat, doc)
        sPPI = getDocVar("SlidePPI", doc)
        If Not IsNumeric(sPPI) Then
            sPPI = "220"
            setDocVar("SlidePPI", sPPI, doc)
        End If
        My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Office & ThisAddIn.OfficeAppNumber & ThisAddIn.HKEY_CU_PPT,
                                   "ExportBitmapResolution", CInt(sPPI), Microsoft.Win32.RegistryValueKind.DWord)
        MsgText.Text = My.Resources.frmSlides_PPIQualityLast

        ' Office collections are 1-based, so list item i - 1 is slide i.
        For i As Integer = 1 To ppt.Slides.Count
            SlideList.Items.Add(My.Resources.cMsg_Slide & " " & i & "  " & SlideTitle(ppt.Slides(i)))
        Next
    End Sub

    Private Sub SelectedSlides_CheckedChanged(sender As Object, e As EventArgs) Handles SelectedSlides.CheckedChanged
        ImportSlides.bSelective = SelectedSlides.Checked
        SlideList.Enabled = SelectedSlides.Checked
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim chosen As New List(Of Integer)
        Dim pics As New List(Of Word.InlineShape)
        Dim nbr As Integer
        Dim replaced As Integer = 0
        Dim rng As Word.Range
        Dim nShp As Word.InlineShape
        Dim oldWidth As Single
        Dim oldLine As Object

        MsgText.ForeColor = Color.Blue
        If ImportSlides.bSelective Then
            For Each idx As Integer In SlideList.CheckedIndices
                chosen.Add(idx + 1)
            Next
            If chosen.Count = 0 Then
                Beep()
                MsgText.Text = My.Resources.frmSync_NothingSelected
                MsgText.ForeColor = Color.Red
                Exit Sub
            End If
        Else
            For i As Integer = 1 To ppt.Slides.Count
                chosen.Add(i)
            Next
        End If

        If MsgBox(My.Resources.mod_ImportSlides_ReplaceImages, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ThisAddIn.LGPVersion) <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            MsgText.Text = My.Resources.frmSlides_CreatingPictureFiles
            Me.Refresh()
            ImportSlides.ExportSlides()

            ' Gathered first, because each replacement changes the document's pictures.
            For Each iShp As Word.InlineShape In doc.InlineShapes
                pics.Add(iShp)
            Next
            For Each iShp As Word.InlineShape In pics
                Dim sTitle As String = CStr(iShp.Title)
                If sTitle Is Nothing OrElse Not sTitle.StartsWith("Slide") OrElse Not IsNumeric(sTitle.Substring(5)) Then Continue For
                nbr = CInt(sTitle.Substring(5))
                If Not chosen.Contains(nbr) Then Continue For

                MsgText.Text = My.Resources.frmSlides_ProcessingSlide & " " & nbr & " " & My.Resources.frmSlides_of & " " & ppt.Slides.Count
                Me.Refresh()
                oldWidth = iShp.Width
                oldLine = iShp.Line.Visible
                rng = iShp.Range
                rng.Delete()
                nShp = rng.InlineShapes.AddPicture(wrkDir & "Slide" & nbr & "." & ImportSlides.strFormat)
                nShp.LockAspectRatio = Microsoft.Office.Core.MsoTriState.msoTrue
                nShp.Width = oldWidth
                nShp.Line.Visible = oldLine
                nShp.Title = "Slide" & nbr
                nShp.AlternativeText = "Slide" & nbr
                replaced += 1
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(My.Resources.mod_ImportSlides_Error1 & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End Try

        ' Nothing matched: the guide holds no numbered pictures of the chosen slides.
        If replaced = 0 Then
            Beep()
            MsgText.Text = My.Resources.frmSlides_RequiresSlideNumbers
            MsgText.ForeColor = Color.Red
            Exit Sub
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Help_Button_Click(sender As Object, e As EventArgs) Handles Help_Button.Click, LGProLogo.Click
        Dim frmHelp As New frmHelp
        frmHelp.Text = My.Resources.rLbl_pDoc_Group8 + " ... " + My.Resources.frmPPTReplace_Name
        frmHelp.RichTextBox1.Text = My.Resources.frmPPTReplace_Help
        ' Shown modeless, so the help stays open beside this dialog.
        frmHelp.Show()
    End Sub

    ''' <summary>
    ''' The text of the slide's first shape that has any, which is its title when it has one.
    ''' </summary>
    Private Function SlideTitle(ByVal sld As PowerPoint.Slide) As String
        For Each shp As PowerPoint.Shape In sld.Shapes
            If shp.HasTextFrame = Microsoft.Office.Core.MsoTriState.msoTrue Then
                If shp.TextFrame.TextRange.Text <> "" Then Return Split(shp.TextFrame.TextRange.Text, vbCr)(0)
            End If
        Next
        Return ""
    End Function
End Class
