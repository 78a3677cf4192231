' Writes one record, taken from the form's text boxes, into an Excel registry workbook: the local
' one, the master one, or both, as chosen by the shared flags. On load it attaches to a running
' Excel or starts a new one, reuses registry workbooks already open by name or opens them from the
' library folders, and then shows itself. OK activates each chosen workbook in turn and calls
' AddRecords, which always works on whatever workbook and sheet are active in xApp, so the
' activation must come first. Cancel closes the workbooks and quits Excel only when this form
' started it.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmLibrarianRegistryArchive

    Dim xApp As Excel.Application
    ''' <summary>
    ''' True only when this form created the Excel instance, so Cancel never quits an Excel the user
    ''' already had open.
    ''' </summary>
    Dim newXL As Boolean = False
    ''' <summary>
    ''' Left as Nothing unless Load finds or opens the workbook, and OK and Cancel call methods on
    ''' it whenever the flags select it, so the flags must not change between Load and OK.
    ''' </summary>
    Dim localReg As Excel.Workbook = Nothing
    Dim masterReg As Excel.Workbook = Nothing
    'To use the Librarian form for both Lesson and Module entry, set the following 
    'variables back and forth as appropriate, set the Button checkboxes on and off.
    Public Shared localOnly As Boolean = False
    Public Shared masterOnly As Boolean = False
    Public Shared bothLibs As Boolean = False

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            Label1.Text = My.Resources.frmLibrarianReg_AddingRecords
            Me.Refresh()

            ' With bothLibs the same record is written to the local registry first, then to the
            ' master. If the local write throws, the master write is skipped.
            If localOnly Or bothLibs Then
                localReg.Activate()
                AddRecords()
            End If

            If masterOnly Or bothLibs Then
                masterReg.Activate()
                AddRecords()
            End If

            If bothLibs Then
                Label1.Text = My.Resources.frmLibrarianReg_AddedToBoth
            ElseIf localOnly Then
                Label1.Text = My.Resources.frmLibrarianReg_AddedToLocal
            ElseIf masterOnly Then
                Label1.Text = My.Resources.frmLibrarianReg_AddedToMaster
            Else
                Label1.Text = My.Resources.frmLibrarianReg_RegUpdateComplete
            End If

            ' Disabling OK after a successful add stops the same record being added again, and the
            ' Cancel button becomes the way to close.
            Cancel_Button.Text = My.Resources.cMsg_Close
            OK_Button.Enabled = False
            Me.Refresh()
            Beep()

        Catch ex As Exception
            MsgBox("frmLibrarianRegistryArchive_ClickOk" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try

    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click

        ' With an Excel the user already had running, the workbooks stay open and Excel keeps
        ' running.
        If newXL = True Then
            If localOnly Or bothLibs Then localReg.Close()
            If masterOnly Or bothLibs Then masterReg.Close()
            xApp.Quit()
            If newXL = True Then releaseObject(xApp)
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmLibrarianRegistryArchive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Hide()
            localReg = Nothing
            masterReg = Nothing
            'Opens Excel or uses existing instance
            If Process.GetProcessesByName("EXCEL").Count > 0 Then
                ' Attaches to the running instance instead of starting a second Excel.
                xApp = CType(System.Runtime.InteropServices.Marshal.GetActiveObject("Excel.Application"), Excel.Application)
                xApp.Visible = True
                newXL = False
            Else
                xApp = New Excel.Application
                xApp.Visible = True
                newXL = True
            End If
            Threading.Thread.Sleep(500)

            If newXL = False Then
                ' Matching by Name, which is the file name without its folder, lets an already
                ' open registry be reused rather than opened again.
                For Each xwb As Excel.Workbook In xApp.Workbooks
                    If xwb.Name = ThisAddIn.LocalRegistry Then
                        localReg = xwb
                    ElseIf xwb.Name = ThisAddIn.MasterRegistry Then
                        masterReg = xwb
                    End If
                Next
            End If


            ' The folder and file name are simply joined, so the folder value must already end
            ' with a path separator.
            If (localOnly Or bothLibs) AndAlso localReg Is Nothing Then localReg = xApp.Workbooks.Open(ThisAddIn.LGProLibLclz & ThisAddIn.LocalRegistry)
            If (masterOnly Or bothLibs) AndAlso masterReg Is Nothing Then masterReg = xApp.Workbooks.Open(ThisAddIn.LGProLibMstz & ThisAddIn.MasterRegistry)


            ' PGProDoc is tested first, so a document with both variables set to 1 gets the
            ' turquoise branding.
            If Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "PGProDoc") = 1 Then
                Me.Icon = My.Resources.PROTurquoise1
                PictureBox1.Image = My.Resources.LGP_PGPTurquoise

            ElseIf Globals.ThisAddIn.GetDocVar2(Globals.ThisAddIn.Application.ActiveDocument, "EGProDoc") = 1 Then
                Me.Icon = My.Resources.PROBlue1
                PictureBox1.Image = My.Resources.LGP_LGPBlue
            Else
                Me.Icon = My.Resources.PRORed1
                PictureBox1.Image = My.Resources.LGP_Plus_Small1

            End If

        Catch ex As Exception
            MsgBox("frmLibrarianRegistryArchive_Load" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try

        ' A separate Try, so the form is still shown even if minimising the other windows fails.
        Try
            'Minimizes the user screen. Required for XL to be in the foreground
            Dim shellApplication As Shell32.Shell
            shellApplication = New Shell32.Shell
            shellApplication.MinimizeAll()
            Me.Show()

        Catch ex As Exception
            'if Shell32.dll is removed from the Windows folder, the code will not minimize the
            'user's windows.
            Err.Clear()
            Me.Show()

        End Try

    End Sub
    Private Sub AddRecords()
        Dim i As Integer
        Dim openslot As Integer
        Dim usingRow As Integer
        Try
            If ModuleButton.Checked Then

                ' The sheet depends on the Module/Lesson choice and the LG/PG document type. If
                ' neither type button is checked, whatever sheet was already active receives the
                ' record.
                If LGdocTypeButton.Checked Then xApp.Worksheets(My.Resources.folder_FacilitatorModules).Activate()
                If PGdocTypeButton.Checked Then xApp.Worksheets(My.Resources.folder_ParticipantModules).Activate()

            Else

                If LGdocTypeButton.Checked Then xApp.Worksheets(My.Resources.folder_FacilitatorLessons).Activate()
                If PGdocTypeButton.Checked Then xApp.Worksheets(My.Resources.folder_ParticipantLessons).Activate()

            End If

            ' Row 1 holds headers. Column B is scanned from row 2 until its first empty cell,
            ' which becomes openslot; for example, names in rows 2 to 5 give openslot 6.
            i = 2
            Dim duplicate As Integer = 0
            Dim endofcolumn As Boolean = False
            Do Until endofcolumn = True

                Dim xrange As Excel.Range = xApp.Cells(i, 2)
                If xrange.Value2 = Nothing Then
                    endofcolumn = True
                    openslot = i
                ElseIf xrange.Value2 = NameBox.Text Then
                    xrange = xApp.Cells(i, 1)
                    If xrange.Value2 = SubjectBox.Text Then
                        xrange = xApp.Cells(i, 15)
                        If xrange.Value2 = SourcePathBox.Text Then
                            If MsgBox(My.Resources.frmLibrarianReg_RegDuplicate & vbCr & My.Resources.frmLibrarianReg_RegDuplicateReplace, MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) = MsgBoxResult.Yes Then
                                duplicate = i
                            End If
                        End If
                    End If
                End If
                i += 1
            Loop

            If duplicate > 0 Then
                usingRow = duplicate
            Else
                usingRow = openslot
            End If

            ' Placeholder texts are never written, so a replaced duplicate keeps its old value in
            ' that cell and a new row leaves it empty.
            If SubjectBox.Text <> My.Resources.frmLibrarianAssoc_SelectFromList Then
                xApp.Cells(usingRow, 1).Value = SubjectBox.Text
            End If
            xApp.Cells(usingRow, 2).Value = NameBox.Text
            xApp.Cells(usingRow, 3).Value = TimeBox.Text
            If AudienceBox.Text <> My.Resources.frmLibrarianAssoc_SelectFromList Then
                xApp.Cells(usingRow, 4).Value = AudienceBox.Text
            End If
            If KPI1Box.Text <> My.Resources.frmLibrarianRegistryArchive_Primary Then xApp.Cells(usingRow, 5).Value = KPI1Box.Text
            If KPI2Box.Text <> My.Resources.frmLibrarianRegistryArchive_Secondary Then xApp.Cells(usingRow, 6).Value = KPI2Box.Text
            If KPI3Box.Text <> My.Resources.frmLibrarianRegistryArchive_Tertiary Then xApp.Cells(usingRow, 7).Value = KPI3Box.Text
            If Meta1Box.Text <> My.Resources.frmLibrarianRegistryArchive_OwnerAuthor Then xApp.Cells(usingRow, 8).Value = Meta1Box.Text
            xApp.Cells(usingRow, 9).Value = Meta2Box.Text
            xApp.Cells(usingRow, 10).Value = Meta3Box.Text
            xApp.Cells(usingRow, 11).Value = GoalBox.Text
            xApp.Cells(usingRow, 12).Value = SummaryBox.Text
            xApp.Cells(usingRow, 13).Value = MaterialsBox.Text
            xApp.Cells(usingRow, 14).Value = DateBox.Text
            xApp.Cells(usingRow, 15).Value = SourcePathBox.Text
            ' Only module rows use columns 16 and 17; lesson rows end at column 15.
            If ModuleButton.Checked Then
                xApp.Cells(usingRow, 16).Value = LessonNbrBox.Text
                xApp.Cells(usingRow, 17).Value = LessonNamesBox.Text
            End If

            i = 2
            ' Selecting B2 before saving leaves the saved workbook positioned at the top of the
            ' list.
            xApp.Cells(i, 2).Select
            xApp.Application.ActiveWorkbook.Save
            xApp.Application.ActiveWorkbook.Saved = True


        Catch ex As Exception
            MsgBox("frmLibrarianRegistryArchive_AddRecords" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
            ' Rethrowing makes OK_Button_Click show its own message as well, and skip any
            ' remaining workbook and the completion steps.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' ReleaseComObject drops this form's reference to the COM object, and GC.Collect in Finally
    ''' runs whether or not the release throws. Because obj is passed ByVal, setting it to Nothing
    ''' clears only the parameter.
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

End Class
