Imports Microsoft.Office.Interop

Public Class frmLibrarianRegistrySelection

    ''' <summary>
    ''' Captured when the form is created, so it keeps the document that was active then. Later
    ''' Activate calls return focus to it after other documents open.
    ''' </summary>
    Dim doc As Word.Document = Common.wApp.ActiveDocument
    Dim xApp As Excel.Application
    Dim localReg As Excel.Workbook
    Dim masterReg As Excel.Workbook
    Dim docType As String = Nothing
    Dim newXL As Boolean
    Dim localOnly As Boolean
    Dim masterOnly As Boolean
    Dim bothLibs As Boolean
    Dim Classroom As Boolean
    Dim Virtual As Boolean
    Dim Selfpaced As Boolean
    Dim RegError As Boolean
    Dim localOpened As Boolean
    Dim masterOpened As Boolean
    Dim AddRecord As Boolean
    Dim UpdateRecord As Boolean
    Dim RemoveRecord As Boolean
    Dim AssociateRecord As Boolean
    Dim metaTagsTbl(7) As String

#Region "Save to Library Button Click Event"

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        ' the user has only 1 options
        ' they can save to the local computer
        ' they can always associate their record to the Master Libraries (i.e if they save to local they will be asked if they want to associate to Master lib)

        ' if the forms is constructed so that they can select more then 1 option then dialog results must be defined

        ' open registries
        If localOnly = True Or bothLibs = True Then

            If localReg Is Nothing Then

                ' Opened only when Load did not find it already open in the running Excel.
                localReg = xApp.Workbooks.Open(ThisAddIn.LGProLibLclz & ThisAddIn.LocalRegistry)
                localOpened = True

            End If

        End If

        If masterOnly = True Or bothLibs = True Then

            If masterReg Is Nothing Then

                masterReg = xApp.Workbooks.Open(ThisAddIn.LGProLibMstz & ThisAddIn.MasterRegistry)
                masterOpened = True

            End If

        End If

        ' Hidden while the record or associate step runs, and shown again afterwards.
        Me.Hide()

        ' save the record to the appropriate registry
        RegError = False

        If AssociateRecord = False Then

            MasterRegistryRec()

        Else

            AssociateToMasterRec()

        End If

        ' spew if no registry is available to record this information
        If RegError = True Then

            ' Returns with the workbooks still open, so the form comes back showing the Label1
            ' error and OK can be pressed again.
            MyBase.Show()
            Beep()
            Me.Refresh()
            Exit Sub

        End If

        ' close the workbook
        If localOnly = True Or bothLibs = True Then

            ' Closes the registry even if the user had it open before the dialog.
            localReg.Close()

        End If

        If masterOnly = True Or bothLibs = True Then

            masterReg.Close()

        End If

        ' ------- close excel down if no workbooks are left open ----
        If Process.GetProcessesByName("EXCEL").Count() <> 0 And xApp.Workbooks.Count = 0 Then

            ' Quits only when no workbooks remain, so an Excel that still holds other books keeps
            ' running.
            xApp.Quit()

            ' Only an instance started by this form has its COM reference released.
            If newXL = True Then

                releaseObject(xApp)

            End If

        End If

        MyBase.Show()

        ' Set before Close so that the caller's ShowDialog returns OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

#End Region

#Region "Cancel Button Click Event"

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        ' Closes only the registries that this form opened.
        If localOpened = True Then

            localReg.Close()
            localOpened = False

        End If

        If masterOpened = True Then

            masterReg.Close()
            masterOpened = False

        End If

        ' An Excel started by this form is quit when empty and its COM reference released.
        If newXL = True AndAlso xApp IsNot Nothing Then

            If xApp.Workbooks.Count = 0 Then

                xApp.Quit()

            End If

            releaseObject(xApp)

        End If

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

#End Region

#Region "Load Form"

    Private Sub frmLibrarianRegistrySelection_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Resets the mode flags so that the mode depends only on the current title.
        localReg = Nothing
        masterReg = Nothing
        localOpened = False
        masterOpened = False
        newXL = False
        AddRecord = False
        UpdateRecord = False
        RemoveRecord = False
        AssociateRecord = False

        Try

            ' ---------- open excel -----------
            ' needed to know if a new object is issued that we opened it 
            If Process.GetProcessesByName("EXCEL").Count() > 0 Then

                xApp = CType(System.Runtime.InteropServices.Marshal.GetActiveObject("Excel.Application"), Excel.Application)
                xApp.Visible = True
                newXL = False

            Else

                ' Starts a new Excel instance. newXL marks it as created here, so OK may release
                ' it.
                xApp = New Excel.Application
                xApp.Visible = True
                newXL = True

            End If

            ' Try to allow the Registries to be open
            ' to allow procedures to open the required ones

            System.Threading.Thread.Sleep(500)

            ' Only an Excel that was already running can have registries open. Matching is by
            ' workbook name, not by path.
            If newXL = False Then

                For Each book As Excel.Workbook In xApp.Workbooks

                    If book.Name = ThisAddIn.LocalRegistry Then

                        localReg = book

                    ElseIf book.Name = ThisAddIn.MasterRegistry Then

                        masterReg = book

                    End If

                Next

            End If

            ' minimize excel
            xApp.WindowState = Excel.XlWindowState.xlMinimized

            ' ---------------- check location selection --------------
            If ButLibLocal.Checked = True Then

                localOnly = True
                masterOnly = False
                bothLibs = False

            ElseIf ButLibMaster.Checked = True Then

                localOnly = False
                masterOnly = True
                bothLibs = False

            ElseIf ButLibBoth.Checked = True Then

                localOnly = False
                masterOnly = False
                bothLibs = True

            End If

            ' ---------------- check document type selection ----------
            If ButTypeClass.Checked = True Then

                Classroom = True
                Virtual = False
                Selfpaced = False

            ElseIf ButTypeVirtual.Checked = True Then

                Classroom = False
                Virtual = True
                Selfpaced = False

            ElseIf ButTypeSelfpaced.Checked = True Then

                Classroom = False
                Virtual = False
                Selfpaced = True

            End If

            ' -------- define document version ------------
            doc.Activate()

            ' The first variable equal to "1" wins. If none match, docType stays Nothing and the
            ' designer icon and image remain.
            If Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "EGProDoc") = "1" Then

                docType = "EGP"
                Me.Icon = My.Resources.PROBlue1
                PictureBox1.Image = My.Resources.LGP_LGPBlue

            ElseIf Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "LGProDoc") = "1" Then

                docType = "LGP"
                Me.Icon = My.Resources.PRORed1
                PictureBox1.Image = My.Resources.LGP_Plus_Small1

            ElseIf Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "PGProDoc") = "1" Then

                docType = "PGP"
                Me.Icon = My.Resources.PROTurquoise1
                PictureBox1.Image = My.Resources.LGP_PGPTurquoise

            End If

            ' ------------------- check if form has more then 1 function ----------------------
            ' Record Function Mode
            If Me.Text.Contains(My.Resources.frmLibrarianMaster_Add) = True Then

                ' The mode comes from the form title set by the caller. Add is tested first, so a
                ' title containing more than one keyword counts as Add.
                AddRecord = True

            ElseIf Me.Text.Contains(My.Resources.cMsg_Update) = True Then

                UpdateRecord = True

            ElseIf Me.Text.Contains(My.Resources.frmLibrarianMaster_Remove) = True Then

                RemoveRecord = True

            Else

                ' associate reg is the only form with a title w/o 'function'
                AssociateRecord = True

            End If

            Label1.Text = Nothing
            Label1.ForeColor = Drawing.Color.Blue

            Label2.Text = Nothing
            Label2.ForeColor = Drawing.Color.Blue

        Catch ex As Exception
            MsgBox("frmLibrarianRegistrySelection_Load" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)

            ' Any failure while loading closes the dialog after the message.
            Me.Close()

        End Try

    End Sub

#End Region

#Region "Find Tags"

    ''' <summary>
    ''' Returns the whole first cell of column 2 of the table that contains StrText. The value cell
    ''' is always row 1, whatever row the label sits in. Returns Nothing if the label is missing or
    ''' lies outside a table.
    ''' </summary>
    Private Function FindTags(ByVal rng As Word.Range, StrText As String) As Word.Range

        'return a range containing only a single meta tag type in a metatag table
        'srchText should be passed in the form of e.g. ‘Meta Tag 1:’

        FindTags = rng

        With rng.Find

            ' Clears format criteria left over from an earlier Find, so that only the text has to
            ' match.
            .ClearFormatting()
            .Text = StrText
            .Forward = True
            .Wrap = Word.WdFindWrap.wdFindStop

            .Execute()

        End With

        If rng.Find.Found = True Then
            If rng.Information(Word.WdInformation.wdWithInTable) Then

                'Move the filter tag range to the second column and make the full length of the first cell
                rng = rng.Tables(1).Columns(2).Cells(1).Range

                ' Collapsing and then extending by one cell makes the range cover exactly that
                ' cell's contents.
                rng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
                rng.MoveEnd(Word.WdUnits.wdCell, 1)

                FindTags = rng

            Else

                FindTags = Nothing

            End If
        Else

            FindTags = Nothing

        End If

    End Function

#End Region

#Region "Master Registry Record"
    ''' <summary>
    ''' Opens the master record form for the mode and delivery type chosen here: its lists come
    ''' from the meta tags document, its name list from the "1" records of the type's sheet, and
    ''' its title (Add, Update or Remove and the type) sets its mode. The type's sheet is made the
    ''' active sheet of every registry the form searches.
    ''' </summary>
    Private Sub MasterRegistryRec()

        Dim masterFrm As New frmLibrarianMasterRecords
        Dim DocLGMetaTags As Word.Document = Nothing
        Dim tagsIdx As Integer = 0
        Dim metaValue As String = Nothing
        Dim sheetName As String = Nothing

        Try
            'Libraries missing meta tags file error check
            If System.IO.File.Exists(ThisAddIn.LGProLibLclz & My.Resources.fileName_LGPro_Registry_Meta_Tags) = False Then

                RegError = True
                Label1.Text = My.Resources.frmLibrarianArchive_MetaTagsMissing
                Label1.ForeColor = Drawing.Color.Red
                Exit Sub

            End If

            LoadMetaTagsTbl()

            DocLGMetaTags = Common.wApp.Documents.Open(ThisAddIn.LGProLibLclz & My.Resources.fileName_LGPro_Registry_Meta_Tags,
                                                            Visible:=True)

            For tagsIdx = 0 To 7

                For Each metaValue In MetaTagValues(FindTags(DocLGMetaTags.Content, metaTagsTbl(tagsIdx)))

                    ' The order follows metaTagsTbl; the competencies fill all three KPI lists.
                    Select Case tagsIdx
                        Case 0
                            masterFrm.CurriculumBox.Items.Add(metaValue)
                        Case 1
                            masterFrm.SubjectBox.Items.Add(metaValue)
                        Case 2
                            masterFrm.KPI1Box.Items.Add(metaValue)
                            masterFrm.KPI2Box.Items.Add(metaValue)
                            masterFrm.KPI3Box.Items.Add(metaValue)
                        Case 3
                            masterFrm.AudienceBox.Items.Add(metaValue)
                        Case 4
                            masterFrm.SourceBox.Items.Add(metaValue)
                        Case 5
                            masterFrm.Meta1Box.Items.Add(metaValue)
                        Case 6
                            masterFrm.Meta2Box.Items.Add(metaValue)
                        Case 7
                            masterFrm.Meta3Box.Items.Add(metaValue)
                    End Select

                Next

            Next

            DocLGMetaTags.Close(Word.WdSaveOptions.wdDoNotSaveChanges)
            DocLGMetaTags = Nothing

            doc.Activate()

            ' The title carries the mode and the type; frmLibrarianMasterRecords reads its mode from it.
            If ButTypeVirtual.Checked = True Then

                sheetName = My.Resources.frmLibrarianRegistrySelection_VirtualClassroom
                If AddRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_VirtualTitle
                If UpdateRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_VirtualUpdateTitle
                If RemoveRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_VirtualRemoveTitle

            ElseIf ButTypeSelfpaced.Checked = True Then

                sheetName = My.Resources.frmLibrarianRegistrySelection_SelfPacedLearning
                If AddRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_SelfPacedTitle
                If UpdateRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_SelfPacedUpdateTitle
                If RemoveRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_SelfPacedRemoveTitle

            Else

                sheetName = My.Resources.frmLibrarianRegistrySelection_ClassroomBased
                If AddRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_ClassroomTitle
                If UpdateRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_ClassroomUpdateTitle
                If RemoveRecord Then masterFrm.Text = My.Resources.frmLibrarianSel_ClassroomRemoveTitle

            End If

            ActivateTypeSheets(sheetName)

            Dim curRow As Integer
            Dim rngLastRow As Integer
            Dim rng As Excel.Range
            Dim stopLp As Boolean

            ' As in AssociateToMasterRec: the first empty cell of column A ends the records, and
            ' the "1" rows from row 3 give their names from column E.
            curRow = 1
            rng = xApp.Cells(curRow, 1)

            Do Until rng.Value = vbNullString

                curRow = curRow + 1
                rng = xApp.Cells(curRow, 1)

                If rng.Value = vbNullString Then

                    rngLastRow = rng.Row

                End If

            Loop

            curRow = 3
            stopLp = False

            Do Until stopLp = True

                rng = xApp.Cells(curRow, 1)

                If curRow = rngLastRow Then

                    stopLp = True

                Else

                    If rng.Value2 = "1" Then

                        rng = xApp.Cells(curRow, 5)
                        masterFrm.NameBox.Items.Add(rng.Value)

                    End If

                End If

                curRow += 1

            Loop

            masterFrm.Label1.Text = My.Resources.frmLibrarianSel_EnterData
            masterFrm.Label1.ForeColor = Drawing.Color.Blue

            frmLibrarianMasterRecords.localOnly = localOnly
            frmLibrarianMasterRecords.masterOnly = masterOnly
            frmLibrarianMasterRecords.bothLibs = bothLibs

            ScreenOn()
            masterFrm.ShowDialog()
            masterFrm = Nothing

        Catch ex As Exception

            ScreenOn()

            MsgBox("frmLibrarianSelection_MasterRegistryRec" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)

            If DocLGMetaTags IsNot Nothing Then

                DocLGMetaTags.Close(Word.WdSaveOptions.wdDoNotSaveChanges)

            End If

            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Gives each registry the run opens the delivery type's sheet: the master first, so that the
    ''' local registry, when opened, is the active one after (both libraries read names from it).
    ''' </summary>
    Private Sub ActivateTypeSheets(ByVal sheetName As String)

        If masterOnly = True Or bothLibs = True Then

            masterReg.Activate()
            xApp.ActiveWorkbook.Worksheets(sheetName).Activate

        End If

        If localOnly = True Or bothLibs = True Then

            localReg.Activate()
            xApp.ActiveWorkbook.Worksheets(sheetName).Activate

        End If

    End Sub
#End Region

#Region "Associate to Master Record"
    Private Sub AssociateToMasterRec()

        'read metatags from stored metatags libraries file
        'FindTags() is used to see if strText field contains a metatag

        Dim assocFrm As New frmLibrarianAssociate
        Dim DocLGMetaTags As Word.Document = Nothing
        Dim TagRange As Word.Range
        Dim EachParagraph As Word.Range
        Dim tagsIdx As Integer = 0
        Dim metaValue As String = Nothing
        Dim partDone As Boolean = False

        Try
            'Libraries missing meta tags file error check
            If System.IO.File.Exists(ThisAddIn.LGProLibLclz & My.Resources.fileName_LGPro_Registry_Meta_Tags) = False Then

                RegError = True

                ' OK shows the form again when RegError is set, so this text is visible.
                Label1.Text = My.Resources.frmLibrarianArchive_MetaTagsMissing
                Label1.ForeColor = Drawing.Color.Red

                Exit Sub

            End If

            'Load metatags library
            LoadMetaTagsTbl()

            DocLGMetaTags = Common.wApp.Documents.Open(ThisAddIn.LGProLibLclz & My.Resources.fileName_LGPro_Registry_Meta_Tags,
                                                            Visible:=True)

            For tagsIdx = 0 To 7

                ' Every label in metaTagsTbl must sit inside a table in the tags document.
                ' Otherwise TagRange is Nothing, .Paragraphs raises, and the Catch closes the
                ' document.
                TagRange = FindTags(DocLGMetaTags.Content, metaTagsTbl(tagsIdx))

                For Each tagParagraph As Word.Paragraph In TagRange.Paragraphs

                    EachParagraph = tagParagraph.Range

                    ' Instruction paragraphs in the tags document are skipped, so they never
                    ' become list choices.
                    If EachParagraph.Text.StartsWith(My.Resources.frmLibrarianArchive_Leave) = True Or EachParagraph.Text.StartsWith(My.Resources.frmLibrarianArchive_DoNotDelete) = True Or
                        EachParagraph.Text.StartsWith(My.Resources.frmLibrarianArchive_EnterSpecific) = True Then

                        Continue For

                    End If

                    ' Word paragraph text ends with a paragraph mark, Chr(13), and the cell's last
                    ' paragraph also with the cell mark, Chr(7); either would end up in the list items.
                    metaValue = EachParagraph.Text.TrimEnd(Chr(13), Chr(7))

                    ' Indexes 2 and 4 are read but fill no list.
                    If tagsIdx = 0 Then

                        ' selecting the curriculum
                        assocFrm.CurriculumBox.Items.Add(metaValue)

                    End If

                    If tagsIdx = 1 Then

                        ' selecting the subject
                        assocFrm.SubjectBox.Items.Add(metaValue)

                    End If

                    If tagsIdx = 3 Then

                        assocFrm.AudienceBox.Items.Add(metaValue)

                    End If

                    If tagsIdx = 5 Then

                        assocFrm.Meta1Box.Items.Add(metaValue)

                    End If

                    If tagsIdx = 6 Then

                        assocFrm.Meta2Box.Items.Add(metaValue)

                    End If

                    If tagsIdx = 7 Then

                        assocFrm.Meta3Box.Items.Add(metaValue)

                    End If

                Next

            Next

            ' The tags document is only read, so changes are discarded.
            DocLGMetaTags.Close(Word.WdSaveOptions.wdDoNotSaveChanges) 'Close the Admin Support file Document
            DocLGMetaTags = Nothing

            'Autochoose the document holding the course support material tags, that is currently being authored or added to SyvaTec Pro
            doc.Activate()

            'Set the default metadata search box on the associate form
            assocFrm.Label1.Text = My.Resources.frmLibrarianSel_Search

            ' The sheet follows the radio buttons directly, not the Classroom, Virtual and
            ' Selfpaced flags.
            If ButTypeClass.Checked = True Then

                ActivateTypeSheets(My.Resources.frmLibrarianRegistrySelection_ClassroomBased)

            ElseIf ButTypeVirtual.Checked = True Then

                ActivateTypeSheets(My.Resources.frmLibrarianRegistrySelection_VirtualClassroom)

            ElseIf ButTypeSelfpaced.Checked = True Then

                ActivateTypeSheets(My.Resources.frmLibrarianRegistrySelection_SelfPacedLearning)

            End If

            Dim curRow As Integer
            Dim curColumn As Integer
            Dim rngLastRow As Integer
            Dim rng As Excel.Range
            Dim stopLp As Boolean
            Dim strLastColumn As String

            'Find the last recorded Registry Record and define the next available row for recording
            curRow = 1
            ' xApp.Cells refers to the active sheet of the active workbook, so the workbook and
            ' sheet Activate calls above must run first.
            rng = xApp.Cells(curRow, 1)

            ' Stops at the first empty cell in column A, so rngLastRow is that empty row. Example:
            ' A1 to A9 filled and A10 empty gives rngLastRow = 10. Rows 1 and 2 must be filled,
            ' because the next loop starts at row 3 and stops only when curRow equals rngLastRow.
            Do Until rng.Value = vbNullString

                curRow = curRow + 1
                rng = xApp.Cells(curRow, 1)

                If rng.Value = vbNullString Then

                    rngLastRow = rng.Row

                End If

            Loop

            'Populate LGPNameBox with Registry Names data from Registry of type Selected above
            curRow = 3
            stopLp = False

            Do Until stopLp = True

                rng = xApp.Cells(curRow, 1)

                If curRow = rngLastRow Then

                    stopLp = True

                Else

                    ' Only rows flagged "1" in column A are offered, and column E holds the name.
                    ' Example: with rngLastRow = 10, rows 3 to 9 are checked.
                    If rng.Value2 = "1" Then

                        rng = xApp.Cells(curRow, 5)
                        assocFrm.NameBox.Items.Add(rng.Value)

                    End If

                End If

                curRow += 1

            Loop

            If ButYes.Checked = True Then

                ' docType decides which guide type is preselected on the associate form.
                If docType = "PGP" Then

                    assocFrm.ButtonPG.Checked = True

                Else

                    assocFrm.ButtonLG.Checked = True

                End If

                ' The source path is prefilled only when ButYes is checked.
                assocFrm.SourcePathBox.Text = doc.FullName

            End If

            assocFrm.Label1.ForeColor = Drawing.Color.Blue

            frmLibrarianAssociate.localOnly = localOnly
            frmLibrarianAssociate.masterOnly = masterOnly
            frmLibrarianAssociate.bothLibs = bothLibs

            ScreenOn()
            assocFrm.ShowDialog()
            assocFrm = Nothing

        Catch ex As Exception

            ScreenOn()

            RegError = True

            MsgBox("frmLibrarianSelection_AssociateToMasterRec" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)

            If DocLGMetaTags IsNot Nothing Then

                DocLGMetaTags.Close(Word.WdSaveOptions.wdDoNotSaveChanges)

            End If

            'Exit procedure
            Exit Sub

        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Load sets the initial flags. These handlers keep the three library flags mutually exclusive
    ''' as the selection changes.
    ''' </summary>
    Private Sub ButLibLocal_CheckedChanged(sender As Object, e As EventArgs) Handles ButLibLocal.CheckedChanged

        If ButLibLocal.Checked = True Then

            localOnly = True
            bothLibs = False
            masterOnly = False

        End If

    End Sub

    Private Sub ButLibMaster_CheckedChanged(sender As Object, e As EventArgs) Handles ButLibMaster.CheckedChanged

        If ButLibMaster.Checked = True Then

            localOnly = False
            bothLibs = False
            masterOnly = True

        End If

    End Sub

    Private Sub ButLibBoth_CheckedChanged(sender As Object, e As EventArgs) Handles ButLibBoth.CheckedChanged

        If ButLibBoth.Checked = True Then

            localOnly = False
            bothLibs = True
            masterOnly = False

        End If

    End Sub

    ''' <summary>
    ''' Keeps the three delivery-type flags mutually exclusive.
    ''' </summary>
    Private Sub ButTypeClass_CheckedChanged(sender As Object, e As EventArgs) Handles ButTypeClass.CheckedChanged

        If ButTypeClass.Checked = True Then

            Classroom = True
            Virtual = False
            Selfpaced = False

        End If

    End Sub

    Private Sub ButTypeVirtual_CheckedChanged(sender As Object, e As EventArgs) Handles ButTypeVirtual.CheckedChanged

        If ButTypeVirtual.Checked = True Then

            Classroom = False
            Virtual = True
            Selfpaced = False

        End If

    End Sub

    Private Sub ButTypeSelfpaced_CheckedChanged(sender As Object, e As EventArgs) Handles ButTypeSelfpaced.CheckedChanged

        If ButTypeSelfpaced.Checked = True Then

            Classroom = False
            Virtual = False
            Selfpaced = True

        End If

    End Sub

#Region "Function Set Metatags Table"

    ''' <summary>
    ''' The order here must match the tagsIdx checks in AssociateToMasterRec, with index 0 for
    ''' curriculum up to index 7 for Meta3.
    ''' </summary>
    Private Sub LoadMetaTagsTbl()

        metaTagsTbl(0) = My.Resources.frmLibrarianArchive_MetaCurriculum
        metaTagsTbl(1) = My.Resources.frmLibrarianArchive_MetaSubject
        metaTagsTbl(2) = My.Resources.frmLibrarianArchive_MetaCompetency
        metaTagsTbl(3) = My.Resources.frmLibrarianArchive_MetaTargetAudience
        metaTagsTbl(4) = My.Resources.frmLibrarianArchive_MetaDeliverySource
        metaTagsTbl(5) = My.Resources.frmLibrarianArchive_MetaOwner
        metaTagsTbl(6) = My.Resources.frmLibrarianArchive_MetaTag2Names
        metaTagsTbl(7) = My.Resources.frmLibrarianArchive_MetaTag3Names

    End Sub

#End Region

    Private Sub releaseObject(ByVal obj As Object)

        Try

            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            ' obj is passed ByVal, so this clears only the local copy and not the caller's
            ' variable.
            obj = Nothing

        Catch ex As Exception

            obj = Nothing

        Finally

            ' Runs whether or not the release succeeded.
            GC.Collect()

        End Try

    End Sub

End Class
