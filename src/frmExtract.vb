' Extracts chosen content blocks from the active Word guide into a new guide document. The Load
' handler creates the new document from the source's attached template, copies the front matter
' and every document variable, and fills the checklist from StyleArray. OK then runs a fixed
' sequence. It marks names and ticked blocks in the source, copies the LGProExtract bookmarks in
' order into the new document, and converts styles to the new guide type. It then regenerates
' Training at a Glance, updates fields, restarts numbering and saves the source. The doc and nDoc
' fields and the guide-type flags are shared by every step. Item i of the checklist must stay
' paired with entry i of StyleArray.
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Office.Tools.Word
Imports Microsoft.Office.Interop.Word.WdCollapseDirection
Imports Microsoft.Office.Interop.Word.WdUnits
Imports Microsoft.Office.Interop.Word.WdFieldType
Imports Microsoft.Office.Interop.Word.WdReplace
Imports Microsoft.Office.Interop.Word.WdFindWrap
Imports Microsoft.Office.Interop.Word.WdWrapType
Imports Microsoft.Office.Interop.Word.WdWindowState
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.Strings

Partial Public Class frmExtract
    ''' <summary>
    ''' Source guide, taken from whatever document is active when the form loads; marking and
    ''' cleanup act on it, and OK saves it after extraction.
    ''' </summary>
    Dim doc As Word.Document
    ''' <summary>
    ''' New guide built in the Load handler; FormClosed closes it unsaved if OK is still enabled.
    ''' </summary>
    Dim nDoc As Word.Document
    ''' <summary>
    ''' Set in ExtractMarked from bMrkVal when a module name mark is copied; lesName is set the same
    ''' way for any other name mark.
    ''' </summary>
    Dim modName As String = Nothing
    Dim lesName As String = Nothing
    Dim lesNameContinued As String = Nothing
    Dim tCnt As Long = 0
    ''' <summary>
    ''' Layout and block values come from the docLayout and docBlock document variables. Layout "1"
    ''' to "4" picks table and cell widths, and a block value of "3" on both guides brings a third
    ''' cell across.
    ''' </summary>
    Dim curDocLayout As String
    Dim curDocBlock As String
    Dim newDocLayout As String
    Dim newDocBlock As String
    Dim curCustomCollection As String
    Dim newCustomCollection As String
    ''' <summary>
    ''' Guide-type flags set in the Load handler, either from the ribbon's extract flags or from the
    ''' LGProDoc/PGProDoc variables of the source.
    ''' </summary>
    Dim newLGuide As Boolean
    Dim newPGuide As Boolean
    Dim curLGuide As Boolean
    Dim curPGuide As Boolean
    Dim autoSaveTime As Integer
    ''' <summary>
    ''' Set by ExtractLGtoLG when the new guide holds zLGP Module Process paragraphs; the OK handler
    ''' acts on it once and then resets it.
    ''' </summary>
    Dim bConvertedTime As Boolean
    ''' <summary>
    ''' Set in the OK handler when either the absolute or the restart slide-numbering preference is
    ''' on; it decides whether the slide-number field of LCD blocks is copied across.
    ''' </summary>
    Dim SldNbring_Absolute As Boolean
    ''' <summary>
    ''' True when the CustomTemplate variable reads the same in both guides after the new guide has
    ''' received the source's variables.
    ''' </summary>
    Dim SameCollection As Boolean

    Public Sub New()
        InitializeComponent()
        ' frmExtract_Load has no Handles clause, so this line is the only thing that makes it run
        ' when the form loads.
        AddHandler Load, AddressOf frmExtract_Load
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        ' Any error in the sequence below jumps to ExtractFailed. OK stays enabled there, so
        ' closing the dialog afterwards discards the new guide.
        On Error GoTo ExtractFailed
        Dim OK As Boolean
        If ManualSelect.Checked Then
            ' chkCustomSelect is shared state outside this form; manual selection counts as a
            ' choice even when no box is ticked.
            chkCustomSelect = True
        Else
            ' One ticked item is enough, so the scan stops at the first.
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                    OK = True
                    Exit For
                End If
            Next
        End If
        ' With nothing ticked and no manual selection, the message line turns red and the dialog
        ' stays open for another try.
        If (OK = False) And (chkCustomSelect = False) Then
            Beep()
            MsgText.ForeColor = Color.Red
            MsgText.Text = My.Resources.Resources.frmSync_NothingSelected
        Else
            MsgText.ForeColor = Color.Blue
            MsgText.Text = ""
            If ThisAddIn.uPrefSlideNbrAbsolute = True Or ThisAddIn.uPrefSlideNbrRestart = True Then
                SldNbring_Absolute = True
            Else
                SldNbring_Absolute = False
            End If

            ' The four branches differ only in the Extract routine they call. Marking runs first,
            ' while the source is still the active document (Load reactivated it). Only then is
            ' the source minimized and the new guide activated in normal view. The final Else also
            ' catches any flag combination not matched above.
            If curLGuide = True And newLGuide = True Then                                   ' Lguide-Lguide
                MarkNamesOnly(doc)
                MarkBlocksToExtract()
                doc.ActiveWindow.WindowState = wdWindowStateMinimize
                nDoc.Activate()
                nDoc.ActiveWindow.View.Type = WdViewType.wdNormalView
                ' DoEvents and Refresh let Word and the form repaint before the long copy begins.
                System.Windows.Forms.Application.DoEvents()
                Refresh()
                ExtractLGtoLG(doc, nDoc)
            ElseIf curLGuide = True And newPGuide = True Then                               '  Lguide to PGuide
                MarkNamesOnly(doc)
                MarkBlocksToExtract()
                doc.ActiveWindow.WindowState = wdWindowStateMinimize
                nDoc.Activate()
                nDoc.ActiveWindow.View.Type = WdViewType.wdNormalView
                System.Windows.Forms.Application.DoEvents()
                Refresh()
                ExtractLGtoPG(doc, nDoc)
            ElseIf curPGuide = True And newPGuide = True Then                               '  PGuide to PGuide
                MarkNamesOnly(doc)
                MarkBlocksToExtract()
                doc.ActiveWindow.WindowState = wdWindowStateMinimize
                nDoc.Activate()
                nDoc.ActiveWindow.View.Type = WdViewType.wdNormalView
                System.Windows.Forms.Application.DoEvents()
                Refresh()
                ExtractPGtoPG(doc, nDoc)
            Else                                                                            'PGuide to LGuide
                MarkNamesOnly(doc)
                MarkBlocksToExtract()
                doc.ActiveWindow.WindowState = wdWindowStateMinimize
                nDoc.Activate()
                nDoc.ActiveWindow.View.Type = WdViewType.wdNormalView
                System.Windows.Forms.Application.DoEvents()
                Refresh()
                ExtractPGtoLG(doc, nDoc)
            End If


            ' The Training at a Glance table is refilled from the extracted content before the
            ' field update runs over the new guide.
            MsgText.Text = "Updating all fields including the TOC and TAG"
            Refresh()
            GenerateTAG(nDoc, True)
            UpdateAllFields(nDoc, True)
            RestoreBrowser()
            System.Windows.Forms.Application.DoEvents()

            MsgText.Text = "Restarting Numbered Lists... in large documents this can take a few minutes."
            Refresh()
            ' RestartNbrs scans the active document, so the new guide is activated first.
            nDoc.Activate()
            ' A False result only warns the user to check numbering by hand; the run still reports
            ' success.
            If RestartNbrs() = False Then
                MsgBox(My.Resources.err_AutoRestartNumbering & vbCr & vbCr & My.Resources.err_ManualCheck, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
            End If
            MsgText.Text = My.Resources.Resources.cMsg_ActionSuccessful
            wApp.Browser.Target = WdBrowseTarget.wdBrowsePage
            Refresh()
            ' Saves the source after ExtractMarked has run CleanupDocument on it.
            doc.Save()

            wApp.Browser.Target = WdBrowseTarget.wdBrowsePage

            nDoc.Activate()
            nDoc.ActiveWindow.WindowState = wdWindowStateMaximize
            wApp.ActiveWindow.WindowState = wdWindowStateMaximize

            GoHome()

            doc.ActiveWindow.View.Type = WdViewType.wdPrintView
            nDoc.ActiveWindow.View.Type = WdViewType.wdPrintView
            System.Windows.Forms.Application.DoEvents()

            ' Only a syvatec-to-syvatec run can set this flag. The leftover style is turned into
            ' LGP Text, the view goes to the table, and the user is asked to finish the time
            ' conversion by hand.
            If bConvertedTime = True Then
                doc.ActiveWindow.WindowState = wdWindowStateMinimize
                nDoc.Activate()
                bConvertedTime = False
                ChangeStyleGlobal(nDoc, "zLGP Module Process", "LGP Text")
                GoToTAG()
                System.Windows.Forms.Application.DoEvents()
                MsgBox("Some Module Times in this document need adjusting to the new format. For reference we have copied the former module time data into the new formated block but you will have to complete the conversion.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Important! Check Each Module Page")
            End If
            Beep()
            Refresh()
            ' Disabling OK marks the run as done, so FormClosed leaves the new guide open, and
            ' Cancel now reads as Done.
            OK_Button.Enabled = False
            Cancel_Button.Text = My.Resources.Resources.cMsg_Done
            Cancel_Button.Focus()

        End If
        Exit Sub
' Reached for any error raised after On Error; Err.Description goes both to the red message line
' and to a message box.
ExtractFailed:
        MsgText.ForeColor = Color.Red
        MsgText.Text = Err.Description
        MsgBox(Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object,
     ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' OK stays enabled until an extraction has run, so a dialog closed before that leaves no
    ''' empty new guide behind.
    ''' </summary>
    Private Sub frmExtract_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If OK_Button.Enabled AndAlso nDoc IsNot Nothing Then nDoc.Close(SaveChanges:=WdSaveOptions.wdDoNotSaveChanges)
    End Sub

    ''' <summary>
    ''' The ribbon's extract commands name both guide types; Extract Guide keeps the type of this
    ''' guide. The new guide starts as a copy of the front of this one (cover, contents, Training at
    ''' a Glance, introduction, up to the module section) with its variables, and the extracted
    ''' modules are added after it.
    ''' </summary>
    Private Sub frmExtract_Load(ByVal sender As Object, ByVal e As EventArgs)
        MsgText.Text = My.Resources.cMsg_ForHelp
        ' The source is whatever document is active when the form opens.
        doc = wApp.ActiveDocument

        ' The ribbon flags decide both types. For example, LGtoPGextract alone gives curLGuide and
        ' newPGuide True and the other two False. Without any flag, the types come from the
        ' source's variables and the new guide keeps them.
        If LGtoLGextract Or LGtoPGextract Or PGtoLGextract Or PGtoPGextract Then
            curLGuide = LGtoLGextract Or LGtoPGextract
            curPGuide = PGtoLGextract Or PGtoPGextract
            newLGuide = LGtoLGextract Or PGtoLGextract
            newPGuide = LGtoPGextract Or PGtoPGextract
        Else
            curLGuide = (getDocVar("LGProDoc", doc) = "1")
            curPGuide = (getDocVar("PGProDoc", doc) = "1")
            newLGuide = curLGuide
            newPGuide = curPGuide
        End If
        ' A source marked as neither type is labelled as the PG kind.
        Label1.Text = If(curLGuide, My.Resources.frmExtract_LG, My.Resources.frmExtract_PG)
        Label2.Text = If(newLGuide, My.Resources.frmExtract_LG, My.Resources.frmExtract_PG)

        curDocLayout = getDocVar("docLayout", doc)
        curDocBlock = getDocVar("docBlock", doc)
        curCustomCollection = getDocVar("CustomTemplate", doc)
        slideLocation = getDocVar("slideLocation", doc)

        ' The new guide is based on the same template file as the source, so the styles named in
        ' StyleArray exist in it.
        nDoc = wApp.Documents.Add(Template:=doc.AttachedTemplate.FullName)
        Dim frontRng As Range = Nothing
        ' The front matter ends at the ModuleSection bookmark. Without that bookmark it ends at
        ' the start of section 3, so a five-section guide gives sections 1 and 2. With two
        ' sections or fewer, nothing is copied.
        If doc.Bookmarks.Exists("ModuleSection") Then
            frontRng = doc.Range(doc.Content.Start, doc.Bookmarks("ModuleSection").Range.Start)
        ElseIf doc.Sections.Count > 2 Then
            frontRng = doc.Range(doc.Content.Start, doc.Sections(3).Range.Start)
        End If
        If frontRng IsNot Nothing Then nDoc.Content.FormattedText = frontRng.FormattedText
        ' Every source variable is copied first; the two type variables are then overwritten to
        ' describe the new guide, and the layout values are read back from it.
        For Each dVar As Variable In doc.Variables
            setDocVar(dVar.Name, dVar.Value, nDoc)
        Next
        setDocVar("LGProDoc", If(newLGuide, "1", "0"), nDoc)
        setDocVar("PGProDoc", If(newPGuide, "1", "0"), nDoc)
        newDocLayout = getDocVar("docLayout", nDoc)
        newDocBlock = getDocVar("docBlock", nDoc)
        newCustomCollection = getDocVar("CustomTemplate", nDoc)
        SameCollection = (newCustomCollection = curCustomCollection)
        ' Marking works on the active document, which must be the source again.
        doc.Activate()

        '    Add the content blocks of each group to the StyleArray
        Dim strDocName As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        ' Each entry is comma-separated. Field 0 is the list text, field 1 is the style passed to
        ' MarkNext and matched in SimpleFormatContent, and field 2 is an icon file name or
        ' resource name.
        StyleArray = New List(Of String)
        LoadStyleArray(doc, strDocName, "ILT Blocks")
        LoadStyleArray(doc, strDocName, "VILT Blocks")
        LoadStyleArray(doc, strDocName, "Custom Blocks")
        LoadStyleArray(doc, strDocName, "Data Table Blocks")
        LoadStyleArray(doc, strDocName, "Numbered Blocks")
        LoadStyleArray(doc, strDocName, "Other Blocks")
        ' Item i of the list is entry i of StyleArray, so the sort comes before the list is filled.
        StyleArray.Sort()
        For Each x As String In StyleArray
            CheckedListBox1.Items.Add(Split(x, ",")(0))
        Next
    End Sub

    Private Sub ExtractLGtoLG(ByRef sDoc As Document, ByRef tDoc As Document)
        ExtractMarked(sDoc, tDoc)
        ' Module times of the older format come across in zLGP Module Process paragraphs, which
        ' the OK handler turns into text and asks to be checked.
        Dim fRng As Range = tDoc.Content
        ' An empty Text with Format on makes Find match any run in the given style. WdFindStop
        ' ends the search at the end of the content, and Execute returns True on the first hit.
        With fRng.Find
            .ClearFormatting()
            .Text = ""
            .Format = True
            .Wrap = WdFindStop
            Try
                .Style = "zLGP Module Process"
                bConvertedTime = .Execute()
            Catch ex As Exception
                ' The new guide has no such style.
                bConvertedTime = False
            End Try
        End With
        ' Style conversion runs after the search, so the search sees the styles exactly as they
        ' were copied.
        FormatStyles(tDoc)
    End Sub

    ''' <summary>
    ''' Same steps as ExtractLGtoLG without the module time check; the difference between guide
    ''' types is left to FormatStyles, which goes by newLGuide.
    ''' </summary>
    Private Sub ExtractLGtoPG(ByRef sDoc As Document, ByRef tDoc As Document)
        ExtractMarked(sDoc, tDoc)
        FormatStyles(tDoc)
    End Sub

    Private Sub ExtractPGtoPG(ByRef sDoc As Document, ByRef tDoc As Document)
        ExtractMarked(sDoc, tDoc)
        FormatStyles(tDoc)
    End Sub

    Private Sub ExtractPGtoLG(ByRef sDoc As Document, ByRef tDoc As Document)
        ExtractMarked(sDoc, tDoc)
        FormatStyles(tDoc)
    End Sub

    ''' <summary>
    ''' Copies the marked names, blocks and bracketed text of sDoc, in document order, to the end of
    ''' tDoc, then removes the marks from both. Module and lesson names come across with their
    ''' tables sized for the new layout, blocks through SimpleFormatContent, and bracketed text as
    ''' text without its block.
    ''' </summary>
    Private Sub ExtractMarked(ByRef sDoc As Document, ByRef tDoc As Document)
        Dim marks As New List(Of String)
        Dim curRng As Range
        Dim newRng As Range = Nothing
        Dim idx As Integer
        Dim fmtError As Boolean = False

        MsgText.Text = My.Resources.frmExtract_Extracting
        Refresh()

        ' Only bookmarks whose names start with LGProExtract are extracted; all others in the
        ' source are ignored.
        For Each bm As Bookmark In sDoc.Bookmarks
            If bm.Name.StartsWith("LGProExtract") Then marks.Add(bm.Name)
        Next
        ' The padded start in each name puts the marks in document order.
        marks.Sort(AddressOf String.CompareOrdinal)

        For Each mark As String In marks
            curRng = sDoc.Bookmarks(mark).Range
            ' Each mark gets a fresh collapsed range at the current end of tDoc, so every copy is
            ' appended after the previous one.
            GoEndRange(tDoc, newRng)
            ' idx is -1 unless the mark is one of the recorded module or lesson names.
            idx = Array.IndexOf(bMrkKey, mark)
            ' Bracketed text is checked first, by its Brk suffix; any table copied with it is
            ' turned into tab-separated text.
            If mark.EndsWith("Brk") Then
                newRng.FormattedText = curRng.FormattedText
                If newRng.Tables.Count > 0 Then stripFormating(newRng)
            ElseIf idx >= 0 Then
                ' bMrkMLN "M" means a module; any other value is treated as a lesson.
                If bMrkMLN(idx) = "M" Then modName = bMrkVal(idx) Else lesName = bMrkVal(idx)
                Try
                    newRng.FormattedText = curRng.FormattedText
                    AdjustModuleAndLessonTables(newRng)
                Catch ex As Exception
                    MsgBox(If(bMrkMLN(idx) = "M", My.Resources.frmExtract_ErrorAddNewModule, My.Resources.frmExtract_ErrorAddNewLesson) _
                           & vbCr & bMrkVal(idx), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
                    fmtError = True
                End Try
            ElseIf CBool(curRng.Information(WdInformation.wdWithInTable)) Then
                If Not SimpleFormatContent(curRng, newRng) Then fmtError = True
            Else
                newRng.FormattedText = curRng.FormattedText
            End If
        Next
        ' One explanatory message covers all formatting failures, after every mark has been tried.
        If fmtError Then
            MsgBox(My.Resources.frmExtract_ErrorFormattingExplained, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
        End If

        MsgText.Text = My.Resources.frmExtract_RemoveTagsSourceDoc
        Refresh()
        ' The source is cleaned first, then the new guide, so both lose their extraction marks.
        CleanupDocument(sDoc)
        MsgText.Text = My.Resources.frmExtract_RemoveTagsNewDoc
        Refresh()
        CleanupDocument(tDoc)
    End Sub

    ''' <summary>
    ''' Applies the style set of the new guide's type.
    ''' </summary>
    Private Sub FormatStyles(ByRef tDoc As Document)
        ' A new guide of neither type gets the PGP conversion.
        If newLGuide Then
            MsgText.Text = My.Resources.frmExtract_FormatLGPStyles
            Refresh()
            PerformLGPStyleConversion(tDoc)
        Else
            MsgText.Text = My.Resources.frmExtract_FormatPGPStyles
            Refresh()
            PerformPGPStyleConversion(tDoc)
        End If
    End Sub

    ''' <summary>
    ''' Refills the Training at a Glance table (bookmark TrainingAtAGlance) from the module and
    ''' lesson names and times of tagDoc, as the agenda does, each lesson with its time. A guide
    ''' without the table is left as it is. With bShowMsg the message line reports the update.
    ''' </summary>
    Private Sub GenerateTAG(ByRef tagDoc As Document, ByVal bShowMsg As Boolean)
        If Not tagDoc.Bookmarks.Exists("TrainingAtAGlance") Then Exit Sub
        ' For each module m and lesson l, the lambda reads element (m, l, 0) of ModLessonTimeArray
        ' as whole minutes and formats it with TAGTime.
        FillTrainingAtAGlance(tagDoc, RecordModuleLessonTimes(tagDoc), Function(m, l) TAGTime(CInt(ModLessonTimeArray(m, l, 0))))

        If bShowMsg Then
            MsgText.Text = My.Resources.TAG_Msg
            Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Minutes as hours and minutes, 135 as "2:15".
    ''' </summary>
    Private Function TAGTime(ByVal minutes As Integer) As String
        ' Integer division and Mod split the minutes, and "00" pads the remainder, so 59 gives
        ' "0:59" and 60 gives "1:00".
        Return (minutes \ 60).ToString & ":" & (minutes Mod 60).ToString("00")
    End Function

    ''' <summary>
    ''' The field update that the style conversions also use; it always includes the tables of
    ''' contents, which bTOC asks for.
    ''' </summary>
    Private Sub UpdateAllFields(ByRef uDoc As Document, ByVal bTOC As Boolean)
        Update_AllFields(uDoc)
    End Sub

    ''' <summary>
    ''' The numbered-list scan of the restart command, on the active document.
    ''' </summary>
    Private Function RestartNbrs() As Boolean
        Return RestartNumbers()
    End Function

    Private Sub GoEndRange(ByRef gDoc As Document, ByRef rng As Range)
        ' The caller's range is replaced, not moved, so any earlier position it held is dropped.
        rng = gDoc.Content
        rng.Collapse(WdCollapseEnd)
    End Sub

    Private Sub MarkBlocksToExtract()
        Dim ExtractStr() As String
        ' Item i of the list reads entry i of StyleArray, which holds only because the Load
        ' handler sorted the array before filling the list.
        For i As Integer = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Checked Then
                ExtractStr = Split(StyleArray(i), ",")
                MsgText.Text = My.Resources.frmExtract_Marking & " " & ExtractStr(0) & " " & My.Resources.frmExtract_MarkBlocks
                Refresh()
                MarkNext(ExtractStr(1))
            End If
        Next
        ' When neither document is a syvatec, purpose and learning objectives are always
        ' marked, whatever was ticked.
        If curLGuide = False And newLGuide = False Then
            MarkNext("zLGPExtractPurpose")
            MarkNext("zLGPExtractLearningObjectives")
        End If
    End Sub

    ''' <summary>
    ''' Widths depend on the new layout: "1" gives 6.33 in (1.2 + 5.13 for two columns), "2" gives
    ''' 7.3 in (1.2 + 6.1), and "3" or "4" gives 9.8 in (1.2 + 8.6). Any other layout leaves the
    ''' tables unchanged. Both paths return True.
    ''' </summary>
    Private Function AdjustModuleAndLessonTables(ByRef newRng As Range) As Boolean
        Try
            If newRng.Tables.Count > 0 Then
                For Each tbl As Table In newRng.Tables
                    Select Case newDocLayout
                        Case "1"
                            tbl.PreferredWidth = wApp.InchesToPoints(6.33)
                            If tbl.Columns.Count = 1 Then
                                tbl.Columns(1).PreferredWidth = wApp.InchesToPoints(6.33)
                                tbl.Columns(1).SetWidth(wApp.InchesToPoints(6.33), WdRulerStyle.wdAdjustNone)
                            End If
                            If tbl.Columns.Count = 2 Then
                                tbl.Columns(1).PreferredWidth = wApp.InchesToPoints(1.2)
                                tbl.Columns(2).PreferredWidth = wApp.InchesToPoints(5.13)
                            End If
                        Case "2"
                            tbl.PreferredWidth = wApp.InchesToPoints(7.3)
                            If tbl.Columns.Count = 1 Then
                                tbl.Columns(1).SetWidth(wApp.InchesToPoints(7.3), WdRulerStyle.wdAdjustNone)
                                tbl.Columns(1).PreferredWidth = wApp.InchesToPoints(7.3)
                            End If
                            If tbl.Columns.Count = 2 Then
                                tbl.Columns(1).PreferredWidth = wApp.InchesToPoints(1.2)
                                tbl.Columns(2).PreferredWidth = wApp.InchesToPoints(6.1)
                            End If
                        Case "3", "4"
                            tbl.PreferredWidth = wApp.InchesToPoints(9.8)
                            If tbl.Columns.Count = 1 Then
                                tbl.Columns(1).SetWidth(wApp.InchesToPoints(9.8), WdRulerStyle.wdAdjustNone)
                                tbl.Columns(1).PreferredWidth = wApp.InchesToPoints(9.8)
                            End If

                            If tbl.Columns.Count = 2 Then
                                tbl.Columns(1).PreferredWidth = wApp.InchesToPoints(1.2)
                                tbl.Columns(2).PreferredWidth = wApp.InchesToPoints(8.6)
                            End If
                    End Select
                Next
            End If
            Return True

        Catch ex As Exception
            ' A width failure only informs the user; the name has already been copied.
            MsgBox(My.Resources.frmExtract_ErrorAdjWidth, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
            Err.Clear()
            Return True
        End Try
    End Function

    Private Function SimpleFormatContent(ByRef curRng As Range, ByRef newRng As Range) As Boolean
        Dim myStyle As Word.Style
        Dim strStyle As String
        ' InsertBlock and the Selection calls below act on the active document, so the new guide
        ' must be active.
        nDoc.Activate()
        ' The block type comes from the style of the first cell, falling back to the style of the
        ' first character when the cell's style is Nothing.
        myStyle = curRng.Rows(1).Cells(1).Range.Style
        If myStyle Is Nothing Then myStyle = curRng.Characters(1).Style
        Try
            Select Case myStyle.NameLocal

                ' Exercise and column-table blocks are copied whole, with no rebuild.
                Case "zLGPIconTrueFalse", "zLGPIconFillIn", "zLGPIconMultiChoice", "zLGPIconMatch", "zLGPIconExtractCase", "zLGPIconExtractHandout", "zLGPIcon2ColumnTbl", "zLGPIcon3ColumnTbl", "zLGPIcon4ColumnTbl"
                    newRng.FormattedText = curRng.FormattedText
                    newRng.Collapse(WdCollapseEnd)
                    Return True

                Case "zLGP2ColumnTbl", "zLGP3ColumnTbl", "zLGP4ColumnTbl"
                    newRng.FormattedText = curRng.FormattedText
                    newRng.Collapse(WdCollapseEnd)
                    Return True

                Case Else
                    ' Other zLGPIcon and zLGPExtract blocks with a single-cell first row are
                    ' copied whole. A multi-cell zLGPExtract block is copied and its second cell
                    ' set to 5.13, 6.1, 8.6 or 9.3 in, following layouts 1 to 4.
                    If myStyle.NameLocal.StartsWith("zLGPIcon") Or myStyle.NameLocal.StartsWith("zLGPExtract") Then
                        If curRng.Rows(1).Cells.Count < 2 Then
                            newRng.FormattedText = curRng.FormattedText
                            newRng.Collapse(WdCollapseEnd)
                            Return True
                        ElseIf myStyle.NameLocal.StartsWith("zLGPExtract") Then
                            newRng.FormattedText = curRng.FormattedText
                            If newRng.Rows(1).Cells.Count = 2 Then
                                Select Case newDocLayout
                                    Case "1"
                                        newRng.Rows(1).Cells(2).Width = wApp.InchesToPoints(5.13)
                                    Case "2"
                                        newRng.Rows(1).Cells(2).Width = wApp.InchesToPoints(6.1)
                                    Case "3"
                                        newRng.Rows(1).Cells(2).Width = wApp.InchesToPoints(8.6)
                                    Case "4"
                                        newRng.Rows(1).Cells(2).Width = wApp.InchesToPoints(9.3)
                                End Select
                            End If
                            newRng.Collapse(WdCollapseEnd)
                            Return True
                        ElseIf myStyle.NameLocal = "zLGPIconPicHolder" Then
                            newRng.FormattedText = curRng.FormattedText
                            Dim nImgRng As Range
                            Dim curImgRng As Range
                            Dim maxWidth As Single

                            Select Case newDocLayout
                                Case "1"
                                    newRng.Tables.Item(1).PreferredWidth = wApp.InchesToPoints(6.33)
                                Case "2"
                                    newRng.Tables.Item(1).PreferredWidth = wApp.InchesToPoints(7.3)
                                Case "3"
                                    newRng.Tables.Item(1).PreferredWidth = wApp.InchesToPoints(9.8)
                                Case "4"
                                    newRng.Tables.Item(1).PreferredWidth = wApp.InchesToPoints(10.5)
                            End Select

                            ' The picture is fitted to its cell with the aspect ratio locked and
                            ' 0.2 in (14.4 pt) to spare. A 5.13 in cell (369.36 pt) gives a
                            ' picture width of 354.96 pt.
                            If newRng.Rows(1).Cells(2).Range.InlineShapes.Count = 1 Then
                                nImgRng = newRng.Rows(1).Cells(2).Range.InlineShapes.Item(1).Range
                                nImgRng.InlineShapes.Item(1).LockAspectRatio = MsoTriState.msoTrue
                                maxWidth = newRng.Rows(1).Cells(2).Width
                                nImgRng.InlineShapes.Item(1).Width = maxWidth - wApp.InchesToPoints(0.2)
                            End If

                            newRng.Collapse(WdCollapseEnd)
                            Return True
                        End If
                    Else
                        ' Styles outside the zLGPIcon and zLGPExtract families are copied as they
                        ' stand.
                        newRng.FormattedText = curRng.FormattedText
                        newRng.Collapse(WdCollapseEnd)
                        Return True
                    End If

                    ' Code from here on runs only for zLGPIcon styles other than zLGPIconPicHolder
                    ' whose first row has two or more cells. A trainer note with no picture in its
                    ' first cell is not copied at all.
                    If myStyle.NameLocal = "zLGPIconTrainerNote" And curRng.Rows(1).Cells(1).Range.InlineShapes.Count = 0 Then    'special case because of owl graphic
                        newRng.Collapse(WdCollapseEnd)
                        Return True
                    End If

                    ' The block is rebuilt rather than copied. The new block is inserted at the
                    ' end of the new guide from the StyleArray entry with the same style name, and
                    ' a trainer note becomes a zLGPIconInfo block. newRng then points at the new
                    ' block's first row.
                    For Each str As String In StyleArray
                        strStyle = Split(str, ",")(1)
                        If strStyle = myStyle.NameLocal Then
                            GoEndRange(nDoc, newRng)
                            newRng.Select()
                            If myStyle.NameLocal = "zLGPIconTrainerNote" Then
                                InsertBlock("zLGPIconInfo", 1)
                            Else
                                InsertBlock(myStyle.NameLocal, 1)
                            End If
                            newRng = wApp.Selection.Rows(1).Range
                            Exit For
                        End If
                    Next

                    ' With slideLocation "1", the first picture of the new block's first cell is
                    ' replaced with the source's picture.
                    If myStyle.NameLocal = "zLGPIconLCD" And slideLocation = "1" Then
                        If curRng.Rows(1).Cells(1).Range.InlineShapes.Count > 0 Then  'look for graphics/pictures for LCD Blocks that are on same page.
                            Dim curRng2 As Range = curRng.Rows(1).Cells(1).Range.InlineShapes.Item(1).Range
                            Dim newRng2 As Range = newRng.Rows(1).Cells(1).Range.InlineShapes.Item(1).Range
                            newRng2.Delete()
                            newRng2.FormattedText = curRng2.FormattedText
                        End If
                    End If

                    ' The slide-number field is carried over through the clipboard: the source
                    ' field is copied and pasted over the new block's field. This only happens
                    ' when the source cell text has the slide label and at least one field.
                    If (myStyle.NameLocal = "zLGPIconLCD") And SldNbring_Absolute = True Then  'fix numbering issues
                        Dim curTextRng As Range = curRng.Rows(1).Cells(1).Range
                        Dim newTextRng As Range = newRng.Rows(1).Cells(1).Range
                        If curTextRng.Text.Contains(My.Resources.cMsg_Slide) And curTextRng.Fields.Count > 0 Then
                            curTextRng.Fields.Item(1).Copy()
                            newTextRng.Fields.Item(1).Select()
                            wApp.Selection.Delete()
                            wApp.Selection.Paste()
                        End If
                    End If

                    ' Each cell range is cut down to its text: collapse to the start, extend one
                    ' cell, then step back one character to drop the end-of-cell mark. The new
                    ' range is then collapsed to the end of that text so that copied text is
                    ' appended.
                    Dim curRngP1 As Range = curRng.Rows(1).Cells(1).Range
                    curRngP1.Collapse(WdCollapseStart)
                    curRngP1.MoveEnd(wdCell, 1)
                    curRngP1.MoveEnd(wdCharacter, -1)
                    Dim newRngP1 As Range = newRng.Rows(1).Cells(1).Range
                    newRngP1.Collapse(WdCollapseStart)
                    newRngP1.MoveEnd(wdCell, 1)
                    newRngP1.MoveEnd(wdCharacter, -1)
                    newRngP1.Collapse(WdCollapseEnd)

                    ' Only for syvatec to syvatec. When Find succeeds, curRngP1 shrinks
                    ' to the "Time:" line: one character back takes in the paragraph mark before
                    ' it, and the end stops before its own mark. If Find fails, the whole cell
                    ' text is appended.
                    If curLGuide = True And newLGuide = True Then       'must move paragraph with time up one line to allign with incoming text.
                        ' Outside syvatec-to-syvatec runs, the first cell keeps only the text of
                        ' the inserted block.
                        If curRngP1.Text.Contains(My.Resources.cMsg_Time & ":") Then
                            With curRngP1.Find
                                .ClearFormatting()
                                .Forward = True
                                .Text = My.Resources.cMsg_Time & ":"
                                .Wrap = WdFindStop
                                .Execute()
                                If .Found Then
                                    curRngP1.MoveStart(wdCharacter, -1)
                                    curRngP1.MoveEnd(wdParagraph, 1)
                                    curRngP1.MoveEnd(wdCharacter, -1)
                                End If
                            End With
                            newRngP1.FormattedText = curRngP1.FormattedText
                        End If
                    End If

                    ' The second cell's content is replaced entirely, and its background shading
                    ' is copied separately.
                    Dim curRngP2 As Range = curRng.Rows(1).Cells(2).Range
                    curRngP2.Collapse(WdCollapseStart)
                    curRngP2.MoveEnd(wdCell, 1)
                    curRngP2.MoveEnd(wdCharacter, -1)
                    Dim newRngP2 As Range = newRng.Rows(1).Cells(2).Range
                    newRngP2.Collapse(WdCollapseStart)
                    newRngP2.MoveEnd(wdCell, 1)
                    newRngP2.MoveEnd(wdCharacter, -1)
                    newRngP2.Delete()
                    newRngP2.FormattedText = curRngP2.FormattedText
                    newRngP2.Shading.BackgroundPatternColor = curRngP2.Shading.BackgroundPatternColor

                    Select Case newDocLayout

                        Case "2", "3", "4"
                            ' The third cell is copied only for layouts 2 to 4, and only when both
                            ' guides have block value "3".
                            If curDocBlock = "3" And newDocBlock = "3" Then
                                Dim curRngP3 As Range = curRng.Rows(1).Cells(3).Range
                                curRngP3.Collapse(WdCollapseStart)
                                curRngP3.MoveEnd(wdCell, 1)
                                curRngP3.MoveEnd(wdCharacter, -1)

                                Dim newRngP3 As Range = newRng.Rows(1).Cells(3).Range
                                newRngP3.Collapse(WdCollapseStart)
                                newRngP3.MoveEnd(wdCell, 1)
                                newRngP3.MoveEnd(wdCharacter, -1)
                                newRngP3.Delete()
                                newRngP3.FormattedText = curRngP3.FormattedText
                                newRngP3.Shading.BackgroundPatternColor = curRngP3.Shading.BackgroundPatternColor
                            End If
                    End Select

                    ' Reset returns each picture to its original size before rescaling. The
                    ' second-cell picture is always set to the cell width less 0.2 in. The
                    ' third-cell picture is shrunk only when it is wider than its cell.
                    If myStyle.NameLocal = "zLGPIconLCD" Or myStyle.NameLocal = "zLGPIconPictureImage" Then   'fix resizing of inline imagess
                        newRng = newRng.Rows(1).Range
                        If newRng.Cells(2).Range.InlineShapes.Count = 1 Then
                            If newRng.Cells(2).Range.InlineShapes.Item(1).Type = WdInlineShapeType.wdInlineShapePicture Then
                                Dim nImgRng As Range = newRng.Cells(2).Range.InlineShapes.Item(1).Range
                                nImgRng.InlineShapes.Item(1).LockAspectRatio = MsoTriState.msoTrue
                                Dim maxWidth As Single = newRng.Cells(2).Width
                                nImgRng.InlineShapes.Item(1).Reset()
                                nImgRng.InlineShapes.Item(1).Width = maxWidth - wApp.InchesToPoints(0.2)
                                If ThisAddIn.uPrefSlideFrame Then nImgRng.InlineShapes.Item(1).Line.Visible = MsoTriState.msoTrue
                            End If
                        End If

                        If newDocBlock = "3" Then
                            If newRng.Cells(3).Range.InlineShapes.Count = 1 Then
                                If newRng.Cells(3).Range.InlineShapes.Item(1).Type = WdInlineShapeType.wdInlineShapePicture Then
                                    Dim nImgRng As Range = newRng.Cells(3).Range.InlineShapes.Item(1).Range
                                    nImgRng.InlineShapes.Item(1).LockAspectRatio = MsoTriState.msoTrue
                                    Dim maxWidth As Single = newRng.Cells(3).Width
                                    nImgRng.InlineShapes.Item(1).Reset()
                                    If nImgRng.InlineShapes.Item(1).Width > maxWidth Then nImgRng.InlineShapes.Item(1).Width = maxWidth - wApp.InchesToPoints(0.2)
                                    If ThisAddIn.uPrefSlideFrame Then nImgRng.InlineShapes.Item(1).Line.Visible = MsoTriState.msoTrue
                                End If
                            End If
                        End If

                    End If

            End Select

            Return True

        Catch ex As Exception
            ' The message names the block style; the False result makes ExtractMarked set
            ' fmtError.
            MsgBox(My.Resources.frmExtract_ErrorSimpleRoutine & " " & myStyle.NameLocal & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
            Err.Clear()
            Return False
        End Try
    End Function

    Private Sub stripFormating(ByRef newRng As Range)
        Dim tbl As Table = newRng.Tables.Item(1)
        ' Rows go from last to first because converting a row to text takes it out of the table,
        ' and going upward keeps the numbers of the rows not yet visited.
        For r As Integer = tbl.Rows.Count To 1 Step -1
            Dim cellRow As Row = tbl.Rows(r)
            ' An icon first cell is deleted so only the content is kept as text.
            If CType(cellRow.Cells.Item(1).Range.Style, Word.Style).NameLocal.StartsWith("zLGPIcon") Then cellRow.Cells(1).Delete()
            cellRow.ConvertToText(WdTableFieldSeparator.wdSeparateByTabs)
        Next
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles SelectAll_Button.CheckedChanged
        If SelectAll_Button.Checked = True Then
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                CheckedListBox1.SetItemCheckState(i, CheckState.Checked)
            Next
            ' Clearing the selection keeps the icon preview from reacting to the bulk change.
            CheckedListBox1.SelectedIndex = -1
        End If
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        Dim str() As String
        If CheckedListBox1.SelectedIndex <> -1 Then
            With CheckedListBox1
                ' An unticked item (CheckState.Unchecked is 0, which equals False) clears the
                ' preview and drops the selection, so the preview only shows for ticked items.
                If .GetItemCheckState(.SelectedIndex) = False Then
                    BlockIcon.ImageLocation = ""
                    BlockIcon.Image = Nothing
                    Refresh()
                    .SelectedIndex = -1
                    Exit Sub
                End If
            End With
            str = Split(StyleArray(CheckedListBox1.SelectedIndex), ",")
            ' A .png or .tif name is loaded from the CR folder under LGPUserInterface; any other
            ' name is looked up as a resource.
            If str(2).EndsWith(".png") Or str(2).EndsWith(".tif") Then
                BlockIcon.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & str(2)
            Else
                BlockIcon.Image = My.Resources.ResourceManager.GetObject(str(2))
            End If
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles SelectClear_Button.CheckedChanged
        If SelectClear_Button.Checked = True Then
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                CheckedListBox1.SetItemCheckState(i, CheckState.Unchecked)
            Next
            ' Clearing the selection keeps the icon preview from reacting to the bulk change.
            CheckedListBox1.SelectedIndex = -1
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim hlpfrm As New frmHelp
        hlpfrm.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmExtract_Extract
        hlpfrm.RichTextBox1.Text = My.Resources.frmExtract_Help
        ' Show rather than ShowDialog, so the help window stays open beside the dialog.
        hlpfrm.Show()
    End Sub

End Class
