Imports Microsoft.Office.Interop
Imports System.IO
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop.PowerPoint

Imports Microsoft.Office.Core

Module ImportSlides

    Private LineStyle As Int32
    Private LineWeight As Int32
    Private LineVisible As Boolean
    Private LGProDoc As Boolean
    Private PGProDoc As Boolean
    Private EGProDoc As Boolean
    Private bWide As Boolean
    Private nTag As Boolean
    Private sName As String
    Private tCnt As Int32
    Private pCnt As Int32
    Private pCntr As Int32 = 0
    Private x As Int32 = 0
    Private insertErrorList As String
    ''' <summary>
    ''' Scratch folder for slide images and temporary documents. Only top-level PNG and docx
    ''' files in it are deleted once an import dialog closes.
    ''' </summary>
    Private wrkDir As String = ThisAddIn.LGProLibLcl & "PowerPoint Slides\Temp\"

    'Global Ppt variables
    Public FirstAddOfSlides As Boolean
    Public pApp As PowerPoint.Application
    Public pPres As PowerPoint.Presentations
    Public ppt As PowerPoint.Presentation
    Private bFrame As Boolean
    Public bReplace As Boolean
    Public bSelective As Boolean
    Public AdvancedImport As Boolean
    Public Canceled As Boolean
    Public formType As String
    Public CurTopic As String
    Public CurSubTopic As String
    Private slide As PowerPoint.Slide
    Private image As Bitmap
    Private CurDocName As String = vbNullString
    Public notestransfer As Boolean = False
    Public slidetransfer As Boolean = False
    Public notesOnlytransfer As Boolean = False
    Public stripInfo As Boolean = False
    Public newPPT As Boolean = False
    Public extFormat As Int32 = 0
    Public strFormat As String = vbNullString
    Public extFormatName As String = vbNullString

    Public PresenterOnlyNotes As Boolean = False
    Public ParticipantOnlyNotes As Boolean = False
    Public ProducerOnlyNotes As Boolean = False


    Public AddBundle As Int32 = 0

    'Global variables for the new Easy Builder
    Public SlideOnlyExtract As Boolean = False
    Public NotesOnlyExtract As Boolean = False
    Public SlideNotesExtract As Boolean = False
    Public SlideTextExtract As Boolean = False
    Public ImportOptions As Boolean = False

    ''' <summary>
    ''' Tracking is switched off before the import dialog and reset after it. Errors are ignored
    ''' so that a failed file delete does not skip the reset at the end.
    ''' </summary>
    Sub AddSlides()
        'upload slides
        On Error Resume Next

        Dim doc As Word.Document = wApp.ActiveDocument
        TrkChgOff(doc)

        If GetPPTfile(True) Then
            Dim frm As New frmPPTAdd()
            frm.ShowDialog()
            frm = Nothing
        End If

        'Remove any image files created
        For Each foundFile As String In Directory.GetFiles(wrkDir, "*.PNG", SearchOption.TopDirectoryOnly)
            Kill(foundFile)
        Next

        'Remove any temporary Word Docs created
        For Each foundFile As String In Directory.GetFiles(wrkDir, "*.docx", SearchOption.TopDirectoryOnly)
            Kill(foundFile)
        Next

        ' Tracking is reset on the document it was switched off on, whichever is active now.
        TrkChgReset(doc)
    End Sub

    ''' <summary>
    ''' Same flow as AddSlides, but the replace dialog runs between the tracking switch-off and
    ''' the reset.
    ''' </summary>
    Sub ReplaceSlides()
        'upload slides
        On Error Resume Next

        Dim doc As Word.Document = wApp.ActiveDocument
        TrkChgOff(doc)

        If GetPPTfile(True) Then
            Dim frm As New frmPPTReplace()
            frm.ShowDialog()
            frm = Nothing
        End If

        'Remove any image files created
        For Each foundFile As String In Directory.GetFiles(wrkDir, "*.PNG", SearchOption.TopDirectoryOnly)
            Kill(foundFile)
        Next

        'Remove any temporary Word Docs created
        For Each foundFile As String In Directory.GetFiles(wrkDir, "*.docx", SearchOption.TopDirectoryOnly)
            Kill(foundFile)
        Next

        TrkChgReset(doc)

    End Sub

    ''' <summary>
    ''' A location of "2", or a docBlock document variable of "2", skips the prompt and inserts
    ''' at the current selection.
    ''' </summary>
    Sub InsertPic(ByRef slideLocation As String)
        'insert the picture
        Dim rng As Word.Range
        Dim resp As String
        If slideLocation <> "2" Then
            If getDocVar("docBlock", wApp.ActiveDocument) <> "2" Then
                resp = MsgBox(My.Resources.mod_ImportSlides_DefaultLocation, MsgBoxStyle.YesNoCancel, ThisAddIn.LGPVersion)

                ' MsgBox returns 2 for Cancel, 6 for Yes and 7 for No. Cancel inserts nothing,
                ' Yes keeps the selection, and No moves one table cell on first.
                If resp = 2 Then
                    Exit Sub
                ElseIf resp <> 6 Then
                    rng = wApp.Selection.Range
                    rng.Move(WdUnits.wdCell, 1)
                    rng.Select()
                End If
            End If
        End If

        Dim fdial As Microsoft.Office.Core.FileDialog = wApp.Application.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
        With fdial
            .Title = My.Resources.mod_ImportSlide_InsertPic
            .Filters.Clear()
            .AllowMultiSelect = False

            ' Show returns 0 when the picker is dismissed without a choice, so nothing is
            ' inserted.
            If .Show() <> 0 Then
                wApp.Selection.InlineShapes.AddPicture(.SelectedItems.Item(1))
                rng = wApp.Selection.Range
                ' Widen the range one character back so it covers the picture just inserted at
                ' the selection. If it still holds no inline shape, the title and alt text are
                ' left unset.
                rng.MoveStart(WdUnits.wdCharacter, -1)
                If rng.InlineShapes.Count > 0 Then
                    rng.InlineShapes(1).AlternativeText = Path.GetFileName(.SelectedItems.Item(1)) & " "
                    rng.InlineShapes(1).Title = Path.GetFileName(.SelectedItems.Item(1)) & " "
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Exports the presentation's slides again, in the format now set, over the pictures an earlier
    ''' export left in the work folder; Add Slides and Replace Slides place them from there.
    ''' </summary>
    Public Sub ExportSlides()
        For Each foundFile As String In Directory.GetFiles(wrkDir, "*." & strFormat, SearchOption.TopDirectoryOnly)
            File.Delete(foundFile)
        Next
        ppt.Export(wrkDir, strFormat)
    End Sub

    ''' <summary>
    ''' Asks for one or more pictures and puts them into a new picture block at the selection.
    ''' Nothing is inserted when the picker is dismissed.
    ''' </summary>
    Sub InsertPics()
        InsertPictures(False)
    End Sub

    ''' <summary>
    ''' Asks for one or more pictures and puts them into a one-cell container table at the
    ''' selection; inside a table the current cell is the container.
    ''' </summary>
    Sub InsertPicsInContainer()
        InsertPictures(True)
    End Sub

    ''' <summary>
    ''' InsertPics and InsertPicsInContainer: the picked pictures go into a new picture block, or
    ''' inContainer into the container table, each after the previous one and titled with its file name.
    ''' </summary>
    Private Sub InsertPictures(ByVal inContainer As Boolean)
        Dim tbl As Word.Table
        Dim iShp As Word.InlineShape
        Dim rng As Word.Range
        Dim fdial As Microsoft.Office.Core.FileDialog = wApp.Application.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
        With fdial
            .Title = My.Resources.mod_ImportSlide_InsertPic
            .Filters.Clear()
            .AllowMultiSelect = True
            If .Show() = 0 Then Exit Sub
        End With

        If Not inContainer Then
            ' InsertBlock leaves the insertion point in the block's content cell.
            Blocks.InsertBlock("zLGPIconPicHolder", 1)
        ElseIf Not wApp.Selection.Information(WdInformation.wdWithInTable) Then
            tbl = wApp.Selection.Tables.Add(wApp.Selection.Range, 1, 1)
            tbl.Rows(1).Cells(1).Range.Select()
            wApp.Selection.Collapse(WdCollapseDirection.wdCollapseStart)
        End If
        For i As Integer = 1 To fdial.SelectedItems.Count
            iShp = wApp.Selection.InlineShapes.AddPicture(fdial.SelectedItems.Item(i))
            ' The icon style marks the picture as a block picture for Resize.
            iShp.Range.Style = "zLGPIconPicHolder"
            iShp.AlternativeText = Path.GetFileName(fdial.SelectedItems.Item(i)) & " "
            iShp.Title = Path.GetFileName(fdial.SelectedItems.Item(i)) & " "
            rng = iShp.Range
            rng.Collapse(WdCollapseDirection.wdCollapseEnd)
            rng.Select()
        Next
    End Sub

End Module
