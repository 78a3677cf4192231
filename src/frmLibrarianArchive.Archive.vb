Partial Public Class frmLibrarianArchive

#Region " OK_Button_Click "
    ''' <summary>
    ''' Archives the chosen module or lesson: its part of the guide becomes a document of its own,
    ''' on the guide's template and with the guide's document variables, saved under its name in
    ''' the local library, in the folder for its guide type, for a module or a lesson as chosen,
    ''' and for the table layout chosen. A demonstration guide's archive gets the demonstration
    ''' password. Then the registry form opens with the archive's details and the meta tag lists,
    ''' to register it in the local registry. The dialog stays open for the next item.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs)
        Dim regFrm As frmLibrarianRegistryArchive
        Dim mDoc As Microsoft.Office.Interop.Word.Document = Nothing
        Dim bmRng As Microsoft.Office.Interop.Word.Range
        Dim sName As String
        Dim lessonNames As New List(Of String)

        MsgText.ForeColor = Drawing.Color.Blue
        MsgText2.ForeColor = Drawing.Color.Blue
        MsgText2.Text = Nothing
        index = ListBox1.SelectedIndex
        If index = -1 Then
            Beep()
            MsgText.Text = My.Resources.frmLibrarianArchive_NothingSelected
            MsgText.ForeColor = Drawing.Color.Red
            Exit Sub
        End If
        ModRecord = RadioButton4.Checked
        sName = Trim(ListBox1.Items(index))
        MsgText.Text = My.Resources.frmLibrarianArchive_Saving
        Me.Refresh()

        Try
            bmRng = doc.Bookmarks(ListArray(index, 1)).Range

            '-------------------------------------------------------------------------------------
            ' Library folder: guide type, modules or lessons, then the table layout.
            '-------------------------------------------------------------------------------------
            If docType = "PGP" Then
                iPath = If(ModRecord, My.Resources.folder_ParticipantModules, My.Resources.folder_ParticipantLessons)
            Else
                iPath = If(ModRecord, My.Resources.folder_FacilitatorModules, My.Resources.folder_FacilitatorLessons)
            End If
            If RadioButton3.Checked Then
                iPath = iPath & "\" & My.Resources.folder_3_Column & "\"
            ElseIf RadioButton2.Checked Then
                iPath = iPath & "\" & My.Resources.folder_2_Column_Wide & "\"
            Else
                iPath = iPath & "\" & My.Resources.folder_2_Column & "\"
            End If
            ' The library makes only some of the layout folders at start-up.
            System.IO.Directory.CreateDirectory(LGProLibLcl & iPath)

            '-------------------------------------------------------------------------------------
            ' The archive document
            '-------------------------------------------------------------------------------------
            newDoc = wApp.Documents.Add(doc.AttachedTemplate.FullName)
            For Each dVar As Microsoft.Office.Interop.Word.Variable In doc.Variables
                newDoc.Variables.Add(dVar.Name, dVar.Value)
            Next
            newDoc.Content.FormattedText = bmRng.FormattedText
            If getDocVar("LGPDemo", doc) = "1" Or getDocVar("PGPDemo", doc) = "1" Then
                newDoc.Password = GetLGPword()
            End If
            newDoc.SaveAs2(LGProLibLcl & iPath & sName & ".docx")
            newDocFullName = newDoc.FullName
            newDocName = newDoc.Name
            newDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            newDoc = Nothing
            doc.Activate()

            '-------------------------------------------------------------------------------------
            ' Registration
            '-------------------------------------------------------------------------------------
            regFrm = New frmLibrarianRegistryArchive
            frmLibrarianRegistryArchive.localOnly = True
            frmLibrarianRegistryArchive.masterOnly = False
            frmLibrarianRegistryArchive.bothLibs = False

            If System.IO.File.Exists(LGProLibLclz & My.Resources.fileName_LGPro_Registry_Meta_Tags) Then
                LoadMetaTagsTbl()
                mDoc = wApp.Documents.Open(LGProLibLclz & My.Resources.fileName_LGPro_Registry_Meta_Tags, Visible:=True)
                ' The registry has no curriculum or delivery source (0 and 4); the
                ' competencies fill all three KPI lists.
                For tagsIdx As Integer = 1 To 7
                    If tagsIdx = 4 Then Continue For
                    For Each metaValue As String In MetaTagValues(FindTags(mDoc.Content, metaTagsTbl(tagsIdx)))
                        Select Case tagsIdx
                            Case 1
                                regFrm.SubjectBox.Items.Add(metaValue)
                            Case 2
                                regFrm.KPI1Box.Items.Add(metaValue)
                                regFrm.KPI2Box.Items.Add(metaValue)
                                regFrm.KPI3Box.Items.Add(metaValue)
                            Case 3
                                regFrm.AudienceBox.Items.Add(metaValue)
                            Case 5
                                regFrm.Meta1Box.Items.Add(metaValue)
                            Case 6
                                regFrm.Meta2Box.Items.Add(metaValue)
                            Case 7
                                regFrm.Meta3Box.Items.Add(metaValue)
                        End Select
                    Next
                Next
                mDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
                mDoc = Nothing
                doc.Activate()
            Else
                MsgText2.Text = My.Resources.frmLibrarianArchive_MetaTagsMissing
                MsgText2.ForeColor = Drawing.Color.Red
            End If

            regFrm.NameBox.Text = sName
            regFrm.SourcePathBox.Text = newDocFullName
            regFrm.DateBox.Text = Today.ToShortDateString()
            regFrm.ModuleButton.Checked = ModRecord
            regFrm.LessonButton.Checked = Not ModRecord
            regFrm.LGdocTypeButton.Checked = (docType <> "PGP")
            regFrm.PGdocTypeButton.Checked = (docType = "PGP")
            ' A module is registered with its lessons: those listed after it up to the next module.
            If ModRecord Then
                For i As Integer = index + 1 To Array2ItemCount - 1
                    If ListArray(i, 0) = "M" Then Exit For
                    lessonNames.Add(Trim(ListBox1.Items(i)))
                Next
                regFrm.LessonNbrBox.Text = lessonNames.Count
                regFrm.LessonNamesBox.Text = String.Join("; ", lessonNames)
            End If
            regFrm.ShowDialog()
            regFrm = Nothing

            MsgText.Text = If(ModRecord, My.Resources.frmLibrarianArchive_ArchivedModule, My.Resources.frmLibrarianArchive_ArchivedLesson)
            If MsgText2.Text = Nothing Then MsgText2.Text = My.Resources.frmLibrarianArchive_DoneOrContinue
            Cancel_Button.Text = My.Resources.frmLibrarianArchive_Close

        Catch ex As Exception
            If mDoc IsNot Nothing Then mDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            If newDoc IsNot Nothing Then newDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
            newDoc = Nothing
            MsgBox("frmLibrarianArchive_ClickOk" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try
    End Sub
#End Region

#Region " LoadListBox "
    ''' <summary>
    ''' Lists the modules and lessons of the guide, each with a bookmark on its part of the guide
    ''' (ListLibrarianItems). ListArray(i, 0) holds "M" or "L" and ListArray(i, 1) the bookmark.
    ''' </summary>
    Private Function LoadListBox(ByRef d As Microsoft.Office.Interop.Word.Document) As Boolean
        Try
            ListLibrarianItems(d, ListBox1, ListArray)
            Array2ItemCount = ListBox1.Items.Count
            Return True
        Catch ex As Exception
            MsgText.Text = My.Resources.frmLibrarianArchive_ErrorLoadList
            MsgText.ForeColor = Drawing.Color.Red
            Return False
        End Try
    End Function
#End Region

End Class
