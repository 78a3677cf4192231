' Inserts a break page (a module break, a lesson break, or a break after which the lesson
' continues) into the active Word document at the selection. The OK handler refuses documents
' whose PGProDoc variable is "1", switches off tracked changes, saves the browser state and splits
' any table around the selection. It then picks an insertion routine from the option buttons, and
' all three routines run through AddNewBreakLesson with different AutoText entry names. Form-level
' fields carry the document, working ranges, break name and in-table flag between these steps.
Imports Microsoft.Office.Interop

Public Class frmInsertBreak
    ''' <summary>
    ''' Captured when the form is created, so the dialog acts on the document that was active at
    ''' that moment, not whichever is active when OK is pressed.
    ''' </summary>
    Dim doc As Word.Document = wApp.ActiveDocument
    Dim xRng As Word.Range
    Dim iRng As Word.Range
    Dim BreakName As String
    Dim trkchgSet As Boolean
    Dim InTable As Boolean

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        If Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "PGProDoc") = "1" Then
            MsgBox(My.Resources.mod_ModuleLesson_BreakNotForPGPro, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If
        ' Remembers the user's track-changes setting so the inserted break is not recorded as
        ' revisions and the setting can be put back on both exit paths below.
        trkchgSet = False
        If doc.TrackRevisions = True Then
            trkchgSet = True
            doc.TrackRevisions = False
        End If

        SaveBrowser()
        BreakName = Break_Name.Text
        ' With an empty name nothing is inserted and the dialog stays open, but the browser and
        ' tracking state are still restored.
        If BreakName <> "" Then
            InTable = False
            ' InTable is read later by AddNewBreakLesson to delete the paragraph left over after
            ' leaving the inserted table.
            If wApp.Selection.Information(Word.WdInformation.wdWithInTable) = True Then
                InTable = True
                BreakTable()
            End If
            If Button_NewModule.Checked = True Then
                AddNewBreakModule()
                If MsgBox("A module page for this break has been added to your document." & vbCr & vbCr & "Now do you want to add a new content module?", MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) = MsgBoxResult.Yes Then
                    NewModule()
                End If
            ElseIf Button_NewLesson.Checked = True Then
                AddNewBreakLesson()
                If MsgBox("A lesson page for this break has been added to your document." & vbCr & vbCr & "Now do you want to add a new content lesson?", MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) = MsgBoxResult.Yes Then
                    NewLesson()
                End If
            Else
                AddNewBreakContinued()
            End If
            RestoreBrowser()
            If trkchgSet = True Then doc.TrackRevisions = True
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            RestoreBrowser()
            If trkchgSet = True Then doc.TrackRevisions = True
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmInsertBreak_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
    End Sub

    ''' <summary>
    ''' If placeholder is Nothing, the search below uses the "New Lesson" resource text, so callers
    ''' only pass it for entries whose placeholder differs.
    ''' </summary>
    Private Sub AddNewBreakLesson(Optional ByVal entryName As String = "zLGP Break Lesson", Optional ByVal placeholder As String = Nothing)
        Dim IconVar As String = Nothing
        docLayout = getDocVar("docLayout", doc)
        docBlock = getDocVar("docBlock", doc)
        wApp.Selection.InsertBreak(Word.WdBreakType.wdPageBreak)
        ' The docLayout document variable picks the entry suffix: for example, layout 3 with the
        ' default entry inserts "zLGP Break Lesson LS". Any value other than 2 or 3 falls back to
        ' Portrait.
        Select Case docLayout
            Case 1
                xRng = doc.AttachedTemplate.AutoTextEntries(entryName & " Portrait").Insert(Where:=wApp.Selection.Range, RichText:=True)
            Case 2
                xRng = doc.AttachedTemplate.AutoTextEntries(entryName & " PT Wide").Insert(Where:=wApp.Selection.Range, RichText:=True)
            Case 3
                xRng = doc.AttachedTemplate.AutoTextEntries(entryName & " LS").Insert(Where:=wApp.Selection.Range, RichText:=True)
            Case Else
                xRng = doc.AttachedTemplate.AutoTextEntries(entryName & " Portrait").Insert(Where:=wApp.Selection.Range, RichText:=True)
        End Select

        ' Searches backwards from the insertion point and stops at the document start, selecting
        ' the placeholder so TypeText overwrites it with the break name.
        With wApp.Selection.Find
            .ClearFormatting()
            .Text = If(placeholder, My.Resources.mod_ModuleLesson_NewLesson) 'String to find. 
            .Forward = False
            .Wrap = Word.WdFindWrap.wdFindStop
            .Format = False
            .Execute()
        End With

        wApp.Selection.TypeText(BreakName)
        wApp.Selection.Tables(1).Range.Select()
        If wApp.Version >= "14.0" Then wApp.Selection.Tables(1).Title = BreakName
        xRng = wApp.Selection.Range
        LoadCellWidthVariables()

        ' Cell 1 of row 3 holds the icon. Its first inline picture is deleted and replaced with
        ' the break icon. If GetBlockIconFile reports a file name in IconVar, that temporary file
        ' is removed after insertion.
        xRng = wApp.Selection.Tables(1).Rows(3).Range
        xRng = xRng.Cells(1).Range
        iRng = xRng.InlineShapes(1).Range
        iRng.Delete()
        iRng.InlineShapes.AddPicture(GetBlockIconFile("zLGPIconBreak", IconVar))
        If IconVar <> "" Then
            Kill(ThisAddIn.LGPUserTempDir & IconVar)
        End If
        iRng = xRng.Cells(1).Range
        iRng.InlineShapes(1).AlternativeText = My.Resources.zLGPIconBreak
        If wApp.Version >= "14.0" Then iRng.Cells(1).Range.InlineShapes(1).Title =
            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", "ClkModuleBreak")


        ' Cell 2 of row 3 takes the break length in every content control tagged "Lesson Time",
        ' and its first field is overwritten with the break type text.
        xRng = wApp.Selection.Tables(1).Rows(3).Range
        iRng = xRng.Cells(2).Range
        For Each cc As Word.ContentControl In iRng.ContentControls
            If cc.Tag = "Lesson Time" Then cc.Range.Text = Break_Length.Text
        Next cc
        If iRng.Fields.Count > 0 Then
            iRng.Fields(1).Select()
            wApp.Selection.Text = Break_Type.Text
        End If

        ' Places the cursor just after row 3. If it is still inside the table, moving down one
        ' line takes it out so typing continues below the break block.
        xRng = xRng.Rows(1).Range
        xRng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
        xRng.Select()

        If wApp.Selection.Information(Word.WdInformation.wdWithInTable) Then
            wApp.Selection.MoveDown(Word.WdUnits.wdLine, 1)
        End If
        ' Only when the break was started inside a table: the surplus paragraph left once outside
        ' the new table is deleted.
        If InTable And wApp.Selection.Information(Word.WdInformation.wdWithInTable) = False Then
            wApp.Selection.Delete()
        End If

    End Sub

    ''' <summary>
    ''' A module break: like the lesson break, from the "zLGP Break Module" entries, whose name takes
    ''' the place of the "New Module" placeholder.
    ''' </summary>
    Private Sub AddNewBreakModule()
        AddNewBreakLesson("zLGP Break Module", My.Resources.mod_ModuleLesson_NewModule)
    End Sub

    ''' <summary>
    ''' A break within the lesson, after which the lesson continues: like the lesson break, from the
    ''' "zLGP Break Continue" entries.
    ''' </summary>
    Private Sub AddNewBreakContinued()
        AddNewBreakLesson("zLGP Break Continue")
    End Sub

    ''' <summary>
    ''' Opens the help text in a modeless window titled from two resource strings.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Dim cStepText As String = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmInsertBreak_InsertBreak

        Dim frm As New frmHelp
        frm.Text = cStepText
        frm.RichTextBox1.Text = My.Resources.frmInsertBreak_Help

        frm.Show()
    End Sub

End Class
