' Strip layout from the document in iDoc: tables of contents, header and footer text, section,
' page and column breaks, and multiple text columns. Each helper calls DoEvents first so Word
' stays responsive, and iDoc must refer to an open document before any of them runs.
Imports Microsoft.Office.Interop.Word

Module Reference
    Private iDoc As Document
    Private rng As Range
    Private iRng As Range
    Private sRng As Range
    Private strLGPTitle As String
    Private strModuleName As String
    Private strLessonName As String
    Private strHeading3 As String
    Private LGProDoc As Boolean
    Private PGProDoc As Boolean
    Private ModulePlaceholderExists As Boolean = True
    Private LessonPlaceholderExists As Boolean = True
    Dim st As Int64
    Dim ed As Int64
    Dim i As Int64
    Dim done As Boolean
    Dim ModulesDone As Boolean
    Dim LessonsDone As Boolean

    Private Sub RemoveTOC()
        System.Windows.Forms.Application.DoEvents()
        On Error Resume Next

        Dim myTOC As TableOfContents
        If iDoc.TablesOfContents.Count > 0 Then
            ' Deleting from last to first keeps the indexes of the tables not yet deleted valid.
            For tocIndex As Integer = iDoc.TablesOfContents.Count To 1 Step -1
                myTOC = iDoc.TablesOfContents(tocIndex)
                myTOC.Range.Delete()
            Next tocIndex
        End If
    End Sub

    Private Sub RemoveHF()
        System.Windows.Forms.Application.DoEvents()
        Dim pSection As Section
        For Each pSection In iDoc.Sections
            'Remove the Header Text.
            For Each pHeader As HeaderFooter In pSection.Headers
                pHeader.Range.Delete()
            Next pHeader

            'Remove the Footer Text.
            For Each pFooter As HeaderFooter In pSection.Footers
                pFooter.Range.Delete()
            Next pFooter
        Next
    End Sub


    ''' <summary>
    ''' Works through the selection's Find, so it acts on the document holding the selection, which
    ''' is not always iDoc; ^b, ^m and ^n are Word's search codes for section, manual page and
    ''' column breaks.
    ''' </summary>
    Private Sub RemoveBreaks()
        System.Windows.Forms.Application.DoEvents()
        'First begin by clearing the formatting.
        wApp.Selection.Find.ClearFormatting()
        wApp.Selection.Find.Replacement.ClearFormatting()
        Dim arWords() As String
        'Section, manual page and column breaks
        arWords = Split("^b,^m,^n", ",")
        Dim iXLoop As Byte
        For iXLoop = LBound(arWords) To UBound(arWords)
            With wApp.Selection.Find
                'Set the word you want to find.
                .Text = arWords(iXLoop)
                'Set the word you want to replace with.
                .Replacement.Text = ""
                'If there should be more than one occurrence of the
                'word then replace all occurrences.
                .Execute(Replace:=WdReplace.wdReplaceAll)
            End With
        Next
    End Sub

    Private Sub RemoveColumns()
        System.Windows.Forms.Application.DoEvents()
        ' A second pane exists only when the window is split, so Panes(2) is closed only then.
        If wApp.ActiveWindow.View.SplitSpecial <> WdSpecialPane.wdPaneNone Then
            wApp.ActiveWindow.Panes(2).Close()
        End If
        If wApp.ActiveWindow.ActivePane.View.Type <> WdViewType.wdPrintView Then
            wApp.ActiveWindow.ActivePane.View.Type = WdViewType.wdPrintView
        End If

        ' Selecting the whole content applies the single column to every section, not just the one
        ' at the cursor.
        iDoc.Content.Select()
        With wApp.Selection.PageSetup.TextColumns
            .SetCount(1)
            .EvenlySpaced = True
            .LineBetween = False
        End With
        ' Select the beginning of the document
        wApp.Selection.Collapse(WdCollapseDirection.wdCollapseStart)
    End Sub


End Module
