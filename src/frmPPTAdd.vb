' Lets the user choose where slide pictures and slide notes go in each slide block of the active
' Word document, then imports every slide of the presentation ppt as one block. On load it sets
' the export format and resolution, resets the shared ImportSlides flags and restores the column
' choices stored as document variables. The CheckedChanged handlers keep a picture and its notes
' out of the same column, and the Advanced dialog sets ImportSlides flags that this form reads
' back. OK exports the pictures through ImportSlides and builds one block per slide with Blocks.
' It fills the notes through SlideNotes and FormateNoteContent and saves the chosen columns for
' the next opening.
Imports Microsoft.Office.Interop

Public Class frmPPTAdd
    ''' <summary>
    ''' docLayout and docBlock are read from document variables on load. docBlock decides whether
    ''' the column three options are offered: they are offered for "3" or "3H", and "2" turns them
    ''' off.
    ''' </summary>
    Dim docLayout, docBlock As String
    Dim result As Integer
    ''' <summary>
    ''' doc is taken from the active document when the form is constructed, so every document
    ''' variable read and written here belongs to that document even if another document becomes
    ''' active later.
    ''' </summary>
    Dim doc As Word.Document = Common.wApp.ActiveDocument
    Dim rng As Word.Range
    ''' <summary>
    ''' wrkDir is where the exported pictures are looked up, as Slide1.PNG, Slide2.PNG and so on,
    ''' matching the name built in OK_Button_Click.
    ''' </summary>
    Dim wrkDir As String = ThisAddIn.LGProLibLcl & "PowerPoint Slides\Temp\"

    Public Sub New()
        InitializeComponent()
        ' OK_Button_Click has no Handles clause, so this line is its only wiring; without it, OK
        ' does nothing.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Advanced_Button_Click(sender As Object, e As EventArgs) Handles Advanced_Button.Click
        MsgText.Text = ""
        ' TopMost is turned off while the Advanced dialog is open so that dialog can appear in
        ' front, and it is restored afterwards.
        Me.TopMost = False
        Dim frmAdv As New frmPPTAddAdvanced
        frmAdv.ShowDialog()
        Me.TopMost = True

        ' GroupBox3 is re-enabled before the checks so that an earlier notes-only choice does not
        ' leave it disabled.
        GroupBox3.Enabled = True

        ' Notes only forces notes into column two because no picture is placed. Slide only ticks
        ' NoNotes, whose handler keeps SlideOnlyExtract true. With neither flag set, both slides
        ' and notes are extracted.
        If ImportSlides.NotesOnlyExtract Then
            GroupBox3.Enabled = False
            NoNotes.Checked = False
            NotesInCol2.Checked = True
            NotesInCol2.Enabled = True
        ElseIf ImportSlides.SlideOnlyExtract Then
            NoNotes.Checked = True
        Else
            ImportSlides.SlideNotesExtract = True
        End If
        If ImportSlides.ImportOptions Then
            MsgText.Text = "Slide import options added."
        End If
    End Sub
    Private Sub frmAddImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgText.Text = ""
        ' The output is set to PNG each time the form opens; strFormat also supplies the file
        ' extension the import loop opens.
        ImportSlides.extFormat = 18
        ImportSlides.extFormatName = ".png"
        ImportSlides.strFormat = "PNG"
        Dim slideFormat As String = "SlideFormat"
        setDocVar(slideFormat, ImportSlides.strFormat, doc)
        ' The PowerPoint export resolution is written to the current user's registry before
        ' ExportSlides runs, so the pictures exported on OK use 300. The document separately
        ' records 220 as SlidePPI.
        My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Office & ThisAddIn.OfficeAppNumber & ThisAddIn.HKEY_CU_PPT,
                                   "ExportBitmapResolution", 300, Microsoft.Win32.RegistryValueKind.DWord)
        slideFormat = "SlidePPI"
        Dim pptPPI As String = "220"
        setDocVar(slideFormat, pptPPI, doc)
        ' All shared ImportSlides flags and the bundle choice are reset so that settings from an
        ' earlier run, or from a previous Advanced dialog, do not carry into this one.
        ImportSlides.SlideOnlyExtract = False
        ImportSlides.NotesOnlyExtract = False
        ImportSlides.SlideNotesExtract = False
        ImportSlides.SlideTextExtract = False
        ImportSlides.PresenterOnlyNotes = False
        ImportSlides.ParticipantOnlyNotes = False
        ImportSlides.ProducerOnlyNotes = False
        ImportSlides.AddBundle = 0

        Dim dataName As String = "docLayout"
        docLayout = getDocVar(dataName, doc)
        dataName = "docBlock"
        docBlock = getDocVar(dataName, doc)
        dataName = "slideLocation"
        Common.slideLocation = getDocVar(dataName, doc)
        dataName = "noteLocation"
        Common.noteLocation = getDocVar(dataName, doc)
        dataName = "virtualClass"
        Common.virtualClass = getDocVar(dataName, doc)

        ' Defaults are set first and the saved locations after, so a stored slideLocation or
        ' noteLocation overrides them. Each Checked assignment fires the CheckedChanged handlers
        ' below, which adjust the enabled states. A block value of "2" turns the column three
        ' options off.
        If docBlock = "2" Then
            ImgInCol2.Checked = True
            NotesBelow.Checked = True
            ImgInCol3.Enabled = False
            NotesInCol3.Enabled = False
        Else
            ImgInCol1.Enabled = True
            ImgInCol2.Enabled = True
            ImgInCol3.Enabled = True
            ImgInCol2.Checked = True
            NotesBelow.Checked = True
            ' A virtual class layout puts the picture in column one and the notes in column two,
            ' and locks the other choices.
            If Start.VClassroom Or Common.virtualClass = "1" Then
                ImgInCol1.Checked = True
                NotesInCol2.Checked = True
                ImgInCol2.Enabled = False
                ImgInCol3.Enabled = False
                NotesInCol3.Enabled = False
                NotesBelow.Enabled = False
            End If

        End If
        ' Any stored value other than "1", "2" or "3" leaves the defaults above in place.
        If Common.slideLocation = "1" Then
            ImgInCol1.Checked = True
        ElseIf Common.slideLocation = "2" Then
            ImgInCol2.Checked = True
        ElseIf Common.slideLocation = "3" Then
            ImgInCol3.Checked = True
        End If
        If Common.noteLocation = "1" Then
            NotesBelow.Checked = True
        ElseIf Common.noteLocation = "2" Then
            NotesInCol2.Checked = True
        ElseIf Common.noteLocation = "3" Then
            NotesInCol3.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' These handlers act only when their option becomes checked; unchecking does nothing, so
    ''' enabling is left to whichever option is checked next. Notes in column three are offered only
    ''' for "3" and "3H" blocks.
    ''' </summary>
    Private Sub ImgInCol1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgInCol1.CheckedChanged
        If ImgInCol1.Checked Then
            If docBlock = "3" Or docBlock = "3H" Then
                NotesInCol2.Enabled = True
                NotesInCol3.Enabled = True
                NotesBelow.Enabled = True
            Else
                NotesInCol2.Enabled = True
                NotesBelow.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' A picture in column two rules out notes in column two, so that option is cleared and
    ''' disabled.
    ''' </summary>
    Private Sub ImgInCol2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgInCol2.CheckedChanged
        If ImgInCol2.Checked Then
            If docBlock = "3" Or docBlock = "3H" Then
                NotesBelow.Enabled = True
                NotesInCol2.Enabled = False
                NotesInCol3.Enabled = True
                NotesInCol2.Checked = False
            Else
                NotesBelow.Enabled = True
                NotesInCol2.Enabled = False
                NotesInCol2.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' A picture in column three rules out notes in column three.
    ''' </summary>
    Private Sub ImgInCol3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgInCol3.CheckedChanged
        If ImgInCol3.Checked Then
            NotesInCol2.Enabled = True
            NotesInCol3.Checked = False
            NotesInCol3.Enabled = False
            NotesBelow.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Notes in column two take that column from the picture; NotesInCol3 below does the same for
    ''' column three.
    ''' </summary>
    Private Sub NotesInCol2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesInCol2.CheckedChanged
        If NotesInCol2.Checked Then
            If docBlock = "3" Or docBlock = "3H" Then
                ImgInCol2.Checked = False
                ImgInCol1.Enabled = True
                ImgInCol2.Enabled = False
                ImgInCol3.Enabled = True
            Else
                ImgInCol2.Checked = False
                ImgInCol1.Enabled = True
                ImgInCol2.Enabled = False

            End If
        End If
    End Sub
    Private Sub NotesInCol3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesInCol3.CheckedChanged
        If NotesInCol3.Checked Then
            ImgInCol1.Enabled = True
            ImgInCol2.Enabled = True
            ImgInCol3.Enabled = False
            ImgInCol3.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Notes below the block go in a new row, so every picture column is allowed again, with column
    ''' three allowed only in three-column blocks.
    ''' </summary>
    Private Sub NotesBelow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesBelow.CheckedChanged
        If NotesBelow.Checked Then
            If docBlock = "3" Or docBlock = "3H" Then
                ImgInCol1.Enabled = True
                ImgInCol2.Enabled = True
                ImgInCol3.Enabled = True
            Else
                ImgInCol1.Enabled = True
                ImgInCol2.Enabled = True
            End If
        End If
    End Sub

    Private Sub VideoHelp_Click(sender As Object, e As EventArgs) Handles VideoHelp.Click
        Process.Start("https://www.vendor.example/syvatec-pro-ribbon-help-videos/v/add-slides-as-you-start-a-facilitator-guide")
    End Sub
    Private Sub VideoHelp_MouseHover(sender As Object, e As EventArgs) Handles VideoHelp.MouseHover
    End Sub
    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        Dim frmHelp As New frmHelp
        frmHelp.Text = My.Resources.rLbl_pDoc_Group8 + " ... " + My.Resources.frmPPTAdd_Name
        frmHelp.RichTextBox1.Text = My.Resources.frmPPTAdd_Help
        frmHelp.Show()
    End Sub
    Private Sub VideoHelp_MouseLeave(sender As Object, e As EventArgs) Handles VideoHelp.MouseLeave
    End Sub
    ''' <summary>
    ''' NoNotes mirrors SlideOnlyExtract, which OK_Button_Click uses to force noteCol to zero
    ''' whatever notes option is checked.
    ''' </summary>
    Private Sub NoNotes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoNotes.CheckedChanged
        If NoNotes.Checked Then
            ImportSlides.SlideOnlyExtract = True
        Else
            ImportSlides.SlideOnlyExtract = False
        End If
    End Sub
    Private Sub Help_Button_Click(sender As Object, e As EventArgs) Handles Help_Button.Click
        Dim frmHelp As New frmHelp
        frmHelp.Text = My.Resources.rLbl_pDoc_Group8 + " ... " + My.Resources.frmPPTAdd_Name
        frmHelp.RichTextBox1.Text = My.Resources.frmPPTAdd_Help
        frmHelp.Show()
    End Sub
    ''' <summary>
    ''' The import itself. The slides are exported again at the resolution now set for PowerPoint
    ''' (this form and its Options set it after frmPPTOpen's export), then each slide becomes a
    ''' slide block at the insertion point: its picture in the chosen column (in column one it takes
    ''' the place of the block's icon), its notes in the chosen column or in a new row beneath,
    ''' and after the block the chosen bundle. The picture is titled "Slide" and its number, which
    ''' is how Replace Slides finds it again. The chosen locations are kept in the document.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Column two is the picture default when neither column one nor column three is checked;
        ' column one wins over column three if both are checked.
        Dim imgCol As Integer = 2
        Dim noteCol As Integer = 0
        Dim tbl As Word.Table
        Dim oCell As Word.Cell
        Dim cRng As Word.Range
        Dim pRng As Word.Range
        Dim iShp As Word.InlineShape
        Dim sNotes As String
        Dim slideCount As Integer

        Try
            MsgText.ForeColor = Color.Blue
            If ImgInCol1.Checked Then
                imgCol = 1
            ElseIf ImgInCol3.Checked Then
                imgCol = 3
            End If
            ' 0 is no notes, 1 a new row beneath, 2 and 3 the column.
            If NotesBelow.Checked Then
                noteCol = 1
            ElseIf NotesInCol2.Checked Then
                noteCol = 2
            ElseIf NotesInCol3.Checked Then
                noteCol = 3
            End If
            If ImportSlides.SlideOnlyExtract Then noteCol = 0

            ' These are saved before importing so the next opening of this form restores the same
            ' layout. When notes are skipped, 0 is stored.
            Common.slideLocation = CStr(imgCol)
            Common.noteLocation = CStr(noteCol)
            setDocVar("slideLocation", Common.slideLocation, doc)
            setDocVar("noteLocation", Common.noteLocation, doc)

            Me.Cursor = Cursors.WaitCursor
            ' The count is read once, and the loop assumes the export wrote one file per slide,
            ' numbered from 1.
            slideCount = ppt.Slides.Count
            ' Notes only skips the export because no picture is inserted.
            If Not ImportSlides.NotesOnlyExtract Then
                MsgText.Text = My.Resources.frmSlides_CreatingPictureFiles
                Me.Refresh()
                ImportSlides.ExportSlides()
            End If

            For i As Integer = 1 To slideCount
                MsgText.Text = My.Resources.frmSlides_ProcessingSlide & " " & i & " " & My.Resources.frmSlides_of & " " & slideCount
                Me.Refresh()
                ' The block leaves the insertion point in its second cell.
                Blocks.InsertBlock("zLGPIconLCD", 1)
                ' Tables(1) of the selection is the block just inserted, since the insertion point
                ' sits inside it.
                tbl = Common.wApp.Selection.Tables(1)

                If Not ImportSlides.NotesOnlyExtract Then
                    oCell = tbl.Rows(1).Cells(imgCol)
                    ' In column one, the block's icon is deleted and the picture takes its place
                    ' at the same spot. In any other column, or in column one with no icon, the
                    ' picture goes after the existing content.
                    If imgCol = 1 And oCell.Range.InlineShapes.Count > 0 Then
                        cRng = oCell.Range.InlineShapes(1).Range
                        cRng.Delete()
                    Else
                        cRng = CellEnd(oCell)
                    End If
                    iShp = cRng.InlineShapes.AddPicture(wrkDir & "Slide" & i & "." & ImportSlides.strFormat)
                    ' The icon style marks the picture as a slide picture for Resize.
                    iShp.Range.Style = "zLGPIconLCD"
                    iShp.LockAspectRatio = Microsoft.Office.Core.MsoTriState.msoTrue
                    ' The width is capped at the cell width less 0.2 inch (14.4 points). For a
                    ' 216-point cell the picture is at most 201.6 points wide, and the locked
                    ' aspect ratio scales the height with it.
                    If iShp.Width > oCell.Width - Common.wApp.InchesToPoints(0.2) Then
                        iShp.Width = oCell.Width - Common.wApp.InchesToPoints(0.2)
                    End If
                    If ThisAddIn.uPrefSlideFrame Then
                        iShp.Line.Visible = Microsoft.Office.Core.MsoTriState.msoTrue
                    Else
                        iShp.Line.Visible = Microsoft.Office.Core.MsoTriState.msoFalse
                    End If
                    ' Title and alternative text both get "Slide" plus the slide number, for
                    ' example Slide7.
                    iShp.Title = "Slide" & i
                    iShp.AlternativeText = "Slide" & i
                End If

                If noteCol > 0 Then
                    sNotes = SlideNotes(ppt.Slides(i))
                    ' A slide with empty notes gets no notes text and, when notes go below, no
                    ' extra row.
                    If sNotes <> "" Then
                        If noteCol = 1 Then
                            ' Notes below go into cell two of a row added at the end of the
                            ' block's table.
                            tbl.Rows.Add()
                            cRng = CellEnd(tbl.Rows(tbl.Rows.Count).Cells(2))
                        Else
                            cRng = CellEnd(tbl.Rows(1).Cells(noteCol))
                        End If
                        ' InsertAfter on the collapsed range extends it over the inserted text, so
                        ' the loop below formats only the notes just added, one paragraph at a
                        ' time.
                        cRng.InsertAfter(sNotes)
                        For Each oPara As Word.Paragraph In cRng.Paragraphs
                            pRng = oPara.Range
                            FormateNoteContent(pRng)
                        Next
                    End If
                End If

                ' The next slide, or the bundle, goes below this block.
                cRng = tbl.Range
                cRng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
                cRng.Select()
                ' A bundle, when chosen in Advanced, follows every slide block, not only the last
                ' one.
                If ImportSlides.AddBundle > 0 Then
                    Blocks.InsertCBlkBundle(CStr(ImportSlides.AddBundle))
                End If
            Next

            Me.Cursor = Cursors.Default
            MsgText.Text = ""
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(My.Resources.mod_ImportSlides_Error1 & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' A collapsed range at the end of the cell's content; when the cell already holds something,
    ''' on a new paragraph of its own.
    ''' </summary>
    Private Function CellEnd(ByVal oCell As Word.Cell) As Word.Range
        Dim r As Word.Range = oCell.Range
        ' The cell range ends with the end-of-cell marker, so dropping one character leaves only
        ' the content. An empty cell gives Start = End, so the range is collapsed there without
        ' adding a paragraph.
        r.MoveEnd(Word.WdUnits.wdCharacter, -1)
        If r.Start < r.End Then r.InsertParagraphAfter()
        r.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
        Return r
    End Function

    ''' <summary>
    ''' The slide's notes, one paragraph per line, after the slide's own text when Slide Text is
    ''' chosen. With a Presenter, Participant or Producer Only choice, only the sections between
    ''' that kind's opening and closing tags are kept, tags included.
    ''' </summary>
    Private Function SlideNotes(ByVal sld As PowerPoint.Slide) As String
        Dim sText As String = ""
        Dim sKept As String = ""
        Dim inside As Boolean = False
        ' Placeholder 2 of the notes page is taken as the notes body. Chr(11) is PowerPoint's line
        ' break and is turned into a paragraph mark, so "A", a line break, then "B" becomes two
        ' Word paragraphs.
        Dim sNotes As String = sld.NotesPage.Shapes.Placeholders(2).TextFrame.TextRange.Text.Replace(Chr(11), vbCr)

        If ImportSlides.PresenterOnlyNotes Or ImportSlides.ParticipantOnlyNotes Or ImportSlides.ProducerOnlyNotes Then
            For Each sLine As String In sNotes.Split(Chr(13))
                If (ImportSlides.PresenterOnlyNotes And sLine.Contains("<presenter only")) Or
                        (ImportSlides.ParticipantOnlyNotes And sLine.Contains("<participant only")) Or
                        (ImportSlides.ProducerOnlyNotes And sLine.Contains("<producer only")) Then
                    ' inside is set before the line is appended and cleared after it, so both the
                    ' opening and the closing tag lines are kept. A section with no closing tag
                    ' runs to the end of the notes, and notes with no matching tag give an empty
                    ' string.
                    inside = True
                End If
                If inside Then sKept &= sLine & vbCr
                If (ImportSlides.PresenterOnlyNotes And sLine.Contains("</end presenter only>")) Or
                        (ImportSlides.ParticipantOnlyNotes And sLine.Contains("</end participant only>")) Or
                        (ImportSlides.ProducerOnlyNotes And sLine.Contains("</end producer only>")) Then
                    inside = False
                End If
            Next
            sNotes = sKept
        End If

        If ImportSlides.SlideTextExtract Then
            ' Each shape with non-empty text adds its text and a paragraph mark, in shape order,
            ' ahead of the notes.
            For Each shp As PowerPoint.Shape In sld.Shapes
                If shp.HasTextFrame = Microsoft.Office.Core.MsoTriState.msoTrue Then
                    If shp.TextFrame.TextRange.Text <> "" Then sText &= shp.TextFrame.TextRange.Text.Replace(Chr(11), vbCr) & vbCr
                End If
            Next
        End If

        ' Trailing paragraph marks are trimmed so that no empty paragraph is left at the end of
        ' the cell.
        Return (sText & sNotes).TrimEnd(Chr(13))
    End Function

    ''' <summary>
    ''' Formats the first paragraph of the given range and always returns True. xRng is reassigned
    ''' to that paragraph, then narrowed to the label that is made bold.
    ''' </summary>
    Private Function FormateNoteContent(ByRef xRng As Word.Range) As Boolean
        Dim oPara As Word.Paragraph

        oPara = xRng.Paragraphs(1)
        With oPara
            ' Find "only" labels and mark them blue
            If .Range.Text.Contains("<presenter only") Or .Range.Text.Contains("</end presenter only>") Or
                    .Range.Text.Contains("<participant only") Or .Range.Text.Contains("</end participant only>") Or
                    .Range.Text.Contains("<producer only") Or .Range.Text.Contains("</end producer only>") Then
                ' Any paragraph that contains an opening or closing tag is colored blue in full.
                .Range.Font.ColorIndex = Word.WdColorIndex.wdBlue
            End If
            Dim sTextItem As String = .Range.Text
            xRng = .Range
            ' Labels are matched case-sensitively at the start of the paragraph, and the bolded
            ' length equals the label with its colon; for example, "BREAKOUT:" is 9 characters.
            If sTextItem.StartsWith("SAY:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 4)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("ASK:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 4)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("DO:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 3)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("NOTE:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 5)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("CHAT:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 5)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("POLL:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 5)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("FILES:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 6)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("BREAKOUT:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 9)
                xRng.Font.Bold = True
            End If
            If sTextItem.StartsWith("TRANSITION:") Then
                xRng.SetRange(.Range.Start, .Range.Start + 11)
                xRng.Font.Bold = True
            End If
        End With
        Return True
    End Function
End Class
