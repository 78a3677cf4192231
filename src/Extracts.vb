Imports Microsoft.Office.Interop

''' <summary>
''' Shared state for the extract form and routines. The chk flags are read after a dialog closes, so
''' they must be set before then.
''' </summary>
Module Extracts

    '================================================
    ' Extracts_ExtractCasesHandouts
    Public btnOKClicked As Boolean

    ' Mark for Extract Buttons
    Public chkWrkBook As Boolean
    Public chkOverheads As Boolean
    Public chkLCD As Boolean
    Public chkFlipChart As Boolean
    Public chkGrpActivity As Boolean
    Public chkKeyPoints As Boolean
    Public chkSay As Boolean
    Public chkAssess As Boolean
    Public chkAudio As Boolean
    Public chkCase As Boolean
    Public chkTool As Boolean
    Public chkVideo As Boolean
    Public chkComputer As Boolean
    Public chkLabExercise As Boolean
    Public chkProcessSteps As Boolean
    Public chkQA As Boolean
    Public chkRolePlay As Boolean
    Public chkInstGame As Boolean
    Public chkHandouts As Boolean
    Public chkCheckMark As Boolean
    Public chkPurpose As Boolean
    Public chkTime As Boolean
    Public chkWelcome As Boolean
    Public chkImportant As Boolean

    Public chkCust1 As Boolean
    Public chkCust2 As Boolean
    Public chkCust3 As Boolean
    Public chkCust4 As Boolean
    Public chkCust5 As Boolean
    Public chkCust6 As Boolean
    Public chkCust7 As Boolean
    Public chkCust8 As Boolean
    Public chkCust9 As Boolean
    Public chkCust10 As Boolean
    Public chkCust11 As Boolean
    Public chkCust12 As Boolean
    Public chkCust13 As Boolean
    Public chkCust14 As Boolean
    Public chkCust15 As Boolean

    '-----------------------------------------------
    ' Icon extracts
    Public chkCapture As Boolean
    Public chkSpeaker As Boolean
    Public chkPicture As Boolean
    Public chkPicHolder As Boolean
    Public chkTransition As Boolean
    Public chkTables As Boolean
    Public chkCustomSelect As Boolean
    Public strCopyErr As Boolean
    Public chkIconFormat As Integer                                                             ' 1 = Before Paste; 2 = After paste
    Public BlockExtract As Boolean
    Public BracketExtract As Boolean

    '================================================
    ' Extracts_FindExtractCopyDoc
    ' Array Definitions Start
    Public StyleArray As List(Of String)
    Public ExtractArray As List(Of String)

    '================================================
    Public curBookName As String
    Public extBookName As String
    Public dsDoc As String
    Public srDoc As String
    Public srceLGuide As Boolean
    Public srcePGuide As Boolean
    Public destLGuide As Boolean
    Public destPGuide As Boolean

    '=================================================

    Public Sub MarkBlocks()

        ' Purpose is to set the bookmarks for anything except images
        ' Must have been a cursor locator or a selection

        Dim SelectRng As Word.Range
        Dim rng As Word.Range
        Dim startBM As String
        Dim bmName As String

        SelectRng = wApp.Selection.Range

        ' The followling only marks the first paragraph/row in the selection.
        ' Used to additionally include the last, but this cause major problems
        ' with ranges in the table after the copy.
        If CBool(SelectRng.Information(Word.WdInformation.wdWithInTable)) Then
            rng = SelectRng.Rows(1).Range
        Else
            rng = SelectRng.Paragraphs(1).Range
        End If
        ' Start is padded to 12 digits so names compare as text in document order. Start 1234
        ' gives "LGProExtract000000001234".
        startBM = Format(rng.Start, "000000000000")
        bmName = "LGProExtract" & startBM
        wApp.ActiveDocument.Bookmarks.Add(
                    bmName,
                    Range:=rng)
        rng = Nothing
    End Sub
    ''' <summary>
    ''' Names use the LGProResize prefix, so the extract copy loop and CleanupDocument leave these
    ''' bookmarks alone.
    ''' </summary>
    Public Sub MarkImages()

        ' Purpose is to set no-prefix bookmarks for images only.

        Dim rng As Word.Range
        Dim startBM As String
        Dim bmName As String
        Dim selRange As Word.Range

        selRange = wApp.Selection.Range

        ' Exit if shape(s) are in the selected range
        If selRange.ShapeRange.Count <> 0 Then
            MsgBox(My.Resources.err_ResizeSelectType, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        'Insure selection is an inLine shape
        If selRange.InlineShapes.Count <> 1 Then
            If selRange.InlineShapes.Count > 1 Then
                MsgBox(My.Resources.err_ResizeSelectOne, vbExclamation, ThisAddIn.LGPVersion)
            Else
                MsgBox(My.Resources.err_ResizeSelect, vbExclamation, ThisAddIn.LGPVersion)
            End If
            Exit Sub
        End If

        ' Set range and insert bookmark
        rng = selRange.InlineShapes(1).Range
        startBM = Format(rng.Start, "000000000000")
        bmName = "LGProResize" & startBM
        wApp.ActiveDocument.Bookmarks.Add(
                        bmName,
                        Range:=rng)
        rng = Nothing
    End Sub

    Public Sub MarkBrackets()

        ' Purpose is to insert special bookmarks for pasting into an Activity Box

        Dim rng As Word.Range
        Dim startBM As String
        Dim bmName As String

        rng = wApp.Selection.Range
        startBM = Format(rng.Start, "000000000000")
        ' The "Brk" suffix keeps the LGProExtract prefix, so these marks are copied and cleaned
        ' with the block marks. At start 1234 the name "LGProExtract000000001234Brk" sorts after
        ' the block mark at the same start.
        bmName = "LGProExtract" & startBM & "Brk"
        wApp.ActiveDocument.Bookmarks.Add(
                            bmName,
                            Range:=rng)

        rng = Nothing
    End Sub

    ''' <summary>
    ''' Marks every block of the style in the active document the way MarkBlocks marks one.
    ''' </summary>
    Public Sub MarkNext(ByVal styleName As String)
        MarkStyle(wApp.ActiveDocument, styleName)
    End Sub

    ''' <summary>
    ''' Marks the module and lesson names of doc (and withTitles the part titles) like blocks and
    ''' lists them in document order in Module_Lesson's bMrkKey (bookmark), bMrkVal (name) and
    ''' bMrkMLN ("M" module, "L" lesson, "T" title).
    ''' </summary>
    Public Sub MarkNamesOnly(ByRef doc As Word.Document, Optional ByVal withTitles As Boolean = False)
        Dim names As New List(Of String())
        For Each found As String() In MarkStyle(doc, "LGP Module Name")
            names.Add({found(0), found(1), "M"})
        Next
        For Each found As String() In MarkStyle(doc, "LGP Lesson Name")
            names.Add({found(0), found(1), "L"})
        Next
        If withTitles Then
            For Each found As String() In MarkStyle(doc, "LGP Title")
                names.Add({found(0), found(1), "T"})
            Next
        End If
        ' The bookmark names hold the padded start, so they sort in document order.
        names.Sort(Function(a, b) String.CompareOrdinal(a(0), b(0)))

        ReDim bMrkKey(names.Count - 1)
        ReDim bMrkVal(names.Count - 1)
        ReDim bMrkMLN(names.Count - 1)
        For i As Integer = 0 To names.Count - 1
            bMrkKey(i) = names(i)(0)
            bMrkVal(i) = names(i)(1)
            bMrkMLN(i) = names(i)(2)
        Next
    End Sub

    '--------------------------------
    ' Supporting functions

    ''' <summary>
    ''' Bookmarks the row (in a table) or the paragraph of each text in the style, as MarkBlocks does
    ''' for the selection; a row or paragraph already marked keeps its mark. Returns the bookmark
    ''' name and the text found for each.
    ''' </summary>
    Private Function MarkStyle(ByRef doc As Word.Document, ByVal styleName As String) As List(Of String())
        Dim marked As New List(Of String())
        Dim fRng As Word.Range = doc.Content
        Dim mRng As Word.Range
        Dim bmName As String

        With fRng.Find
            .ClearFormatting()
            .Text = ""
            .Format = True
            .Forward = True
            .Wrap = Word.WdFindWrap.wdFindStop
            Try
                .Style = styleName
            Catch ex As Exception
                ' Word refuses a style the document does not have, so there is nothing to mark.
                Return marked
            End Try
        End With

        Do While fRng.Find.Execute()
            If CBool(fRng.Information(Word.WdInformation.wdWithInTable)) Then
                mRng = fRng.Rows(1).Range
            Else
                mRng = fRng.Paragraphs(1).Range
            End If
            bmName = "LGProExtract" & Format(mRng.Start, "000000000000")
            If Not doc.Bookmarks.Exists(bmName) Then doc.Bookmarks.Add(bmName, Range:=mRng)
            marked.Add({bmName, NameText(fRng.Paragraphs(1).Range)})
            ' The search goes on after the row or paragraph just marked.
            fRng.SetRange(mRng.End, doc.Content.End)
        Loop
        Return marked
    End Function

    Public Sub CleanupDocument(ByRef doc As Word.Document)
        ' Contains, not StartsWith, so any bookmark with LGProExtract anywhere in its name is
        ' removed. The loop runs over a copy of the list, as deleting shifts the collection.
        For Each bm As Word.Bookmark In doc.Bookmarks.Cast(Of Word.Bookmark)().ToList()
            If bm.Name.Contains("LGProExtract") Then
                bm.Delete()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Marks the chosen content by style, copies every LGProExtract bookmark into a new document,
    ''' removes icon cells and hidden paragraphs, then sets the new document's properties.
    ''' </summary>
    Public Sub ExtractCasesHandouts()

        ' == FORM == 
        Dim extCaseHand As New frmCSExtract

        ' ========================
        ' == Setup Section ==

        ' Declare variables
        Dim docProp As Object
        Dim exDoc As Word.Document
        Dim docLayout As String
        Dim docCourseID As String
        Dim iconFolder As String
        Dim iconFile As String

        exDoc = wApp.ActiveDocument
        docProp = wApp.ActiveDocument.BuiltInDocumentProperties
        iconFolder = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage
        docLayout = getDocVar("docLayout", exDoc)
        Call getDocVar("docBlock", exDoc)
        docCourseID = getDocVar("LGPCourseID", exDoc)
        ' ========================

        Try
            ' Initialize Form
            chkAssess = False
            chkCase = False
            chkHandouts = False
            chkCustomSelect = False
            chkIconFormat = 1

            ' Initialize buttons
            With extCaseHand
                .extAssess.Checked = False
                .extCase.Checked = False
                .extHandouts.Checked = False
                .extCustomSelect.Checked = False
                .PicManual.Image = My.Resources.ResourceManager.GetObject("LGP24_MarkForExtract")

                ' Initialize butons with users choice of icons
                iconFile = wApp.System(iconFolder, "Content Blocks", "ClkCaseStudy")
                ' The extension test is case sensitive. Any other value is looked up as an
                ' embedded resource name, not as a file in LGPUserMYIcons.
                If iconFile.EndsWith(".png") Or iconFile.EndsWith(".tif") Then
                    .PicCase.Image = LoadPicture(ThisAddIn.LGPUserMYIcons & iconFile)
                Else
                    .PicCase.Image = My.Resources.ResourceManager.GetObject(iconFile)
                End If

                iconFile = wApp.System(iconFolder, "Content Blocks", "ClkAssessment")
                If iconFile.EndsWith(".png") Or iconFile.EndsWith(".tif") Then
                    .PicEval.Image = LoadPicture(ThisAddIn.LGPUserMYIcons & iconFile)
                Else
                    .PicEval.Image = My.Resources.ResourceManager.GetObject(iconFile)
                End If

                iconFile = wApp.System(iconFolder, "Content Blocks", "ClkHandouts")
                If iconFile.EndsWith(".png") Or iconFile.EndsWith(".tif") Then
                    .PicHand.Image = LoadPicture(ThisAddIn.LGPUserMYIcons & iconFile)
                Else
                    .PicHand.Image = My.Resources.ResourceManager.GetObject(iconFile)
                End If
            End With

            ' Get their requests
            extCaseHand.ShowDialog()
            ' If they cancelled or closed, exit
            If btnOKClicked = False Then Exit Sub

            If chkCase Then
                ' Each group lists every style that belongs to it. The same style names appear in
                ' the table cleanup below, so a style added here needs a matching case there.
                MarkNext("zLGPIconCaseStudy")
                MarkNext("zLGPIconExtractCase")
            End If

            If chkAssess Then
                MarkNext("zLGPIconAssessment")
                MarkNext("zLGPIconTrueFalse")
                MarkNext("zLGPIconFillIn")
                MarkNext("zLGPIconMultiChoice")
                MarkNext("zLGPIconMatch")
            End If

            If chkHandouts Then
                MarkNext("zLGPIconHandouts")
                MarkNext("zLGPIconExtractHandout")
            End If

            ' Create a new document
            wApp.Documents.Add()

            ' Change focus to it
            Dim newDocument As Word.Document = wApp.ActiveDocument

            ' set page orientation
            ' Set the new docment like the original document
            Select Case docLayout
                ' Margins are in points (72 per inch): 50.4 is 0.7 in, 90 is 1.25 in, 36 is 0.5
                ' in, and a gutter of 21.6 is 0.3 in.
                Case "1"
                    With newDocument.PageSetup
                        .Orientation = Word.WdOrientation.wdOrientPortrait
                        .GutterPos = Word.WdGutterStyle.wdGutterPosLeft
                        .Gutter = 0
                        .TopMargin = 50.4
                        .BottomMargin = 50.4
                        .LeftMargin = 90
                        .RightMargin = 72
                    End With
                Case "2"
                    With newDocument.PageSetup
                        .Orientation = Word.WdOrientation.wdOrientPortrait
                        .GutterPos = Word.WdGutterStyle.wdGutterPosLeft
                        .Gutter = 21.6
                        .TopMargin = 36
                        .BottomMargin = 36
                        .LeftMargin = 36
                        .RightMargin = 36
                    End With
                Case "3"
                    ' ActiveDocument is still the document just added, so this is the same page
                    ' setup as newDocument.
                    With wApp.ActiveDocument.PageSetup
                        .Orientation = Word.WdOrientation.wdOrientLandscape
                        .GutterPos = Word.WdGutterStyle.wdGutterPosLeft
                        .Gutter = 21.6
                        .TopMargin = 36
                        .BottomMargin = 36
                        .LeftMargin = 36
                        .RightMargin = 36
                    End With
                ' Any other layout code gets portrait with half-inch margins.
                Case Else
                    With newDocument.PageSetup
                        .Orientation = Word.WdOrientation.wdOrientPortrait
                        .GutterPos = Word.WdGutterStyle.wdGutterPosLeft
                        .Gutter = 21.6
                        .TopMargin = 36
                        .BottomMargin = 36
                        .LeftMargin = 36
                        .RightMargin = 36
                    End With
            End Select

            Dim rng As Word.Range
            Dim newRange As Word.Range

            ' Each copy replaces the collapsed range and then moves to its end, so blocks are
            ' appended in the order the Bookmarks collection yields them.
            newRange = newDocument.Content
            For Each bm As Word.Bookmark In exDoc.Bookmarks
                If bm.Name.StartsWith("LGProExtract") Then
                    rng = bm.Range
                    newRange.FormattedText = rng.FormattedText
                    newRange.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
                End If
            Next

            ' Clean up bookmarks
            CleanupDocument(exDoc)
            ' Also removes any LGProExtract bookmarks that came along with the copied text.
            CleanupDocument(newDocument)

            ' Clean offending tables
            rng = newDocument.Content
            ' Each copied block can be a table of its own, so every table is processed, from the
            ' last one back so that a table turned into text does not move those still to do. Each
            ' row is classified by the style of its first cell.
            For t As Integer = rng.Tables.Count To 1 Step -1
                Dim tableRow As Word.Row
                Dim tableTref As String
                ' Rows go from the last one back too, so a row turned into text does not move
                ' those still to do.
                For r As Integer = rng.Tables.Item(t).Rows.Count To 1 Step -1
                    tableRow = rng.Tables.Item(t).Rows(r)
                    tableTref = CType(tableRow.Cells.Item(1).Range.Style, Word.Style).NameLocal
                    Select Case tableTref
                        Case "zLGPIconHandouts", "zLGPIconAssessment", "zLGPIconCaseStudy",
                                 "zLGPIconExtractCase", "zLGPIconExtractHandout"
                            ' Content-block rows lose the icon cell and become tab-separated text.
                            ' Assessment rows keep their table form with only the icon cell
                            ' removed.
                            tableRow.Cells(1).Delete()
                            tableRow.ConvertToText(Separator:=Word.WdTableFieldSeparator.wdSeparateByTabs)
                        Case "zLGPIconTrueFalse", "zLGPIconFillIn", "zLGPIconMultiChoice", "zLGPIconMatch"
                            tableRow.Cells(1).Delete()
                        Case Else
                    End Select
                Next
            Next

            ' Delete hidden paragraphs
            For Each par As Word.Paragraph In rng.Paragraphs
                ' Font.Hidden is -1 when all the text is hidden and wdUndefined when it is mixed, so
                ' only -1 (True) deletes the paragraph.
                If par.Range.Font.Hidden = True Then
                    par.Range.Delete()
                End If
            Next

            ' == Personal Effects Section ==
            ' Change the properties of the newDocument
            ' Author

            docProp = newDocument.BuiltInDocumentProperties
            docProp("Author").value = wApp.UserName

            ' Sending and Search words
            docProp("Keywords").Value = My.Resources.rLbl_pDoc_ClkAssessment & "; " &
                                        My.Resources.rLbl_pDoc_ClkCaseStudy & "; " &
                                        My.Resources.rLbl_pDoc_ClkHandouts

            Dim wrkStr As String = docProp("Keywords").value
            ' The course ID is appended only when present, after the three localized keywords.
            If docCourseID <> "" Then wrkStr = wrkStr & "; " & docCourseID
            docProp("Keywords").value = wrkStr

            ' == Alert to parsing process completion
            MsgBox(My.Resources.mod_Extract_CasesComplete, vbInformation, ThisAddIn.LGPVersion)
            Exit Sub

        Catch ex As Exception
            ' An error after the new document is added leaves it open. One before CleanupDocument
            ' leaves the LGProExtract bookmarks in the source.
            MsgBox("Extracts_ExtractCasesHandouts" & vbCr &
                   ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            Err.Clear()
        End Try

    End Sub

End Module
