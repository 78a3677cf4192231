' Lets the user pick one of the presentations open in PowerPoint, exports its slides as PNG images
' into a temporary folder, then scans the Word document for module and lesson headings. Choosing a
' list entry sets the shared ppt presentation, which the OK handler later exports and counts. The
' Word document is captured when the form is created, so OK scans that document even if another
' one became active in the meantime. The list is filled on load and rebuilt after getting a file
' or pressing Refresh.
Imports System.IO
Imports Microsoft.Office.Interop


Public Class frmPPTOpen

    Dim wrkDir As String = ThisAddIn.LGProLibLcl & "PowerPoint Slides\Temp\"

    Dim doc As Word.Document = wApp.ActiveDocument

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        ' On Error Resume Next

        If ListBox1.SelectedIndex = -1 Then
            Beep()
            MsgText.Text = "PPT File Not Selected"
            MsgText.ForeColor = Color.Red
        Else

            ' Refresh repaints the form so the status text shows before the export holds up the
            ' form.
            Me.Cursor = Cursors.AppStarting
            MsgText.Text = "Extracting PPT slide images."
            Me.Refresh()

            'create directory if not exist
            If Not Directory.Exists(wrkDir) Then
                Directory.CreateDirectory(wrkDir)
            End If

            'get rid of all PNGs in our work Dir 

            For Each foundFile As String In Directory.GetFiles(wrkDir, "*.PNG", SearchOption.TopDirectoryOnly)

                ' Old PNGs are removed first, so after the export the folder holds only this
                ' presentation's slides.
                File.Delete(foundFile)
            Next

            'output all slides into PNGs
            ppt.Export(wrkDir, "PNG", , )

            MsgText.Text = "Scanning your guidebook for modules and lessons."
            Me.Refresh()

            doc.Activate()
            FillDTOutlineArray()

            ' Records how many slides were exported.
            dtOBCnt = ppt.Slides.Count
            Me.Cursor = Cursors.Default
            DialogResult = DialogResult.OK
            Me.Close()
        End If

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmPPT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue

        For i = 1 To pApp.Presentations.Count
            ListBox1.Items.Add(pApp.Presentations.Item(i).Name)
        Next
        ' No entry starts selected, so OK reports "PPT File Not Selected" until the user picks
        ' one.
        ListBox1.SelectedIndex = -1
    End Sub

    Private Sub VideoHelpIcon_Click(sender As Object, e As EventArgs)
        If ThisAddIn.uPrefLocalHelp Then
            Process.Start(ThisAddIn.LGPSupport & "2-Add Slides.mp4")
        Else
            Process.Start("https://www.help-videos.example/video-add-slides-step-2/")
        End If
    End Sub

    Private Sub VideoHelpIcon_MouseHover(sender As Object, e As EventArgs)

    End Sub

    Private Sub VideoHelpIcon_MouseLeave(sender As Object, e As EventArgs)

    End Sub

    Private Sub GetPPT_Button_Click(sender As Object, e As EventArgs) Handles GetPPT_Button.Click

        MsgText.Text = ""
        Dim blnHelp As Boolean = False
        If Not GetPPTfile(blnHelp) Then
            MsgText.Text = "Get PPT Canceled."
        End If

        ' The list is rebuilt whether or not the fetch succeeded, so a newly opened presentation
        ' appears.
        Refresh_Button.PerformClick()
        Me.Refresh()

    End Sub

    Private Sub Refresh_Button_Click(sender As Object, e As EventArgs) Handles Refresh_Button.Click
        MsgText.Text = ""
        ' Clearing first keeps repeated refreshes from listing names twice.
        ListBox1.Items.Clear()
        For i = 1 To pApp.Presentations.Count
            ListBox1.Items.Add(pApp.Presentations.Item(i).Name)
        Next
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ' The presentation is looked up by its listed name, and OK exports whichever one this last
        ' set.
        ppt = pApp.Presentations.Item(ListBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' Lists the guide's module and lesson names in document order: dtOutline(i, 0) is the name,
    ''' dtOutline(i, 1) is "M" for a module or "L" for a lesson, and dtMLCnt is the count. Names are
    ''' the paragraphs in the facilitator or participant module and lesson name styles.
    ''' </summary>
    Private Sub FillDTOutlineArray()
        Dim styName As String
        dtMLCnt = 0
        For Each para As Word.Paragraph In doc.Paragraphs
            styName = CType(para.Style, Word.Style).NameLocal
            If styName = "LGP Module Name" Or styName = "PGP Module Name" Or styName = "LGP Lesson Name" Or styName = "PGP Lesson Name" Then
                ' Word paragraph text ends in Chr(13), and text in table cells also carries
                ' Chr(7), so stripping both leaves the bare heading.
                dtOutline(dtMLCnt, 0) = Trim(para.Range.Text.TrimEnd(Chr(13), Chr(7)))
                ' For example, "PGP Lesson Name" doesn't end with "Module Name", so it is marked
                ' "L".
                dtOutline(dtMLCnt, 1) = If(styName.EndsWith("Module Name"), "M", "L")
                dtMLCnt += 1
                ' The count is checked after it is incremented, so at most 1500 entries (rows 0 to
                ' 1499) are written.
                If dtMLCnt > 1499 Then Exit For
            End If
        Next
    End Sub
End Class
