' Lets the user insert into the active Word document either image files picked from disk or
' content copied from another document. OK stores the target document and selection in doc and rng
' and checks the chosen options. For pictures it runs InsertPic, which for each file may call
' InsertFloatingTableCell, then SetImageSizeAndBorder and InsertImage. For a document it runs
' InsertDoc, which opens the source, prepares the temporary document trnsDoc and enables Insert;
' each Insert then copies the source selection to rng and moves rng past the copy. The border
' settings made in the form are kept in fields and read when each picture is styled, and
' Cancel_Button closes the source and temporary documents and deletes the temporary file.
Option Explicit On

Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports System.IO

Public Class frmInsertImages

    Private colorIndex As Single
    ''' <summary>
    ''' Border weight in points, parsed from Border_Width (1 to 4) in OK and applied to each
    ''' picture's line.
    ''' </summary>
    Private lineWidth As Integer
    ''' <summary>
    ''' Border line style derived in OK from Border_Style's index; SetImageSizeAndBorder converts it
    ''' with CInt before it becomes the picture's Line.Style.
    ''' </summary>
    Private lineStyle As Single
    ''' <summary>
    ''' Red, green and blue border components, each 0 to 255, updated only by the R, G and B
    ''' TextChanged handlers and passed to RGB when a border is drawn.
    ''' </summary>
    Private Rcolor As Long
    Private Gcolor As Long
    Private Bcolor As Long
    Private strSelective As String
    Private bErr As Boolean
    Private CustomCaption As Boolean
    ''' <summary>
    ''' Set by InsertFloatingTableCell when it wraps the next picture in a new one-cell table;
    ''' InsertImage reads it to move the selection out of that table, then clears it.
    ''' </summary>
    Private InsertedTable As Boolean
    ''' <summary>
    ''' Set when InsertPic switches a table's autofit off for unscaled pictures, so that autofit is
    ''' switched back on after all files are inserted.
    ''' </summary>
    Private bAutoSize As Boolean
    ''' <summary>
    ''' Becomes True after the first successful Insert; Cancel_Button uses it to choose between the
    ''' OK and Cancel dialog results.
    ''' </summary>
    Private doneOK As Boolean
    ''' <summary>
    ''' True when the source document has none of the three document variables set to "1"; its
    ''' content is then routed through trnsDoc for style conversion.
    ''' </summary>
    Private xDocFormat As Boolean

    ''' <summary>
    ''' Target document and insertion range, captured in OK; every Insert writes to rng.
    ''' </summary>
    Private doc As Document
    Private rng As Range
    ''' <summary>
    ''' Source document opened by InsertDoc; xRng being set is what tells Cancel_Button that source
    ''' and temporary documents need closing.
    ''' </summary>
    Private xDoc As Document
    Private xRng As Range
    ''' <summary>
    ''' Temporary document built on the target's template and saved under the user temp folder; it
    ''' holds each converted selection.
    ''' </summary>
    Private trnsDoc As Document
    Private trnsRng As Range

    Public Sub New()
        InitializeComponent()
        ' Load and the Insert button's Click are attached here with AddHandler, while the other
        ' handlers are bound with Handles clauses.
        AddHandler Load, AddressOf frmInsertImages_Load
        AddHandler Button_InsertObject.Click, AddressOf Button_InsertObject_Click
    End Sub

    ''' <summary>
    ''' Fills the border style and width lists and the caption labels Word knows, and starts with
    ''' the grey Auto border colour. Choosing a style or width switches the border on, so No Border
    ''' is set again after the lists are set.
    ''' </summary>
    Private Sub frmInsertImages_Load(sender As Object, e As EventArgs)
        MsgText.Text = "For help click the logo"
        MsgText.ForeColor = Drawing.Color.Blue
        ' The swatch colours match the RGB triples that the four preset colour handlers write into
        ' the R, G and B boxes.
        Border_Color_Auto.BackColor = Drawing.Color.FromArgb(179, 179, 179)
        Border_Color_Blue.BackColor = Drawing.Color.FromArgb(153, 204, 255)
        Border_Color_Green.BackColor = Drawing.Color.FromArgb(153, 204, 0)
        Border_Color_Red.BackColor = Drawing.Color.FromArgb(255, 153, 204)
        ' The order matters: OK turns index 0 to 4 into line styles 1 to 5 and index 5 into -2.
        Border_Style.Items.Add("Single")
        Border_Style.Items.Add("ThinThin")
        Border_Style.Items.Add("ThinThick")
        Border_Style.Items.Add("ThickThin")
        Border_Style.Items.Add("ThinThickThin")
        Border_Style.Items.Add("Mixed")
        Border_Width.Items.Add("1")
        Border_Width.Items.Add("2")
        Border_Width.Items.Add("3")
        Border_Width.Items.Add("4")
        Border_Style.SelectedIndex = 0
        Border_Width.SelectedIndex = 0
        ' The labels come from the Word application's CaptionLabels collection, so the name later
        ' passed to InsertCaption is one Word already knows, including labels the user has
        ' defined.
        For Each cLabel As CaptionLabel In wApp.CaptionLabels
            Caption_Label.Items.Add(cLabel.Name)
        Next
        ' OK takes the first label while this prompt is still showing.
        Caption_Label.Text = "Select Label"
        ' The starting state matches the Auto preset; writing 179 into the three boxes fires their
        ' TextChanged handlers, which also paint the sample swatch.
        colorIndex = 11776947
        lineStyle = 1
        lineWidth = 1
        Rcolor = 179
        Gcolor = 179
        Bcolor = 179
        Border_Color_R.Text = Rcolor
        Border_Color_G.Text = Gcolor
        Border_Color_B.Text = Bcolor
        Border_No.Checked = True
        ' Insert is enabled once a source document is open.
        Button_InsertObject.Enabled = False
        ' No Insert has succeeded yet, so closing now would return Cancel.
        doneOK = False
    End Sub

    ''' <summary>
    ''' Copies what is selected in the source document to the place saved in the target when OK
    ''' was clicked, then sets the place after the copy, so each further Insert follows the last.
    ''' Content from a document that is not a guide goes through the temporary document, where its
    ''' headings and program name are turned into the guide's styles first.
    ''' </summary>
    Private Sub Button_InsertObject_Click(sender As Object, e As EventArgs)
        Dim srcRng As Range
        On Error GoTo ERR_Renamed

        MsgText.ForeColor = Drawing.Color.Blue
        ' The source is activated first so that Selection refers to what the user selected there.
        xDoc.Activate()
        srcRng = wApp.Selection.Range
        ' A collapsed selection (Start equal to End) is refused and rng stays where it was.
        If srcRng.Start = srcRng.End Then
            Beep()
            MsgText.Text = "Select the content to insert in the source document, then click Insert."
            MsgText.ForeColor = Drawing.Color.Red
            Exit Sub
        End If

        If xDocFormat Then
            ' trnsDoc is emptied before each copy, so only the current selection is converted.
            trnsRng = trnsDoc.Content
            trnsRng.Delete()
            trnsRng.FormattedText = srcRng.FormattedText
            PerformLGPStyleConversion(trnsDoc)
            ' End - 1 leaves out the document's closing paragraph mark, so it isn't carried into
            ' the target.
            srcRng = trnsDoc.Range(0, trnsDoc.Content.End - 1)
        End If

        ' On the first Insert rng is still the selection captured in OK, so any target text
        ' selected then is replaced; later Inserts land on a collapsed point.
        rng.FormattedText = srcRng.FormattedText
        ' Collapsing to the end places rng after the copied content, so the next Insert follows it
        ' instead of overwriting it.
        rng.Collapse(WdCollapseDirection.wdCollapseEnd)
        doneOK = True

        MsgText.Text = "Inserted. Select more content in the source document and click Insert, or click Close."
        ' The source is brought back to the front so the user can select the next piece.
        xDoc.Activate()
        Exit Sub
' A failed Insert only shows the error; doneOK and rng keep their previous values.
ERR_Renamed:
        MsgBox("Insert Object Error" & vbCr & Err.Description, vbCritical, ThisAddIn.LGPVersion)
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Each failing close or delete step is skipped, so the form still closes.
        On Error Resume Next

        ' This block runs only after InsertDoc opened a source; both documents are closed without
        ' saving.
        If xRng IsNot Nothing And xDoc IsNot Nothing Then
            xDoc.Close(WdSaveOptions.wdDoNotSaveChanges)
            ' The path is read before the close, because FullName can't be read from a document
            ' that is already closed.
            Dim trnsPath As String = trnsDoc.FullName
            trnsDoc.Close(WdSaveOptions.wdDoNotSaveChanges)
            If File.Exists(trnsPath) Then
                File.Delete(trnsPath)
            End If
        End If

        ' OK is returned only if at least one Insert succeeded; a picture run closed through
        ' PerformClick leaves doneOK False and so returns Cancel.
        If doneOK Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()

    End Sub

    Private Sub UserForm_QueryClose(Cancel As Integer, CloseMode As Integer)

        ' Close mode 0 is refused with a beep and a message pointing to the Close button.
        If CloseMode = 0 Then
            Beep()
            MsgText.Text = "Use the ""Close"" button."
            Cancel = -1
        End If

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Any failing statement is skipped; for example non-numeric Scale_Amount text makes CInt
        ' fail, tmpCount keeps its default 0, and the zero message is shown.
        On Error Resume Next

        MsgText.Text = "For help click the logo"
        MsgText.ForeColor = Drawing.Color.Blue
        ' These become the target document and insertion point that Insert uses later.
        doc = wApp.ActiveDocument
        rng = wApp.Selection.Range

        'Insert restrictions
        Dim sty As Style = rng.Style
        ' Inserting is refused when the selection is inside the first cell of a table's first row
        ' and its style name starts with "zLGPIcon".
        If rng.Information(WdInformation.wdWithInTable) Then
            If rng.InRange(rng.Rows(1).Cells(1).Range) And sty.NameLocal.StartsWith("zLGPIcon") Then

                MsgText.Text = "You are trying to insert something into Cell 1 of a lesson block. This is not allowed. Change the insertion point."
                MsgText.ForeColor = Drawing.Color.Red
                Beep()
                doc.Activate()
                Exit Sub
            End If
        End If


        ' Document mode skips the scale and caption checks, since Selected_Document disables those
        ' groups.
        If Selected_Document.Checked = True Then
            InsertDoc()
            Exit Sub
        End If

        'Verify Adjustment Amount
        If Scale_Width.Checked = True Or Scale_Height.Checked = True Then

            If Scale_Amount.Text = "" Then
                Beep()
                MsgText.Text = "Numeric Adjustment Value Required"
                MsgText.ForeColor = Drawing.Color.Red
                Scale_Amount.Focus()
                Exit Sub
            End If

            ' InStr returns the position of the match and any non-zero result counts as True, so a
            ' "-" anywhere in the text is rejected.
            If InStr(1, Scale_Amount.Text, "-") Then
                Beep()
                MsgText.Text = "Negative values are not allowed."
                MsgText.ForeColor = Drawing.Color.Red
                Scale_Amount.Focus()
                Exit Sub
            End If

            ' CInt rounds, so "0.4" becomes 0 and is rejected, while "1.5" passes here and the
            ' later CSng reads keep it as 1.5.
            Dim tmpCount As Integer = CInt(Scale_Amount.Text)
            If tmpCount = 0 Then
                Beep()
                MsgText.Text = "Value must not be zero."
                MsgText.ForeColor = Drawing.Color.Red
                Scale_Amount.Focus()
                Exit Sub
            End If
            tmpCount = 0
        End If

        'Verify Label and Position are selected, if necessary.
        If Caption_Insert.Checked = True Then
            ' Left unset, the label falls back to the first caption label and the position to the
            ' first list entry.
            If Caption_Label.Text = "Select Label" Then
                Caption_Label.SelectedIndex = 0
            End If
            If Caption_Position.SelectedIndex = -1 Then
                Caption_Position.SelectedIndex = 0
            End If
        End If

        ' The result reaches Line.Style through CInt; for example ThinThick at index 2 gives 3.
        lineStyle = Border_Style.SelectedIndex + 1
        If lineStyle = 6 Then lineStyle = -2

        lineWidth = CInt(Border_Width.Text)

        ' After the pictures go in, the form closes through Cancel_Button's handler, which finds
        ' no source document and only sets the dialog result.
        If Selected_Picture.Checked = True Then
            InsertPic()
            Cancel_Button.PerformClick()
            Exit Sub
        End If

        ' Reached only when neither the picture nor the document option is checked.
        wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)

        MsgText.Text = "Action Complete."
        Me.Close()

    End Sub

    Private Sub InsertDoc()
        ' The picker starts in the process's current directory.
        Dim CurDrive As String = CurDir()
        On Error GoTo ERR_Renamed
        ' TopMost is turned off while Word's file dialog is open so the dialog can appear above
        ' the form, and it is restored on both paths.
        TopMost = False
        Dim FD As FileDialog = wApp.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
        With FD
            .Title = "Select the file you want to use."
            .InitialFileName = CurDrive
            .Filters.Clear()
            .AllowMultiSelect = False
            .Filters.Add(My.Resources.cMsg_AllWordFiles, "*.docx; *.docm; *.doc", 1)
        End With

        ' Show returns 0 when the user cancels; nothing is opened and Insert stays disabled.
        If FD.Show = 0 Then
            TopMost = True
            FD.Filters.Clear()
            Exit Sub
        End If

        FD.Filters.Clear()
        TopMost = True
        ' SelectedItems is 1-based; multiple selection is off, so the first item is the only one.
        xDoc = wApp.Documents.Open(FD.SelectedItems(1))
        xRng = xDoc.Content
        FD = Nothing


        'Enable the insert function.
        MsgText.Text = "The ""Insert"" button is now enabled. After making selections from the source document, click Insert."
        MsgText.ForeColor = Drawing.Color.Blue
        ' OK is disabled so a second source can't be opened over this one while Insert is in use.
        OK_Button.Enabled = False
        ' Any one of the three variables set to "1" marks the source as already in the guide
        ' format, so Insert copies its selection directly.
        If getDocVar("LGProDoc", xDoc) = "1" Or getDocVar("PGProDoc", xDoc) = "1" Or getDocVar("LGProEDoc", xDoc) = "1" Then
            xDocFormat = False
        Else
            xDocFormat = True
        End If

        ' make a temp document.
        trnsDoc = wApp.Documents.Add(Template:=doc.AttachedTemplate.FullName)
        ' The file is saved under a fixed name in the user temp folder; Cancel_Button deletes it
        ' on close.
        trnsDoc.SaveAs2(ThisAddIn.LGPUserTempDir & "Temp.docx", , , , False)
        trnsRng = trnsDoc.Content
        ' trnsDoc is minimized because Insert works on it only through its ranges.
        trnsDoc.ActiveWindow.WindowState = WdWindowState.wdWindowStateMinimize
        ' Restore our source document.
        xDoc.Activate()
        ' Insert is enabled only when every step above succeeded, since an error jumps past this
        ' line.
        Button_InsertObject.Enabled = True
        Exit Sub
ERR_Renamed:
        MsgBox("Insert Document Error" & vbCr & Err.Description, vbCritical, ThisAddIn.LGPVersion)
    End Sub
    Private Sub InsertPic()
        ' Reset File Dialog to original directory.
        Dim CurDrive As String
        Dim i As Integer
        Dim FileName As String
        Dim FolderPath As String

        ' These locals hide the doc and rng fields, so pictures go to the document and selection
        ' active at this moment.
        Dim doc As Document = wApp.ActiveDocument
        Dim rng As Range = wApp.Selection.Range

        If doc.Name = doc.FullName Then
            CurDrive = CurDir()
        Else
            CurDrive = CurDir()
        End If
        On Error GoTo ERR_Renamed
        ' In a table with no scaling, autofit is switched off so the table keeps its widths while
        ' pictures go in; bAutoSize records that it must be switched back on.
        If wApp.Selection.Information(WdInformation.wdWithInTable) Then
            If Scale_None.Checked = True Then
                If wApp.Selection.Tables(1).AllowAutoFit = True Then
                    wApp.Selection.Tables(1).AutoFitBehavior(WdAutoFitBehavior.wdAutoFitFixed)
                    bAutoSize = True
                End If
            End If
        End If

        TopMost = False
        Dim FD As FileDialog = wApp.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
        With FD
            .Title = "Select the image file to insert. Multiple selections allowed."
            .InitialFileName = CurDrive
            .AllowMultiSelect = True
        End With

        If FD.Show = 0 Then
            TopMost = True
            Exit Sub
        End If
        TopMost = True

        ' Files are handled in the order the dialog returns them; each goes at the current
        ' selection, which InsertImage moves past the picture and its caption.
        For i = 1 To FD.SelectedItems.Count

            ' When Word's default wrap is not inline and captions are wanted, each picture is put
            ' in its own floating one-cell table so picture and caption float together.
            If wApp.Options.PictureWrapType <> WdWrapTypeMerged.wdWrapMergeInline And Caption_Insert.Checked = True Then
                InsertFloatingTableCell()
            End If

            ' The title holds the file name without extension; for example "C:\img\cat.png" gives
            ' "cat".
            FileName = CStr(Path.GetFileNameWithoutExtension(FD.SelectedItems(i)))
            FolderPath = CStr(Path.GetDirectoryName(FD.SelectedItems(i) & wApp.PathSeparator))


            Dim iShp As InlineShape
            ' The three options map onto AddPicture's LinkToFile and SaveWithDocument arguments:
            ' embedded uses the defaults, linked passes True and False, and Both passes True and
            ' True.
            If Insert_Embedded.Checked = True Then
                iShp = wApp.Selection.InlineShapes.AddPicture(FD.SelectedItems(i))
                SetImageSizeAndBorder(doc, iShp.Range, "")
                iShp.Title = FileName
                iShp.AlternativeText = FolderPath
            ElseIf Insert_Linked.Checked = True Then
                iShp = wApp.Selection.InlineShapes.AddPicture(FD.SelectedItems(i), True, False)
                SetImageSizeAndBorder(doc, iShp.Range, "")
                iShp.Title = FileName
                iShp.AlternativeText = FolderPath
            Else 'Both
                iShp = wApp.Selection.InlineShapes.AddPicture(FD.SelectedItems(i), True, True)
                SetImageSizeAndBorder(doc, iShp.Range, "")
                iShp.Title = FileName
                iShp.AlternativeText = FolderPath
            End If

            ' InsertImage adds the caption, if any, and leaves the selection where the next
            ' picture should go.
            InsertImage(doc, FileName, iShp)

        Next i

        FD = Nothing

        ' Autofit is restored only if the selection is still inside a table after the loop.
        If bAutoSize = True Then
            If wApp.Selection.Information(WdInformation.wdWithInTable) Then

                bAutoSize = False
                wApp.Selection.Tables(1).AllowAutoFit = True
            End If
        End If


        Exit Sub
ERR_Renamed:
        MsgBox("Insert Picture Error" & vbCr & Err.Description, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
    End Sub

    Private Sub InsertFloatingTableCell()

        ' Inside an existing table nothing is added, so the picture goes inline in the current
        ' cell and InsertedTable keeps its value.
        If wApp.Selection.Information(WdInformation.wdWithInTable) Then
            Return
        End If

        InsertedTable = True
        ' Insert a table at the selection
        Dim tbl As Table = wApp.Selection.Tables.Add(wApp.Selection.Range, 1, 1)
        ' A fixed layout keeps the column from following its content, so the widths set below
        ' hold.
        tbl.AutoFitBehavior(WdAutoFitBehavior.wdAutoFitFixed)
        If Scale_Width.Checked = True Then
            ' Scale_Amount is read as pixels when Scale_Pixels is set, else as inches. 2 inches
            ' give 144 + 10 = 154 points of column width.
            tbl.Columns(1).Width = If(Scale_Pixels.Checked, wApp.PixelsToPoints(CSng(Scale_Amount.Text)), wApp.InchesToPoints(CSng(Scale_Amount.Text))) + 10
        ElseIf Scale_Height.Checked = True Then
            ' The row height is set exactly, so the cell keeps the scaled height plus margin.
            tbl.Rows(1).HeightRule = WdRowHeightRule.wdRowHeightExactly
            tbl.AutoFitBehavior(WdAutoFitBehavior.wdAutoFitContent)
            ' Same reading: 2 inches give 144 + 20 = 164 points of cell height.
            tbl.Rows(1).Cells(1).Height = If(Scale_Pixels.Checked, wApp.PixelsToPoints(CSng(Scale_Amount.Text)), wApp.InchesToPoints(CSng(Scale_Amount.Text))) + 20
        End If



        With tbl.Rows
            ' Make floating Around
            .WrapAroundText = True
            .DistanceBottom = 5
            .DistanceLeft = 10
            .DistanceRight = 10
            .DistanceTop = 5
        End With

        ' The table's own borders are removed, so only the picture's border shows.
        With tbl.Borders
            .Item(WdBorderType.wdBorderLeft).LineStyle = WdLineStyle.wdLineStyleNone
            .Item(WdBorderType.wdBorderRight).LineStyle = WdLineStyle.wdLineStyleNone
            .Item(WdBorderType.wdBorderTop).LineStyle = WdLineStyle.wdLineStyleNone
            .Item(WdBorderType.wdBorderBottom).LineStyle = WdLineStyle.wdLineStyleNone
        End With

        ' Zero padding lets the picture fill the cell up to the margins added to the width or
        ' height.
        tbl.Rows(1).Cells(1).Range.Select()
        With wApp.Selection.Cells(1)
            .LeftPadding = 0
            .RightPadding = 0
            .BottomPadding = 0
            .TopPadding = 0
        End With

        ' Collapsing to the start of the cell makes it the place where AddPicture puts the
        ' picture.
        wApp.Selection.Collapse(WdCollapseDirection.wdCollapseStart)

        With wApp.Selection.ParagraphFormat
            .LineSpacingRule = WdLineSpacing.wdLineSpaceSingle
            .SpaceAfter = 0
            .SpaceBefore = 0
            ' Only the two Below choices change alignment here; every Above choice and an empty
            ' position centre the cell paragraph.
            Select Case Caption_Position.Text
                Case "Below Left"
                    .Alignment = WdParagraphAlignment.wdAlignParagraphLeft
                Case "Below Right"
                    .Alignment = WdParagraphAlignment.wdAlignParagraphRight
                Case Else
                    .Alignment = WdParagraphAlignment.wdAlignParagraphCenter
            End Select
        End With


    End Sub

    Private Sub InsertImage(doc As Document, FileName As String, iShp As InlineShape)
        ' A. Insert Blank Line with Caption above image.
        ' B. Insert Blank line below preceded by a paragraph mark at end of caption above.
        On Error GoTo ERR_Renamed
        ' With no caption, one paragraph is added after the picture and the selection moves into
        ' it, so the next picture starts on its own line.
        If Caption_Insert.Checked = False Then
            wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
            wApp.Selection.InsertParagraphAfter()
            wApp.Selection.Move(WdUnits.wdCharacter)
            Exit Sub
        End If

        ' InStr is non-zero whenever "Above" occurs anywhere in the position text, so both Above
        ' choices take this branch.
        If InStr(1, Caption_Position.Text, "Above") Then
            iShp.Select()
            ' InsertCaption gets an empty title, and Caption_Exclude is passed as the
            ' exclude-label argument, so when it is checked only the number is shown.
            wApp.Selection.Range.InsertCaption(Caption_Label.Text, "", , WdCaptionPosition.wdCaptionPositionAbove, Caption_Exclude.Checked)
            wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)

            ' From after the picture, the selection moves up one line to the caption and to its
            ' end, so the file name follows the number, e.g. "Figure 3: cat".
            wApp.Selection.MoveUp(WdUnits.wdLine, 1)
            wApp.Selection.EndKey(WdUnits.wdLine)
            If Caption_Title.Checked = True Then
                wApp.Selection.TypeText(": " & FileName)
            End If
            Select Case Caption_Position.Text
                Case "Above Left"
                    wApp.Selection.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
                Case "Above Right"
                    wApp.Selection.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphRight
                Case Else
                    wApp.Selection.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphCenter
            End Select

            ' If the caption sits in a table this code created, the selection jumps past the whole
            ' table and adds a paragraph there; in a table that was already present it moves down
            ' and types two paragraph marks instead.
            If wApp.Selection.Information(WdInformation.wdWithInTable) Then
                If InsertedTable Then
                    InsertedTable = False
                    wApp.Selection.Tables(1).Range.Select()
                    wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
                    wApp.Selection.InsertParagraph()
                    wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
                Else
                    wApp.Selection.MoveDown(WdUnits.wdLine, 1)
                    wApp.Selection.TypeText(vbCr & vbCr)
                End If
            Else 'Not In a table.
                ' Outside a table, a new paragraph is added after the picture itself, below the
                ' caption.
                iShp.Select()
                wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
                wApp.Selection.TypeParagraph()
            End If

        Else 'Below 
            iShp.Select()
            wApp.Selection.Range.InsertCaption(Caption_Label.Text, "", , WdCaptionPosition.wdCaptionPositionBelow, Caption_Exclude.Checked)
            wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)

            ' With the caption below, the selection moves down one line to the caption and to its
            ' end before the file name is added.
            wApp.Selection.MoveDown(WdUnits.wdLine, 1)
            wApp.Selection.EndKey(WdUnits.wdLine)
            If Caption_Title.Checked = True Then
                wApp.Selection.TypeText(": " & FileName)
            End If
            Select Case Caption_Position.Text
                Case "Below Left"
                    wApp.Selection.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
                Case "Below Right"
                    wApp.Selection.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphRight
                Case Else
                    wApp.Selection.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphCenter
            End Select
            ' As in the Above branch, a table made by InsertFloatingTableCell is left by selecting
            ' it whole and adding a paragraph after it.
            If wApp.Selection.Information(WdInformation.wdWithInTable) Then
                If InsertedTable Then
                    InsertedTable = False
                    wApp.Selection.Delete()
                    wApp.Selection.Tables(1).Range.Select()
                    wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
                    wApp.Selection.InsertParagraph()
                    wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
                Else
                    wApp.Selection.MoveDown(WdUnits.wdLine, 1)
                End If

            Else
                wApp.Selection.TypeParagraph()
            End If
        End If
        Exit Sub
ERR_Renamed:
        ' The error is shown and cleared here, so InsertPic's loop goes on with the next file.
        MsgBox("Error Inserting Image" & vbCr & Err.Description, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        Err.Clear()


    End Sub

    Private Sub SetImageSizeAndBorder(doc As Document, irng As Range, ByRef scaleSize As String)
        ' get lineStyle for border around image.
        ' when change to the inserted picture, insert type and size must validated.
        ' and adjust inserted picture per user specifications

        On Error Resume Next
        ' A range without an inline picture is left unchanged.
        If irng.InlineShapes.Count = 0 Then
            Exit Sub
        End If

        ' With a border, its colour, style and weight come from the form's fields and any shadow
        ' is turned off; without one the line is hidden.
        If Border_Yes.Checked Then
            With irng.InlineShapes(1)
                .Line.Visible = MsoTriState.msoTrue
                .Line.ForeColor.RGB = RGB(Rcolor, Gcolor, Bcolor)
                .Line.Style = CInt(lineStyle)                       ' MsoLineStyle
                .Line.Weight = lineWidth
                .Shadow.Visible = MsoTriState.msoFalse

            End With
        Else
            irng.InlineShapes(1).Line.Visible = MsoTriState.msoFalse

        End If  ' end modification of selected pictures.
        ' Adjust Size of selected pictures.

        irng.InlineShapes(1).LockAspectRatio = MsoTriState.msoTrue

        ' The aspect ratio is locked, so setting one side scales the other too; for example 2 with
        ' inches as Word's unit gives 144 points of width, and any other unit setting reads the
        ' amount as centimetres.
        If Scale_Width.Checked Then
            Dim amntW As Single = CSng(Scale_Amount.Text)
            If Scale_Pixels.Checked Then
                amntW = wApp.PixelsToPoints(amntW)
            Else
                If wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                    amntW = wApp.InchesToPoints(amntW)
                Else
                    amntW = wApp.CentimetersToPoints(amntW)
                End If
            End If
            irng.InlineShapes(1).Width = amntW
            ' In a fixed-width table the width is capped at the cell width minus 10 points; a
            ' 300-point picture in a 200-point cell becomes 190 points wide.
            If irng.Information(WdInformation.wdWithInTable) = True And irng.Tables(1).AllowAutoFit = False Then
                If irng.InlineShapes(1).Width > irng.Cells(1).Width - 10 Then
                    irng.InlineShapes(1).Width = irng.Cells(1).Width - 10
                End If
            End If
        ElseIf Scale_Height.Checked Then
            Dim amntH As Single = CSng(Scale_Amount.Text)
            If Scale_Pixels.Checked Then
                amntH = wApp.PixelsToPoints(amntH)
            Else
                If wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                    amntH = wApp.InchesToPoints(amntH)
                Else
                    amntH = wApp.CentimetersToPoints(amntH)
                End If
            End If
            irng.InlineShapes(1).Height = amntH
            ' After scaling by height the width follows through the locked ratio, so the same cap
            ' is applied.
            If irng.Information(WdInformation.wdWithInTable) = True And irng.Tables(1).AllowAutoFit = False Then
                If irng.InlineShapes(1).Width > irng.Cells(1).Width - 10 Then
                    irng.InlineShapes(1).Width = irng.Cells(1).Width - 10
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Styles the shapes in the current selection with the form's border settings, sizes shp from
    ''' Scale_Amount, then collapses the selection to its end.
    ''' </summary>
    Private Sub SetSelectionSizeAndBoarder(ByRef shp As Microsoft.Office.Interop.Word.Shape, ByRef scaleSize As String)

        ' Error handling is off here, so any failure goes to the caller.
        On Error GoTo 0

        If Border_Yes.Checked = True Then
            wApp.Selection.ShapeRange.Line.Visible = MsoTriState.msoTrue
            wApp.Selection.ShapeRange.Line.ForeColor.RGB = RGB(Rcolor, Gcolor, Bcolor)
            wApp.Selection.ShapeRange.Line.Style = CInt(lineStyle)   'MsoLineStyle
            wApp.Selection.ShapeRange.Line.Weight = lineWidth
        Else
            wApp.Selection.ShapeRange.Line.Visible = MsoTriState.msoFalse
        End If

        shp.LockAspectRatio = MsoTriState.msoTrue

        If Scale_Width.Checked Then
            Dim amnt As Single = CSng(Scale_Amount.Text)
            If Scale_None.Checked Then
                If wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                    shp.Width = wApp.InchesToPoints(amnt)
                Else
                    shp.Width = wApp.CentimetersToPoints(amnt)
                End If
            Else
                shp.Width = wApp.PixelsToPoints(amnt)
            End If
        ElseIf Scale_Height.Checked Then
            Dim ampnt As Single = CSng(Scale_Amount.Text)
            If Scale_None.Checked Then
                If wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                    shp.Width = wApp.InchesToPoints(ampnt)
                Else
                    shp.Width = wApp.CentimetersToPoints(ampnt)
                End If
            Else
                shp.Height = wApp.PixelsToPoints(ampnt)
            End If
        End If
        wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)

    End Sub


    ''' <summary>
    ''' Picture mode enables every option group and resets scaling to none, whose handler disables
    ''' the amount box.
    ''' </summary>
    Private Sub Selected_Pictures_CheckedChanged(sender As Object, e As EventArgs) Handles Selected_Picture.CheckedChanged

        If Selected_Picture.Checked Then
            MsgText.Text = "For help click the logo"
            MsgText.ForeColor = Drawing.Color.Blue
            Button_InsertObject.Enabled = False
            OK_Button.Enabled = True
            GroupScaleEnable(True)
            GroupBorderEnable(True)
            GroupInsertType(True)
            GroupCaptionEnable(True)

            Scale_None.Checked = True
            Scale_None.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Document mode disables every option group, because selected content is copied as it is.
    ''' </summary>
    Private Sub Selected_Document_CheckedChanged(sender As Object, e As EventArgs) Handles Selected_Document.CheckedChanged
        If Selected_Document.Checked Then
            MsgText.Text = "Click OK and choose the source document."
            MsgText.ForeColor = Drawing.Color.Blue
            GroupScaleEnable(False)
            GroupBorderEnable(False)
            GroupInsertType(False)
            GroupCaptionEnable(False)
            OK_Button.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The preset and RGB choices are cleared by hand, each handler unchecking the others; writing
    ''' the boxes fires their TextChanged handlers, which set the components and the sample.
    ''' </summary>
    Private Sub Border_Color_Auto_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Auto.CheckedChanged
        If Border_Color_Auto.Checked Then
            Border_Color_Blue.Checked = False
            Border_Color_Green.Checked = False
            Border_Color_Red.Checked = False
            Border_Color_RGB.Checked = False
            colorIndex = 11776947
            Border_Yes.Checked = True
            Border_Color_R.Text = 179   'RGB(179, 179, 179)
            Border_Color_G.Text = 179
            Border_Color_B.Text = 179
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as Auto: clears the other choices, switches the border on and writes the blue
    ''' triple into the boxes.
    ''' </summary>
    Private Sub Border_Color_Blue_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Blue.CheckedChanged
        If Border_Color_Blue.Checked Then
            Border_Color_Auto.Checked = False
            Border_Color_Green.Checked = False
            Border_Color_Red.Checked = False
            Border_Color_RGB.Checked = False
            colorIndex = 16764057

            Border_Yes.Checked = True
            Border_Color_R.Text = 153        'RGB(153, 204, 255)
            Border_Color_G.Text = 204
            Border_Color_B.Text = 255
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, writing the red triple.
    ''' </summary>
    Private Sub Border_Color_Red_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Red.CheckedChanged
        If Border_Color_Red.Checked Then
            Border_Color_Blue.Checked = False
            Border_Color_Green.Checked = False
            Border_Color_Auto.Checked = False
            Border_Color_RGB.Checked = False
            colorIndex = 13408767
            Border_Yes.Checked = True
            Border_Color_R.Text = 255     'RGB(255, 153, 204)
            Border_Color_G.Text = 153
            Border_Color_B.Text = 204
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, writing the green triple.
    ''' </summary>
    Private Sub Border_Color_Green_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Green.CheckedChanged
        If Border_Color_Green.Checked Then
            Border_Color_Blue.Checked = False
            Border_Color_Auto.Checked = False
            Border_Color_Red.Checked = False
            Border_Color_RGB.Checked = False
            colorIndex = 52377
            Border_Yes.Checked = True
            Border_Color_R.Text = 153     'RGB(153, 204, 0)
            Border_Color_G.Text = 204
            Border_Color_B.Text = 0

        End If

    End Sub

    ''' <summary>
    ''' Any change of style or width switches the border on.
    ''' </summary>
    Private Sub Border_Style_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Border_Style.SelectedIndexChanged
        Border_Yes.Checked = True
    End Sub

    Private Sub Border_Width_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Border_Width.SelectedIndexChanged
        Border_Yes.Checked = True
    End Sub

    ''' <summary>
    ''' The RGB choice leaves the boxes as they are so the user can type the components.
    ''' </summary>
    Private Sub Border_Color_RGB_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_RGB.CheckedChanged
        If Border_Color_RGB.Checked Then
            Border_Color_Auto.Checked = False
            Border_Color_Blue.Checked = False
            Border_Color_Green.Checked = False
            Border_Color_Red.Checked = False
            Border_Yes.Checked = True
        End If

    End Sub

    Private Sub Border_Color_R_TextChanged(sender As Object, e As EventArgs) Handles Border_Color_R.TextChanged
        ' Non-numeric or out-of-range text leaves the stored component unchanged. Color.FromArgb accepts only
        ' 0–255 per component.
        If IsNumeric(Border_Color_R.Text) AndAlso CDbl(Border_Color_R.Text) >= 0 AndAlso CDbl(Border_Color_R.Text) <= 255 Then
            ' Set the red, green and blue components for RGB colors
            Rcolor = CLng(Border_Color_R.Text)
            ' The other two components come from their fields, so the sample updates as each box
            ' changes.
            Border_Color_Sample.BackColor = System.Drawing.Color.FromArgb(CInt(Rcolor), CInt(Gcolor), CInt(Bcolor))
        End If
    End Sub

    Private Sub Border_Color_G_TextChanged(sender As Object, e As EventArgs) Handles Border_Color_G.TextChanged
        If IsNumeric(Border_Color_G.Text) AndAlso CDbl(Border_Color_G.Text) >= 0 AndAlso CDbl(Border_Color_G.Text) <= 255 Then
            Gcolor = CLng(Border_Color_G.Text)
            Border_Color_Sample.BackColor = System.Drawing.Color.FromArgb(CInt(Rcolor), CInt(Gcolor), CInt(Bcolor))
        End If
    End Sub

    Private Sub Border_Color_B_TextChanged(sender As Object, e As EventArgs) Handles Border_Color_B.TextChanged
        If IsNumeric(Border_Color_B.Text) AndAlso CDbl(Border_Color_B.Text) >= 0 AndAlso CDbl(Border_Color_B.Text) <= 255 Then
            Bcolor = CLng(Border_Color_B.Text)
            Border_Color_Sample.BackColor = System.Drawing.Color.FromArgb(CInt(Rcolor), CInt(Gcolor), CInt(Bcolor))
        End If
    End Sub

    ''' <summary>
    ''' With no scaling the amount box is disabled, and OK then skips the amount checks.
    ''' </summary>
    Private Sub Scale_None_CheckedChanged(sender As Object, e As EventArgs) Handles Scale_None.CheckedChanged
        If Scale_None.Checked Then
            Scale_None.Enabled = True
            Scale_Pixels.Enabled = False
            Scale_Amount.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Height or width scaling enables the amount and pixel options and puts the cursor in the
    ''' amount box.
    ''' </summary>
    Private Sub Scale_Height_CheckedChanged(sender As Object, e As EventArgs) Handles Scale_Height.CheckedChanged
        If Scale_Height.Checked Then
            Scale_None.Enabled = True
            Scale_Pixels.Enabled = True
            Scale_Amount.Enabled = True
            Scale_Amount.Focus()

        End If

    End Sub

    Private Sub Scale_Width_CheckedChanged(sender As Object, e As EventArgs) Handles Scale_Width.CheckedChanged
        If Scale_Width.Checked Then
            Scale_None.Enabled = True
            Scale_Pixels.Enabled = True
            Scale_Amount.Enabled = True
            Scale_Amount.Focus()
        End If

    End Sub

    Private Sub WrittenHelpLogo_Click(sender As Object, e As EventArgs) Handles WrittenHelpLogo.Click
        ' A new help window is created on each click and shown modelessly, its title and text
        ' taken from the resources.
        With New frmHelp
            .Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmInsertImages_Image
            .RichTextBox1.Text = My.Resources.frmInsertImages_Help
            .Show()
        End With
    End Sub

    Private Sub VideoHelpIcon_Click(sender As Object, e As EventArgs) Handles VideoHelpIcon.Click
        ' The address is opened with the system's default handler.
        Process.Start("https://www.publisher.example/syvatec-pro-ribbon-help-videos/v/archive-modules-and-lessons")
    End Sub

    ''' <summary>
    ''' Enables or disables each listed control together with its group box; the True result is
    ''' ignored by the callers.
    ''' </summary>
    Private Function GroupScaleEnable(ByRef TF As Boolean)
        Group_Scale.Enabled = TF
        Scale_None.Enabled = TF
        Scale_None.Enabled = TF
        Scale_Pixels.Enabled = TF
        Scale_Width.Enabled = TF
        Return True
    End Function
    ''' <summary>
    ''' Same as GroupScaleEnable for the border controls.
    ''' </summary>
    Private Function GroupBorderEnable(ByRef TF As Boolean)
        Group_Border.Enabled = TF
        Group_Border_Color.Enabled = TF
        Border_Color_Auto.Enabled = TF
        Border_Color_B.Enabled = TF
        Border_Color_Blue.Enabled = TF
        Border_Color_G.Enabled = TF
        Border_Color_Green.Enabled = TF
        Border_Color_R.Enabled = TF
        Border_Color_Red.Enabled = TF
        Border_Color_RGB.Enabled = TF
        Border_Color_Sample.Enabled = TF
        Border_No.Enabled = TF
        Border_Style.Enabled = TF
        Border_Width.Enabled = TF
        Border_Yes.Enabled = TF

        Return True
    End Function
    ''' <summary>
    ''' Same for the insertion-type controls.
    ''' </summary>
    Private Function GroupInsertType(ByRef TF As Boolean)
        Group_Insertion_Type.Enabled = TF
        Insert_Both.Enabled = TF
        Insert_Embedded.Enabled = TF
        Insert_Linked.Enabled = TF
        Return True
    End Function
    ''' <summary>
    ''' Same for the caption controls.
    ''' </summary>
    Private Function GroupCaptionEnable(ByRef TF As Boolean)
        Group_Caption.Enabled = TF
        Caption_Insert.Enabled = TF
        Caption_Label.Enabled = TF
        Caption_Position.Enabled = TF
        Caption_Title.Enabled = TF
        Caption_Exclude.Enabled = TF
        Return True
    End Function


End Class
