' Holds the add-in's shared state and the helpers its commands call: checking and repairing a
' guide's section count and key bookmarks, passes over every graphic that unlink fields or hide
' and show icon pictures, reading and writing document variables, and opening PowerPoint and Excel
' beside Word. Every Word call here goes through the shared wApp, and none of these routines
' assigns it, so it has to be set before the first call. Settings and lookup tables are read from
' and written to INI files through wApp.System with a file, a section and a key.
' CheckForProperFormatting reads document variables through getDocVar to decide what to check, and
' the repair routines store their outcome through setDocVar. The two LoadStyleArray overloads turn
' an INI group of numbered Pic entries into comma-joined rows of a style list.
Imports System.IO
Imports Word = Microsoft.Office.Interop.Word

Module Common

#Region "Global Variables"

    ''' <summary>
    ''' Module members are shared by the whole add-in, so every command sees the same values until
    ''' something assigns them again.
    ''' </summary>
    Public wApp As Word.Application
    ' Library Paths for Creating New documents
    Public trkchgSet As Boolean = False
    Public curBrowseTarget As Long
    Public LibraryPath As String
    Public strProgName As String
    Public strCopyrightInfo As String
    Public strRevDate As String
    Public IncludeDate As Integer
    Public slideLocation As String
    Public noteLocation As String
    Public virtualClass As String
    Public CurrentDOC As String
    ''' <summary>
    ''' Path of the presentation picked in GetPPTfile; it is set to an empty string when frmPPTOpen
    ''' is cancelled.
    ''' </summary>
    Public CurrentPPT As String
    Public LGPSave As Boolean
    Public strFileName As String
    Public strPathName As String
    Public strCurDoc As String
    Public strPgDoc As String
    Public strMasterDoc As String
    Public LGPStyle As Boolean
    Public BkMkIntSec As String
    Public BkMkModSec As String
    Public BkMkTAAG As String
    Public BkMkTOC As String
    Public iFound As Boolean
    Public iValue As String
    Public DemoMode As Boolean
    Public SectionPart As String
    Public CustomDocIsOpen As Boolean
    Public CustomDocFirst As Boolean
    Public CustomStyles As Boolean
    Public CustomPGPro As Boolean
    Public CustomEGPro As Boolean
    ' Used for Extracting
    Public LGtoLGextract As Boolean
    Public LGtoPGextract As Boolean
    Public PGtoLGextract As Boolean
    Public PGtoPGextract As Boolean
    ' For Custom Collections
    Public CustomDocName As String = Nothing
    Public CustomColName As String = Nothing
    Public CustomBlocks As Boolean = True
    Public CustomLGPro As Boolean = True
    Public CustomNew As Boolean = True
    Public CustomExisting As Boolean = False
    Public CustomRemove As Boolean = False
    Public CustomErr As Boolean = False
    Public GoToArray As String = Nothing
    ''' <summary>
    ''' Holds 1, the same value as Word's WdMovementType.wdExtend, typed as Object.
    ''' </summary>
    Public wdExtend As Object = 1
    ''' <summary>
    ''' The numbers are upper bounds, not sizes, so the array holds 1001 by 1001 by 2 strings, all
    ''' Nothing until assigned.
    ''' </summary>
    Public ModLessonTimeArray(1000, 1000, 1) As String

#End Region


#Region "Table Formating"

    ''' <summary>
    ''' Writes default table column widths to the INI file fName under the sections Column 1 to
    ''' Column 3. Column 1 has a single Width key, while Column 2 and Column 3 hold one width for
    ''' each of 2ColP, 3ColP and 3ColL; for example, Column 3 gets 3 under 2ColP and 5.6 under
    ''' 3ColL. CStr formats with the current culture, so 2.13 is written with the user's decimal
    ''' separator.
    ''' </summary>
    Private Sub CreateTableFormatFile(ByRef fName As String)
        'Job Aids Pro table widths
        wApp.System(FileName:=fName, Section:="Column 1", Key:="Width") = CStr(1.2)
        wApp.System(FileName:=fName, Section:="Column 2", Key:="2ColP") = CStr(2.13)
        wApp.System(FileName:=fName, Section:="Column 2", Key:="3ColP") = CStr(2.5)
        wApp.System(FileName:=fName, Section:="Column 2", Key:="3ColL") = CStr(3)
        wApp.System(FileName:=fName, Section:="Column 3", Key:="2ColP") = CStr(3)
        wApp.System(FileName:=fName, Section:="Column 3", Key:="3ColP") = CStr(3.6)
        wApp.System(FileName:=fName, Section:="Column 3", Key:="3ColL") = CStr(5.6)
    End Sub

    Private Col1Width As Single
    Private Col2Width As Single
    Private Col3Width As Single

#End Region

#Region "Document Formatting"

    ''' <summary>
    ''' Checks a document against the layout the add-in expects, repairs what it can, and returns
    ''' False when a repair fails or is cancelled. The expected section count comes from the
    ''' docSections variable, which is stored as 3 when missing. When the actual count differs, the
    ''' repair dialog runs and the bookmark checks are skipped, whatever the dialog returns.
    ''' Otherwise, TrainingAtAGlance and IntroductionSection are checked only when LGProDoc is 1 and
    ''' NoTag is not True, while zLGPEndOfStory and ModuleSection are checked for every document.
    ''' </summary>
    Public Function CheckForProperFormatting(ByRef doc As Word.Document) As Boolean
        Dim isLGProDoc As Boolean
        Dim noTag As Boolean
        Dim hasError As Boolean = False
        Dim docSections As String
        If getDocVar("LGProDoc", doc) = "1" Then
            isLGProDoc = True
            If getDocVar("NoTag", doc) = "True" Then
                noTag = True
            End If
            docSections = getDocVar("docSections", doc)
            If docSections = "" Then
                setDocVar("docSections", "3", doc)
                docSections = "3"
            End If
        Else
            docSections = getDocVar("docSections", doc)
            If docSections = "" Then
                setDocVar("docSections", "3", doc)
                docSections = "3"
            End If
        End If
        ' The comparison is made between strings and uses the live section count. With docSections
        ' 3 and a four-section document, "3" differs from "4", so the repair dialog shows, and
        ' Cancel makes the result False.
        If docSections <> doc.Sections.Count.ToString() AndAlso Not RepairSections(doc) Then
            hasError = True
        Else
            If isLGProDoc AndAlso Not noTag Then
                If Not doc.Bookmarks.Exists("TrainingAtAGlance") AndAlso Not RepairTAG(doc) Then
                    hasError = True
                End If
                ' The intro repair's result is not used, so a missing IntroductionSection never
                ' makes this check fail.
                If getDocVar("NoIntro", doc) <> "True" AndAlso Not doc.Bookmarks.Exists("IntroductionSection") Then
                    RepairIntroSection(doc)
                End If
            End If
            ' Both bookmark checks call RepairEOS, which restores whichever bookmark of the pair
            ' is missing. When the first call has already added ModuleSection, the second check
            ' finds it and does not call RepairEOS again.
            If Not doc.Bookmarks.Exists("zLGPEndOfStory") AndAlso Not RepairEOS(doc) Then
                hasError = True
            End If
            If Not doc.Bookmarks.Exists("ModuleSection") AndAlso Not RepairEOS(doc) Then
                hasError = True
            End If
        End If
        If hasError Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Restores the TrainingAtAGlance bookmark on the table of the introduction (the section that
    ''' holds IntroductionSection, else section 2). A guide without such a table gets NoTag, which
    ''' turns the Training at a Glance off for it, and is told so. False when the repair fails.
    ''' </summary>
    Public Function RepairTAG(ByRef doc As Word.Document) As Boolean
        Dim secRng As Word.Range = Nothing
        Try
            If doc.Bookmarks.Exists("IntroductionSection") Then
                ' Sections(1) of a bookmark's range is the section in which the bookmark starts,
                ' so the table is looked for across that whole section.
                secRng = doc.Bookmarks("IntroductionSection").Range.Sections(1).Range
            ElseIf doc.Sections.Count >= 2 Then
                secRng = doc.Sections(2).Range
            End If
            If secRng IsNot Nothing AndAlso secRng.Tables.Count > 0 Then
                doc.Bookmarks.Add("TrainingAtAGlance", secRng.Tables(1).Range)
            Else
                setDocVar("NoTag", "True", doc)
                MsgBox(My.Resources.frmDocSectionRepairTAG_DisableTAG, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
            End If
            ' The NoTag branch also counts as a successful repair; only an exception gives False.
            Return True
        Catch ex As Exception
            Err.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Restores the bookmarks that bound the module section: ModuleSection at its start and
    ''' zLGPEndOfStory at its end, before its section break. The module section is the one that
    ''' holds ModuleSection, else section 3 (the last section of a shorter document). A bookmark
    ''' that exists is kept. False when the repair fails.
    ''' </summary>
    Public Function RepairEOS(ByRef doc As Word.Document) As Boolean
        Dim secRng As Word.Range
        Dim bRng As Word.Range
        Try
            If doc.Bookmarks.Exists("ModuleSection") Then
                ' An existing ModuleSection keeps its position, so only zLGPEndOfStory may still
                ' need adding.
                secRng = doc.Bookmarks("ModuleSection").Range.Sections(1).Range
            Else
                ' A two-section document uses section 2, and a five-section one still uses section
                ' 3. ModuleSection becomes a zero-length bookmark at that section's first
                ' character.
                secRng = doc.Sections(Math.Min(3, doc.Sections.Count)).Range
                bRng = secRng.Duplicate
                bRng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
                doc.Bookmarks.Add("ModuleSection", bRng)
            End If
            If Not doc.Bookmarks.Exists("zLGPEndOfStory") Then
                ' The section's last character is its break (or the final paragraph mark).
                bRng = doc.Range(secRng.End - 1, secRng.End - 1)
                ' For a section whose range ends at 250, the range from 249 to 249 puts a
                ' zero-length bookmark just before its last character.
                doc.Bookmarks.Add("zLGPEndOfStory", bRng)
            End If
            Return True
        Catch ex As Exception
            Err.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows the section repair dialog modally. Only Cancel counts as failure; every other dialog
    ''' result returns True. The document is not handed to the form.
    ''' </summary>
    Private Function RepairSections(ByRef doc As Word.Document) As Boolean
        Dim frmRepair As New frmDocSectionRepair
        frmRepair.ShowDialog()
        If frmRepair.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Shows the intro repair dialog modally and returns True whatever the user chooses.
    ''' </summary>
    Private Function RepairIntroSection(ByRef doc As Word.Document) As Boolean
        Dim frmRepairIntro As New frmDocSectionRepairIntro
        frmRepairIntro.ShowDialog()
        Return True
    End Function

#End Region

#Region "Compress, Quicklinks, Autocorrect, Hiding"

    ''' <summary>
    ''' Walks the active document for graphics and unlinks the fields inside each graphic's found
    ''' range, replacing each field with its current result. Track changes and Word's browse target
    ''' are saved before the loop and restored after it, and a success message follows.
    ''' </summary>
    Public Sub Compress()


        Dim MyRange As Word.Range
        Dim MyFind As Word.Find
        Dim doc As Word.Document = wApp.ActiveDocument
        MyRange = doc.Content
        TrkChgOff(doc)      'set track changes off
        SaveBrowser()
        Dim NotDone As Boolean = False
        Do While NotDone = False
            ' Execute redefines MyRange to the graphic it finds, so Fields.Unlink acts on that
            ' graphic's range alone. The loop ends the first time Execute finds nothing.
            MyFind = MyRange.Find
            With MyFind
                .ClearFormatting()
                .Text = "^g"
                .Replacement.Text = ""
                .Forward = True
                .Wrap = Word.WdFindWrap.wdFindStop
                .Execute()                                       'find unwanted character
            End With
            If MyRange.Find.Found Then
                MyRange.Fields.Unlink()
            Else
                NotDone = True
            End If
        Loop
        RestoreBrowser()
        TrkChgReset(doc)
        If MyRange IsNot Nothing Then releaseObject(MyRange)
        MsgBox(My.Resources.cMsg_ActionSuccessful, , ThisAddIn.LGPVersion)
    End Sub

#End Region

#Region "Autocorrect"

    ''' <summary>
    ''' Flips Word's AutoCorrect option for replacing text as you type. The beep is the only
    ''' feedback, and nothing tells the user which state the option is now in.
    ''' </summary>
    Public Sub ToggleAutoCorrect()
        wApp.AutoCorrect.ReplaceText = Not wApp.AutoCorrect.ReplaceText
        Beep()
    End Sub

#End Region

#Region "Icons"

    ''' <summary>
    ''' Indexes run from 0 to 32, so the array has 33 entries.
    ''' </summary>
    Public StyleNameArray(32) As String

    ''' <summary>
    ''' Hides each graphic whose style is one of the names accepted by VerifyLGPIcon and leaves
    ''' other graphics alone. ShowIcons makes the same pass with Hidden set to False.
    ''' </summary>
    Public Sub HideIcons()
        Dim MyFind As Word.Find
        Dim MyRange As Word.Range = wApp.ActiveDocument.Content
        Dim NotDone As Boolean = False
        SaveBrowser()
        'Hide Icons
        While NotDone = False
            MyFind = MyRange.Find
            With MyFind
                .ClearFormatting()
                .Text = "^g"
                .Replacement.Text = ""
                .Forward = True
                .Wrap = Word.WdFindWrap.wdFindStop
                .Execute()
            End With
            If MyFind.Found Then
                If VerifyLGPIcon(CType(MyRange.Style, Word.Style).NameLocal) Then
                    MyRange.Font.Hidden = True
                    ' Inside a table, the range widens to the whole row before collapsing, so the
                    ' search resumes after that row and any other graphics in the same row are not
                    ' visited.
                    If MyRange.Information(Word.WdInformation.wdWithInTable) Then MyRange = MyRange.Rows(1).Range
                End If
                ' Collapsing to the end makes the next Execute search from just after the graphic,
                ' or row, to the end of the document, which moves the pass forward.
                MyRange.Collapse(Direction:=Word.WdCollapseDirection.wdCollapseEnd)
            Else
                NotDone = True
            End If
        End While
        RestoreBrowser()
        MsgBox(My.Resources.cMsg_ActionSuccessful, vbInformation, ThisAddIn.LGPVersion)
    End Sub

    Public Sub ShowIcons()
        Dim MyFind As Word.Find
        Dim MyRange As Word.Range = wApp.ActiveDocument.Content
        Dim NotDone As Boolean = False
        SaveBrowser()
        'Display Icons
        While NotDone = False
            MyFind = MyRange.Find
            With MyFind
                .ClearFormatting()
                .Text = "^g"
                .Replacement.Text = ""
                .Forward = True
                .Wrap = Word.WdFindWrap.wdFindStop
                .Execute()
            End With
            If MyFind.Found Then
                If VerifyLGPIcon(CType(MyRange.Style, Word.Style).NameLocal) Then
                    MyRange.Font.Hidden = False
                    ' The same row skip as in HideIcons applies here: with two icons in one table
                    ' row, only the first is made visible by this pass.
                    If MyRange.Information(Word.WdInformation.wdWithInTable) Then MyRange = MyRange.Rows(1).Range
                End If
                MyRange.Collapse(Direction:=Word.WdCollapseDirection.wdCollapseEnd)
            Else
                NotDone = True
            End If
        End While
        RestoreBrowser()
        MsgBox(My.Resources.cMsg_ActionSuccessful, vbInformation, ThisAddIn.LGPVersion)
    End Sub

    ''' <summary>
    ''' Matches a style's local name against a fixed list of icon and extract style names; any other
    ''' name, including an empty one, gives False.
    ''' </summary>
    Public Function VerifyLGPIcon(ByVal StyleName As String) As Boolean
        Select Case StyleName
            Case "zLGPIconCapture", "zLGPIconAssessment", "zLGPIconAudio", "zLGPIconC1", "zLGPIconC2", "zLGPIconC3", "zLGPIconC4", "zLGPIconC5", "zLGPIconC6",
                 "zLGPIconStudy", "zLGPIconCheck", "zLGPIconComputer", "zLGPIconC7", "zLGPIconC8", "zLGPIconC9", "zLGPIconC10", "zLGPIconC11", _
                 "zLGPIconC12", "zLGPIconC13", "zLGPIconC14", "zLGPIconC15", "zLGPIconEmpty", "zLGPIconFlipchart", _
                 "zLGPIconGroupActivity", "zLGPIconHandouts", "zLGPIconInstGame", "zLGPIconKeyPoints", "zLGPIconLabExercise", "zLGPIconLCD", "zLGPIconOverhead", "zLGPIconParticipantWorkbook", "zLGPIconProcessSteps", "zLGPIconProgramPurpose", "zLGPIconQA", "zLGPIconRolePlay", "zLGPIconSay", _
                "zLGPIconObjective", "zLGPIconLessonTime", "zLGPIconTool", "zLGPIconTrainerNote", "zLGPIconTransition", "zLGPIconVideo", "zLGPIconHighlight", _
                "zLGPIconSpeakerNotes", "zLGPIconPictureImage", "zLGPIcon2ColumnTbl", "zLGPIcon3ColumnTbl", "zLGPIcon4ColumnTbl", "zLGPIconCaseStudy", "zLGPIconEmptyBlock", _
                "zLGPExtractPurpose", "zLGPExtractLearningObjectives", "zLGPIconPurpose", "zLGPIconTime", "zLGPIconProcess", "zLGPIconMaterials"
                Return True
            Case Else
                Return False
        End Select
    End Function

#End Region

#Region "XtraUtilities"

    ''' <summary>
    ''' Opens the resize form modeless with Show, so this returns at once and the user can keep
    ''' working in Word.
    ''' </summary>
    Public Sub ResizePics()
        Dim frmResizeNew As New frmResizeNew
        frmResizeNew.Show()
    End Sub

#End Region

#Region "Document Variables"

    ''' <summary>
    ''' Replaces the current selection with the clipboard's plain text, dropping any formatting.
    ''' When the clipboard holds no text, GetText gives an empty string and the selected text is
    ''' removed.
    ''' </summary>
    Public Sub InsertUnformatted()
        wApp.Selection.Text = System.Windows.Forms.Clipboard.GetText
    End Sub

    ''' <summary>
    ''' Scans every variable for the exact name and returns the first match's value, or an empty
    ''' string when none matches. An absent variable therefore reads as empty, which
    ''' CheckForProperFormatting uses to fill in defaults such as docSections.
    ''' </summary>
    Public Function getDocVar(ByRef vName As String, ByRef doc As Word.Document) As String
        Dim myVar As Word.Variable
        Dim result As String = ""
        For Each myVar In doc.Variables
            If myVar.Name = vName Then
                result = myVar.Value
                Exit For
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' The counterpart of getDocVar: sets the variable vName of doc to vValue, adding it when the
    ''' document does not hold it yet (Word raises an error when Add meets an existing name).
    ''' </summary>
    Public Sub setDocVar(ByRef vName As String, ByVal vValue As String, ByRef doc As Word.Document)
        Dim myVar As Word.Variable
        For Each myVar In doc.Variables
            If myVar.Name = vName Then
                myVar.Value = vValue
                Exit Sub
            End If
        Next
        doc.Variables.Add(vName, vValue)
    End Sub

    ''' <summary>
    ''' Dumps every variable of the active document into an INI file with the document's name, in
    ''' the same folder, under the Variables section, then opens that file in Notepad. For example,
    ''' Guide.docx gives Guide.ini beside it. The old file is deleted first so that keys from an
    ''' earlier dump do not survive.
    ''' </summary>
    Public Sub BuildDocVariableINI()
        Dim doc As Word.Document = wApp.ActiveDocument
        Dim myVar As Word.Variable
        Dim outFile As String
        outFile = doc.Path
        ' doc.Path carries no trailing backslash, so one is added before the file name.
        If Not outFile.EndsWith("\") Then outFile += "\"
        outFile += System.IO.Path.GetFileNameWithoutExtension(doc.Name) & ".ini"
        If FileIO.FileSystem.FileExists(outFile) Then FileIO.FileSystem.DeleteFile(outFile)
        For Each myVar In doc.Variables
            wApp.System(FileName:=outFile, Section:="Variables", Key:=myVar.Name) = myVar.Value
        Next
        ' The path is wrapped in quotes so that a name with spaces reaches Notepad as one
        ' argument.
        System.Diagnostics.Process.Start("notepad.exe", """" & outFile & """")
    End Sub
#End Region

#Region "Import Slides"

    ''' <summary>
    ''' Makes a PowerPoint presentation available through ImportSlides.pApp and returns True when
    ''' one is ready. A running POWERPNT process is reused through GetActiveObject; otherwise a new
    ''' instance starts. Either way, PowerPoint is minimized and Word's document is activated again.
    ''' With showForm set, a file is asked for only when no presentation is open, then frmPPTOpen
    ''' decides, and Cancel clears CurrentPPT. Without showForm, a file is always asked for.
    ''' </summary>
    Public Function GetPPTfile(ByRef showForm As Boolean) As Boolean
        Dim count As Integer = Process.GetProcessesByName("POWERPNT").Count()
        Dim result As Boolean = False

        If (count > 0) Then
            ImportSlides.pApp = System.Runtime.InteropServices.Marshal.GetActiveObject("PowerPoint.Application")
            ImportSlides.pApp.Visible = True
        Else
            ImportSlides.pApp = New Microsoft.Office.Interop.PowerPoint.Application
            ImportSlides.pApp.Visible = True
        End If
        ImportSlides.pApp.WindowState = Microsoft.Office.Interop.PowerPoint.PpWindowState.ppWindowMinimized
        wApp.ActiveDocument.Activate()
        If showForm Then
            If ImportSlides.pApp.Presentations.Count = 0 Then
                Dim objFileDialog = ImportSlides.pApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)
                objFileDialog.InitialFileName = ThisAddIn.LGProLibLcl
                objFileDialog.AllowMultiSelect = False
                objFileDialog.Filters.Clear()
                objFileDialog.Filters.Add(My.Resources.cMsg_AllPPT, "*.pptx; *.pptm; *.ppt", 1)
                ' Show returns 0 when the picker is dismissed without a choice, which makes the
                ' result False. The filter list is cleared on every path out of the picker.
                If objFileDialog.Show = 0 Then
                    objFileDialog.Filters.Clear()
                    Return False
                End If
                CurrentPPT = objFileDialog.SelectedItems.Item(1)
                objFileDialog.Filters.Clear()
                objFileDialog = Nothing
                ' Opens the file not read-only, not untitled and with a window (the ReadOnly,
                ' Untitled and WithWindow arguments), stores it as ImportSlides.ppt, then
                ' minimizes PowerPoint again.
                ImportSlides.pApp.Presentations.Open(CurrentPPT, Microsoft.Office.Core.MsoTriState.msoFalse, Microsoft.Office.Core.MsoTriState.msoFalse, Microsoft.Office.Core.MsoTriState.msoTrue)
                ImportSlides.ppt = ImportSlides.pApp.ActivePresentation
                ImportSlides.pApp.WindowState = Microsoft.Office.Interop.PowerPoint.PpWindowState.ppWindowMinimized
            End If
            Dim frmPPTOpen As New frmPPTOpen
            frmPPTOpen.ShowDialog()
            If frmPPTOpen.DialogResult = Windows.Forms.DialogResult.Cancel Then
                ImportSlides.pApp.WindowState = Microsoft.Office.Interop.PowerPoint.PpWindowState.ppWindowMinimized
                CurrentPPT = ""
                result = False
            Else
                result = True
            End If
        Else
            Dim objFileDialog = ImportSlides.pApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)
            objFileDialog.InitialFileName = ThisAddIn.LGProLibLcl
            objFileDialog.AllowMultiSelect = False
            objFileDialog.Filters.Clear()
            objFileDialog.Filters.Add(My.Resources.cMsg_AllPPT, "*.pptx; *.pptm; *.ppt", 1)
            If objFileDialog.Show = 0 Then
                objFileDialog.Filters.Clear()
                result = False
            Else
                CurrentPPT = objFileDialog.SelectedItems.Item(1)
                objFileDialog.Filters.Clear()
                objFileDialog = Nothing
                ImportSlides.pApp.Presentations.Open(CurrentPPT, Microsoft.Office.Core.MsoTriState.msoFalse, Microsoft.Office.Core.MsoTriState.msoFalse, Microsoft.Office.Core.MsoTriState.msoTrue)
                ImportSlides.ppt = ImportSlides.pApp.ActivePresentation
                ImportSlides.pApp.WindowState = Microsoft.Office.Interop.PowerPoint.PpWindowState.ppWindowMinimized
                wApp.ActiveDocument.Activate()
                result = True
            End If
        End If
        Return result
    End Function

#End Region

#Region "Preference Form"

    ''' <summary>
    ''' Shows the preferences form modally; nothing is returned or read back here.
    ''' </summary>
    Public Sub SetPreferences()
        Dim frmPreferences As New frmPreferences
        frmPreferences.ShowDialog()
    End Sub

#End Region

    ''' <summary>
    ''' Maps a content-block style name to an icon image through the Content Blocks section of the
    ''' user INI file. A value of "" or the literal text Nothing gives "" with fName cleared. A
    ''' value not ending in .tif is a resource name: the image is saved under that name plus .tif in
    ''' the user temp folder, and its full path is returned. A .tif name found in the CB folder
    ''' returns that path with fName cleared; otherwise, the same key in the default INI is used as
    ''' a resource name.
    ''' </summary>
    Public Function GetBlockIconFile(ByRef styName As String, ByRef fName As String) As String
        Dim resultIcon As String = Nothing
        Try
            resultIcon = wApp.System(FileName:=ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, Section:="Content Blocks", Key:=styName)
            If resultIcon = "" Then
                fName = ""
                Return resultIcon
            End If
            If resultIcon = "Nothing" Then
                fName = ""
                resultIcon = ""
                Return resultIcon
            End If
            If Not resultIcon.EndsWith(".tif") Then
                ' Example: a value IconA is saved to the temp folder as IconA.tif, fName becomes
                ' IconA.tif, and the return is the temp folder path followed by IconA.tif.
                Dim img As System.Drawing.Image
                img = My.Resources.ResourceManager.GetObject(resultIcon)
                img.Save((ThisAddIn.LGPUserTempDir & resultIcon & ".tif"))
                fName = resultIcon & ".tif"
                Return (ThisAddIn.LGPUserTempDir & resultIcon & ".tif")
            End If
            '  Name provided is a file name
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "CB\" & resultIcon) Then
                fName = ""
                Return (ThisAddIn.LGPUserInterface & "CB\" & resultIcon)
            End If
            '  Requested File is no longer with the collection, so use default file/graphic
            resultIcon = wApp.System(FileName:=ThisAddIn.pfMstDefault & "UI\" & ThisAddIn.LGPBlockIconImage, Section:="Content Blocks", Key:=styName)
            Dim img1 As System.Drawing.Image
            img1 = My.Resources.ResourceManager.GetObject(resultIcon)
            img1.Save((ThisAddIn.LGPUserTempDir & resultIcon & ".tif"))
            fName = resultIcon & ".tif"
            Return (ThisAddIn.LGPUserTempDir & resultIcon & ".tif")
        Catch ex As Exception
            ' Any failure, including a resource name with no matching image, is shown as a message
            ' and gives Nothing rather than an empty string.
            MsgBox("Error: GetBlockIconFile" & vbCr & ex.Message, vbExclamation + vbOKOnly, ThisAddIn.LGPVersion)
            Err.Clear()
            resultIcon = Nothing
            Return resultIcon
        End Try
    End Function

    ''' <summary>
    ''' Looks up keyName in the Content Blocks section of the user ribbon INI file and returns a
    ''' name, not a path. Empty values and values not ending in .png are returned as they are. A
    ''' .png name is kept when the file exists in the CR folder; otherwise, the same key from the
    ''' default INI is returned without a further check. Errors show a message and give Nothing.
    ''' </summary>
    Public Function GetRibbonIconFile(ByRef keyName As String) As String
        Dim resultIcon As String = Nothing
        Try
            resultIcon = wApp.System(FileName:=ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, Section:="Content Blocks", Key:=keyName)
            If resultIcon = "" Then
                Return resultIcon
            End If
            If Not resultIcon.EndsWith(".png") Then
                Return resultIcon
            End If
            '  Name provided is a file name
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "CR\" & resultIcon) Then
                Return resultIcon
            End If
            '  Requested File is no longer with the collection, so use default file/graphic
            resultIcon = wApp.System(FileName:=ThisAddIn.pfMstDefault & "UI\" & ThisAddIn.LGPRibbonIconImage, Section:="Content Blocks", Key:=keyName)
            Return resultIcon

        Catch ex As Exception
            MsgBox("Error: GetRibbonIconFile" & vbCr & ex.Message, vbExclamation + vbOKOnly, ThisAddIn.LGPVersion)
            Err.Clear()
            resultIcon = Nothing
            Return resultIcon
        End Try
    End Function

    ''' <summary>
    ''' Shows Excel, reusing a running EXCEL process or starting a new instance, pauses for half a
    ''' second, then opens the icons workbook from the support folder. It returns True whenever it
    ''' returns, and failures are not caught here.
    ''' </summary>
    Public Function OpenExcel() As Boolean
        Dim app As Microsoft.Office.Interop.Excel.Application
        Dim count As Integer = Process.GetProcessesByName("EXCEL").Count()
        If count > 0 Then
            app = System.Runtime.InteropServices.Marshal.GetActiveObject("Excel.Application")
            app.Visible = True
        Else
            app = New Microsoft.Office.Interop.Excel.Application
            app.Visible = True
        End If
        System.Threading.Thread.Sleep(500)
        app.Workbooks.Open(ThisAddIn.LGPSupport & "LGPro Icons.xlsx")
        Return True
    End Function

    ''' <summary>
    ''' Releases the COM wrapper and then forces a garbage collection; any exception raised by the
    ''' release is ignored.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Dim oldName(16) As String
    Dim defaultName As String = My.Resources.pane_Collection_Default
    Dim elegantName As String = My.Resources.pane_Collection_Elegant
    Dim modernName As String = My.Resources.pane_Collection_Modern
    Dim newName(33) As String

    ''' <summary>
    ''' Appends one row per numbered entry of section GrpName in INI file CollName to
    ''' Extracts.StyleArray, in the form PicName,StyleName,FilePath,Clik, and adds one to Count for
    ''' each row added. The number of entries comes from the section's Count key, and the entries
    ''' are keyed Pic01Style, Pic01Name and so on. Any error jumps to Err_Section, shows its text,
    ''' and the function still returns True, keeping the rows added before the error.
    ''' </summary>
    Public Function LoadStyleArray(ByRef doc As Word.Document,
                                    ByRef CollName As String,
                                    ByRef GrpName As String,
                                    Optional ByRef Count As Integer = 0)
        'loads the Extracts.StyleArray from a predefined style group Collection that is passed from the calling routine
        'individual entries are added to the Extracts.StyleArray from this collection. 
        'The format is (PicName, StyleName, FilePath, and Click Flag)
        Dim c As Integer
        Dim StyleName As String
        Dim PicName As String
        Dim Entry As String
        Dim FilePath As String
        Dim Clik As String
        Dim StyleLoaded As Boolean

        On Error GoTo Err_Section

        c = 1
        'for C = 1 to the size of Section Jumper Citation Collection
        ' retrieve the Name, Style, and Path 
        c = wApp.System(CollName, GrpName, "Count")
        Entry = ""
        ' The end value is evaluated once, before c is reused as the counter, so the loop runs
        ' Count times: with Count 12, c goes from 1 to 12 and Entry from 01 to 12.
        For c = 1 To c
            Entry = Microsoft.VisualBasic.Format(c, "00")
            StyleName = wApp.System(CollName, GrpName, "Pic" & Entry & "Style")
            ' graphics cannot be added twice if they are already loaded
            ' each graphic is a reference to another style -- we only need to load the style once and then ignore any others that reference it.
            ' Streamlines Ext_HideifEmpty fix
            If (StyleName = "zLGPIconInfo") Then
                StyleName = "zLGPIconTrainerNote"
            End If
            PicName = wApp.System(CollName, GrpName, "Pic" & Entry & "Name")
            FilePath = wApp.System(CollName, GrpName, "Pic" & Entry & "File")
            Clik = wApp.System(CollName, GrpName, "Pic" & Entry & "Clik")

            ' zLGPIconNbr styles are added only when no existing row already names them; all other
            ' styles are added every time they appear.
            If Not StyleName.StartsWith("zLGPIconNbr") Then
                Extracts.StyleArray.Add(PicName & "," & StyleName & "," & FilePath & "," & Clik)
                Count += 1
            Else
                StyleLoaded = False
                ' dont load the style if it was already loaded
                For Each StyleEntry As String In Extracts.StyleArray
                    ' Contains is a substring test on the whole row, so the style name can also
                    ' match inside another field or inside a longer style name.
                    If StyleEntry.Contains(StyleName) Then
                        StyleLoaded = True
                        Exit For
                    End If
                Next
                If Not StyleLoaded Then
                    ' dont load the style if it was already loaded
                    Extracts.StyleArray.Add(PicName & "," & StyleName & "," & FilePath & "," & Clik)
                    Count += 1
                End If
            End If
        Next

' This label is reached both after a normal loop and on error, and Err.Number is 0 only on the
' normal path.
Err_Section:
        If Err.Number Then
            MsgBox(Err.Description)
        End If
        Return True

    End Function

    ''' <summary>
    ''' Private overload without a document or counter, chosen by a two-argument call from inside
    ''' this module. It writes five-field rows, the four fields of the public overload plus GrpName,
    ''' into StyleArray. Errors jump to label 16, show a message, and the function still returns
    ''' True.
    ''' </summary>
    Private Function LoadStyleArray(ByRef CollName As String, ByRef GrpName As String) As Boolean
        On Error GoTo 16
        Dim Cnt As Integer = wApp.System(CollName, GrpName, "Count")
        Dim i As Integer

        Dim graphic As String
        Dim name As String
        Dim file As String
        Dim clik As String
        Dim x As String
        Dim CheckIt As Boolean

        For i = 1 To Cnt
            x = Format(i, "00")
            graphic = wApp.System(CollName, GrpName, "Pic" & x & "Style")
            name = wApp.System(CollName, GrpName, "Pic" & x & "Name")
            file = wApp.System(CollName, GrpName, "Pic" & x & "File")
            clik = wApp.System(CollName, GrpName, "Pic" & x & "Clik")

            ' The three table icon styles fold into zLGPIconTables, which is added once per list
            ' like the zLGPIconNbr styles. For example, zLGPIcon3ColumnTbl followed by
            ' zLGPIcon4ColumnTbl gives a single zLGPIconTables row named after the first.
            If graphic = "zLGPIcon2ColumnTbl" OrElse graphic = "zLGPIcon3ColumnTbl" OrElse graphic = "zLGPIcon4ColumnTbl" Then
                graphic = "zLGPIconTables"
            End If
            ' Each empty Case arm drops that style, so no row is added for it.
            Select Case graphic
                Case "zLGPIconPicHolder"
                Case "zLGP2ColumnTbl"
                Case "zLGP3ColumnTbl"
                Case "zLGP4ColumnTbl"
                Case "zLGPIconTrueFalse"
                Case "zLGPIconFillIn"
                Case "zLGPIconMultiChoice"
                Case "zLGPIconMatch"
                Case "zLGPIconExtractCase"
                Case "zLGPIconExtractHandout"
                Case "zLGPIconEmpty"
                Case Else
                    If Not graphic.StartsWith("zLGPIconNbr") And Not graphic = "zLGPIconTables" Then
                        StyleArray.Add(name & "," & graphic & "," & file & "," & clik & "," & GrpName)
                    Else
                        CheckIt = False
                        For Each entry As String In StyleArray
                            If entry.Contains(graphic) Then
                                CheckIt = True
                                Exit For
                            End If
                        Next
                        If Not CheckIt Then StyleArray.Add(name & "," & graphic & "," & file & "," & clik & "," & GrpName)
                    End If
            End Select
        Next
16:
        ' This label is reached after a normal loop too; only a pending error shows a message.
        If Err.Number Then
            MsgBox(Err.Description)
        End If
        Return True
    End Function

End Module
