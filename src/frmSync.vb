' Lets the user pick content-block types and copy table cells and page references, block by block,
' from a source guide into a destination guide open in Word. On load the block list is built into
' Extracts.StyleArray, sorted, and shown in two checked lists whose indexes both match the array's
' indexes. OK checks that something is ticked, gets the two documents through frmSyncPG, checks
' the guide types, then runs RefreshRefs. RefreshRefs counts each ticked block's rows in both
' documents before it changes either document. Shared fields carry the documents, search ranges
' and counts between these methods, so the ranges must be set before CountsAreOkay or
' PrecessedBlocksOkay runs.
Imports Microsoft.Office.Interop.Word

Public Class frmSync
    ''' <summary>
    ''' pgNbr holds the page number most recently written into a destination cell by
    ''' PrecessedBlocksOkay.
    ''' </summary>
    Dim pgNbr As Integer = 0, pgNbrOnly As Boolean = False
    ''' <summary>
    ''' The two documents are found among the open Word documents by OK_Button_Click, matching the
    ''' full paths in srDoc and dsDoc.
    ''' </summary>
    Dim srceDoc, destDoc As Document
    Dim srceDocRng, destDocRng As Range
    ''' <summary>
    ''' Search ranges read by CountsAreOkay and PrecessedBlocksOkay and reset by RefreshRefs for
    ''' each block; the C3 ranges hold the trimmed column-3 cells of the pair being copied.
    ''' </summary>
    Dim srceModRng, srceModC3Rng As Range
    Dim destModRng, destModC3rng As Range
    ''' <summary>
    ''' Row counts from the latest CountsAreOkay call, shown in the mismatch prompt.
    ''' </summary>
    Dim srceCount As Integer = 0, destCount As Integer = 0
    ''' <summary>
    ''' Set to 1 for column 2 only, 2 for the page reference only, or 3 for both, from the two
    ''' lists' ticks.
    ''' </summary>
    Dim SyncRef As Integer = 0
    Dim SyncPageRefExists As Boolean
    Dim ChgContentSetting, ChgPageRefSetting As Boolean
    ''' <summary>
    ''' sty is scratch for BlockRows and rng for the destination column-2 cell; doc is the document
    ''' active when the form loaded.
    ''' </summary>
    Dim sty As Style
    Dim rng As Range
    Dim doc As Document

    Public Sub New()
        InitializeComponent()
        ' OK_Button_Click has no Handles clause, so this line is what connects it to the button.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Any error here is ignored so the dialog still closes after the block list is dropped.
        On Error Resume Next
        Extracts.StyleArray = Nothing

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the sync in two passes over the ticked blocks, with track changes off in the active
    ''' document until it ends or the user cancels. The first pass only counts and asks about
    ''' mismatches, so Cancel leaves both documents unchanged; the second pass does the copying.
    ''' </summary>
    Private Sub RefreshRefs()
        On Error Resume Next
        Dim Rspns As Integer = 0
        Dim ParsedItems() As String
        TrkChgOff(wApp.ActiveDocument)

        srceModRng = srceDocRng
        destModRng = destDocRng

        For i As Integer = 0 To SyncContent.Items.Count - 1
            If SyncContent.GetItemCheckState(i) = CheckState.Checked Or SyncPageRefs.GetItemCheckState(i) = CheckState.Checked Then
                ' With three or more sections the search runs from section 3 to the end of the
                ' main story, so tables in sections 1 and 2 are skipped; with one or two sections
                ' the whole content is searched.
                If srceDoc.Sections.Count > 2 Then
                    srceDocRng = srceDoc.Sections(3).Range
                    srceDocRng.MoveEnd(WdUnits.wdStory)
                Else
                    srceDocRng = srceDoc.Content
                End If
                If destDoc.Sections.Count > 2 Then
                    destDocRng = destDoc.Sections(3).Range
                    destDocRng.MoveEnd(WdUnits.wdStory)
                Else
                    destDocRng = destDoc.Content
                End If
                srceModRng = srceDocRng
                destModRng = destDocRng
                srceCount = 0 : destCount = 0
                ' Index i means the same block in both lists and in StyleArray because all three
                ' were filled in one sorted order. Field 0 is the block name and field 1 the style
                ' its rows carry.
                ParsedItems = Split(Extracts.StyleArray.Item(i), ",")
                If CountsAreOkay(ParsedItems(0), ParsedItems(1)) = False Then
                    ' For example, 4 source rows and 3 destination rows show both numbers and ask
                    ' whether to go on.
                    Rspns = MsgBox(ParsedItems(0) & " " & My.Resources.frmSync_BlocksInSource & " " & srceCount.ToString _
                                    & vbCr & My.Resources.frmSync_BlocksInDest & " " & destCount.ToString _
                                    & vbCr & vbCr & My.Resources.cMsg_Continue _
                                    , MsgBoxStyle.Critical + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question _
                                    , My.Resources.frmSync_BlocksMismatch)
                    ' Cancel stops before any block is synced. No unticks both boxes, so the
                    ' second pass skips this block. Yes keeps it ticked.
                    If Rspns = vbCancel Then
                        TrkChgReset(wApp.ActiveDocument)
                        Exit Sub
                    ElseIf Rspns = vbNo Then
                        SyncContent.SetItemCheckState(i, CheckState.Unchecked)
                        SyncPageRefs.SetItemCheckState(i, CheckState.Unchecked)
                    End If
                    srceCount = 0 : destCount = 0
                End If
            End If
        Next

        For i As Integer = 0 To SyncContent.Items.Count - 1
            If SyncContent.GetItemCheckState(i) = CheckState.Checked Or SyncPageRefs.GetItemCheckState(i) = CheckState.Checked Then
                ' The ranges are rebuilt for each block because the copying for earlier blocks may
                ' have changed both documents.
                If srceDoc.Sections.Count > 2 Then
                    srceDocRng = srceDoc.Sections(3).Range
                    srceDocRng.MoveEnd(WdUnits.wdStory)
                Else
                    srceDocRng = srceDoc.Content
                End If
                If destDoc.Sections.Count > 2 Then
                    destDocRng = destDoc.Sections(3).Range
                    destDocRng.MoveEnd(WdUnits.wdStory)
                Else
                    destDocRng = destDoc.Content
                End If
                srceModRng = srceDocRng
                destModRng = destDocRng
                '    Get the parsed items for the Style ParsedItemsText Array (up to 3 items - (Style Name, Inner Text Name, Inner Text Style Name)
                ParsedItems = Split(Extracts.StyleArray.Item(i), ",")
                ' Example: content ticked and page refs unticked gives 1; both ticked gives 3.
                If SyncContent.GetItemCheckState(i) = CheckState.Checked And SyncPageRefs.GetItemCheckState(i) = CheckState.Unchecked Then
                    SyncRef = 1
                ElseIf SyncContent.GetItemCheckState(i) = CheckState.Unchecked And SyncPageRefs.GetItemCheckState(i) = CheckState.Checked Then
                    SyncRef = 2
                Else
                    SyncRef = 3
                End If
                PrecessedBlocksOkay(ParsedItems(0), ParsedItems(1), SyncRef)
            End If
        Next
        MsgBox(My.Resources.frmPGWrkBkPg_Complete, MsgBoxStyle.Information, ThisAddIn.LGPVersion)

        TrkChgReset(wApp.ActiveDocument)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim OK As Boolean
        ' At least one tick in either list is needed before the documents are chosen.
        For i As Integer = 0 To SyncContent.Items.Count - 1
            If SyncContent.GetItemCheckState(i) = CheckState.Checked Or SyncPageRefs.GetItemCheckState(i) = CheckState.Checked Then
                OK = True
                Exit For
            End If
        Next
        If OK = False Then
            Beep()
            MsgText.ForeColor = Color.Red
            MsgText.Text = My.Resources.frmSync_NothingSelected
            Exit Sub
        End If

        ' frmSyncPG leaves its choice in Extracts.
        Dim frmSelect As New frmSyncPG
        If frmSelect.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        ' Both documents must be guides, and a leader guide syncs only into a participant guide.
        If Not (srceLGuide Or srcePGuide) Or Not (destLGuide Or destPGuide) Then
            Beep()
            MsgText.ForeColor = Color.Red
            MsgText.Text = My.Resources.frmSync_LGProOnly
            Exit Sub
        ElseIf srceLGuide And Not destPGuide Then
            Beep()
            MsgText.ForeColor = Color.Red
            MsgText.Text = My.Resources.frmSync_NotPGuide
            Exit Sub
        End If

        ' If no open document has a matching path, the field keeps whatever it held before.
        For Each oDoc As Document In wApp.Documents
            If oDoc.FullName = srDoc Then srceDoc = oDoc
            If oDoc.FullName = dsDoc Then destDoc = oDoc
        Next

        MsgText.ForeColor = Color.Blue
        MsgText.Text = My.Resources.frmSync_Processing
        ' Refresh repaints the blue message before the long run holds the UI thread.
        Me.Refresh()

        RefreshRefs()

        ' The dialog closes with OK even when the user chose Cancel in the mismatch prompt, since
        ' RefreshRefs only returns.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Counts the block's rows in the current source and destination ranges, leaving both counts in
    ''' fields for the caller's prompt. It returns True only when the counts are equal, so zero rows
    ''' in both documents counts as a match.
    ''' </summary>
    Private Function CountsAreOkay(ByVal blockName As String, ByVal styleName As String) As Boolean
        MsgText.Text = My.Resources.frmSync_Counting & " " & blockName
        Me.Refresh()
        srceCount = BlockRows(srceModRng, styleName).Count
        destCount = BlockRows(destModRng, styleName).Count
        Return srceCount = destCount
    End Function

    ''' <summary>
    ''' Blocks pair up in document order. SyncRef 1 copies column 2, 2 the page reference in column
    ''' 3, and 3 both. With uPrefSyncPageCol3 the page reference is the number of the page the source
    ''' block is on; otherwise it is the source's own column 3.
    ''' </summary>
    Private Sub PrecessedBlocksOkay(ByVal blockName As String, ByVal styleName As String, ByVal SyncRef As Integer)
        MsgText.Text = My.Resources.frmSync_Processing & " " & blockName
        Me.Refresh()
        ' The rows are gathered now, after earlier blocks were written, so they reflect both
        ' documents as they stand.
        Dim srceRows As List(Of Row) = BlockRows(srceModRng, styleName)
        Dim destRows As List(Of Row) = BlockRows(destModRng, styleName)

        ' When the user went on with counts that differ, the blocks past the shorter list are left.
        ' The pairs are done from the last one back, so a changed block does not move those still
        ' to do.
        For k As Integer = Math.Min(srceRows.Count, destRows.Count) - 1 To 0 Step -1
            If SyncRef <> 2 Then
                rng = CellText(destRows(k), 2)
                ' FormattedText brings the source text with its formatting; CellText trims both
                ' cells, so no end-of-cell mark is copied.
                rng.FormattedText = CellText(srceRows(k), 2).FormattedText
            End If
            ' Column 3 is touched only when the destination row has at least three cells.
            If SyncRef <> 1 And destRows(k).Cells.Count > 2 Then
                destModC3rng = CellText(destRows(k), 3)
                If ThisAddIn.uPrefSyncPageCol3 Then
                    ' wdActiveEndPageNumber gives the page where the source row ends; a row ending
                    ' on page 12 writes the page label followed by 12.
                    pgNbr = srceRows(k).Range.Information(WdInformation.wdActiveEndPageNumber)
                    destModC3rng.Text = My.Resources.cMsg_Page & " " & pgNbr.ToString
                ElseIf srceRows(k).Cells.Count > 2 Then
                    srceModC3Rng = CellText(srceRows(k), 3)
                    destModC3rng.FormattedText = srceModC3Rng.FormattedText
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The rows of the tables in inRng whose first cell has the block's style, in document order.
    ''' </summary>
    Private Function BlockRows(ByRef inRng As Range, ByVal styleName As String) As List(Of Row)
        Dim found As New List(Of Row)
        ' Only tables reached through inRng.Tables are searched, so a range without tables gives
        ' an empty list. NameLocal is the style name in the user's Word language, so styleName
        ' must be given in that form.
        For Each tbl As Table In inRng.Tables
            For Each tblRow As Row In tbl.Rows
                sty = tblRow.Cells(1).Range.Style
                If sty.NameLocal = styleName Then found.Add(tblRow)
            Next
        Next
        Return found
    End Function

    ''' <summary>
    ''' Cell c of the row without its end-of-cell mark.
    ''' </summary>
    Private Function CellText(ByRef tblRow As Row, ByVal c As Integer) As Range
        Dim cRng As Range = tblRow.Cells(c).Range
        ' A cell's range ends with its one-character end-of-cell mark; moving the end back one
        ' excludes it, and an empty cell gives a collapsed range.
        cRng.MoveEnd(WdUnits.wdCharacter, -1)
        Return cRng
    End Function

    Private Sub frmSync_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
        doc = wApp.ActiveDocument
        ' From here on errors are skipped, so a failing group load does not stop the form from
        ' opening.
        On Error Resume Next
        '    Get the Path and name of the Resource file
        Dim strDocName As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        Extracts.StyleArray = New List(Of String)

        '    Add the content blocks of each group to the StyleArray
        LoadStyleArray(doc, strDocName, "ILT Blocks")
        LoadStyleArray(doc, strDocName, "VILT Blocks")
        LoadStyleArray(doc, strDocName, "Custom Blocks")
        LoadStyleArray(doc, strDocName, "Data Table Blocks")
        LoadStyleArray(doc, strDocName, "Numbered Blocks")
        LoadStyleArray(doc, strDocName, "Other Blocks")

        ' The sort compares whole entries, which begin with the block name, so both lists come out
        ' ordered by name.
        Extracts.StyleArray.Sort()
        '    Load the Style name onto the Form for selection
        Dim ParsedItems() As String
        For Each x As String In Extracts.StyleArray
            ParsedItems = Split(x, ",")
            ' Each name goes into both lists at the same index, which RefreshRefs and the icon
            ' handlers rely on.
            SyncContent.Items.Add(ParsedItems(0))
            SyncPageRefs.Items.Add(ParsedItems(0))
        Next

        ' The change flags start false once the lists are filled.
        ChgContentSetting = False
        ChgPageRefSetting = False
    End Sub

    Private Sub SelectAll_ToSync_CheckedChanged(
      ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll_ToSync.CheckedChanged
        ' Only the change to checked acts here; unchecking this box leaves the ticks as they are.
        If SelectAll_ToSync.Checked Then
            For n As Integer = 0 To SyncContent.Items.Count - 1
                SyncContent.SetItemChecked(n, True)
            Next
            ChgContentSetting = True
        End If
    End Sub

    Private Sub ClearAll_Selected_CheckedChanged(
      ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAll_Selected.CheckedChanged
        If ClearAll_Selected.Checked Then
            For n As Integer = 0 To SyncContent.Items.Count - 1
                SyncContent.SetItemChecked(n, False)
            Next
            ChgContentSetting = True
        End If
    End Sub

    Private Sub SelectAll_PageRefs_CheckedChanged(
      ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll_PageRefs.CheckedChanged
        If SelectAll_PageRefs.Checked Then
            For n As Integer = 0 To SyncPageRefs.Items.Count - 1
                SyncPageRefs.SetItemChecked(n, True)
            Next
            ChgPageRefSetting = True
        End If
    End Sub

    Private Sub ClearAll_PageRefs_CheckedChanged(
      ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAll_PageRefs.CheckedChanged
        If ClearAll_PageRefs.Checked Then
            For n As Integer = 0 To SyncPageRefs.Items.Count - 1
                SyncPageRefs.SetItemChecked(n, False)
            Next
            ChgPageRefSetting = True
        End If
    End Sub


    Private Sub SyncContent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncContent.SelectedIndexChanged
        On Error Resume Next
        ChgContentSetting = True
        ' Setting SelectedIndex to -1 below raises this event again, and it ends here.
        If SyncContent.SelectedIndex < 0 Then
            Exit Sub
        ElseIf SyncContent.GetItemCheckState(SyncContent.SelectedIndex) = CheckState.Unchecked Then
            ' Selecting an unticked item clears the icon and drops the selection.
            BlockIcon.ImageLocation = ""
            BlockIcon.Image = Nothing
            Me.Refresh()
            SyncContent.SelectedIndex = -1
            Exit Sub
        Else
            Dim ParsedItemsIcon() As String = Split(Extracts.StyleArray.Item(SyncContent.SelectedIndex), ",")
            ' Field 2 names the icon. A name ending exactly in .png or .tif (case-sensitive) is a
            ' file in the CR folder under LGPUserInterface; any other name is looked up as an
            ' embedded resource.
            If ParsedItemsIcon(2).EndsWith(".png") Or ParsedItemsIcon(2).EndsWith(".tif") Then
                BlockIcon.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & ParsedItemsIcon(2)
            Else
                BlockIcon.Image = My.Resources.ResourceManager.GetObject(ParsedItemsIcon(2))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the content list's handler for the page-reference list, taking the icon from the
    ''' same StyleArray entry.
    ''' </summary>
    Private Sub SyncPageRefs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncPageRefs.SelectedIndexChanged
        On Error Resume Next
        ChgPageRefSetting = True
        If SyncPageRefs.SelectedIndex < 0 Then
            Exit Sub
        ElseIf SyncPageRefs.GetItemCheckState(SyncPageRefs.SelectedIndex) = CheckState.Unchecked Then
            BlockIcon.ImageLocation = ""
            BlockIcon.Image = Nothing
            Me.Refresh()
            SyncPageRefs.SelectedIndex = -1
            Exit Sub
        Else
            Dim ParsedItemsIcon() As String = Split(Extracts.StyleArray.Item(SyncPageRefs.SelectedIndex), ",")
            If ParsedItemsIcon(2).EndsWith(".png") Or ParsedItemsIcon(2).EndsWith(".tif") Then
                BlockIcon.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & ParsedItemsIcon(2)
            Else
                BlockIcon.Image = My.Resources.ResourceManager.GetObject(ParsedItemsIcon(2))
            End If
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim HelpForm As New frmHelp
        HelpForm.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmSync_Sync
        HelpForm.RichTextBox1.Text = My.Resources.frmSync_Help
        ' Show is modeless, so the help window stays open beside this dialog.
        HelpForm.Show()
    End Sub

End Class
