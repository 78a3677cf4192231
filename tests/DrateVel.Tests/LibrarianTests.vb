' The librarian: archive, reorder, master records, associate and meta tags, checked in the
' registry workbooks and the documents they change.
Public Class LibrarianTests
    ' The registries, where the started add-in keeps them.
    Private Shared Function Local() As String
        ' The folder and the registry file name are joined by plain concatenation, with no
        ' separator added here, so the paths are read only after StartHost has set up the add-in.
        Return ThisAddIn.LGProLibLclz & ThisAddIn.LocalRegistry
    End Function

    Private Shared Function Master() As String
        ' The master path is built the same way. The tests compare the same cell in this file and
        ' in Local to tell which library a dialog wrote to.
        Return ThisAddIn.LGProLibMstz & ThisAddIn.MasterRegistry
    End Function

    ' Cells of a registry sheet as saved.
    Private Shared Function Cells(file As String, sheet As String, row As Integer, ParamArray cols As Integer()) As String()
        ' A new Excel application opens the workbook on every call, so each read reflects what the
        ' add-in saved to disk at that moment.
        Dim wb = New Microsoft.Office.Interop.Excel.Application().Workbooks.Open(file)
        Try
            ' Values come back in the order of cols, so columns 1, 2 and 15 give {A, B, O}. CStr
            ' turns an empty cell's Nothing into Nothing, which lets the tests use Assert.Null to
            ' show that a row is empty.
            Return cols.Select(Function(c) CStr(wb.Worksheets(sheet).Cells(row, c).Value)).ToArray()
        Finally
            ' Close(False) discards any change, so reading never alters a registry. The Excel
            ' application itself is not quit here.
            wb.Close(False)
        End Try
    End Function

    ' The registry selection (library, classroom-based) and then the master record form, on the
    ' record's name, and on its other keys when it is added.
    Private Shared Sub MasterRecord(host As WordHost, id As String, both As Boolean, act As Action(Of frmLibrarianMasterRecords))
        ' Both handlers are registered before the click below, so they are in place when the
        ' dialogs open. The both flag decides whether the change goes to both libraries or only to
        ' the local one.
        host.WhenShown(Of frmLibrarianRegistrySelection)(Sub(f)
                                                             If both Then f.ButLibBoth.Checked = True Else f.ButLibLocal.Checked = True
                                                             f.ButTypeClass.Checked = True
                                                             ' OK is pressed through Later, not directly inside
                                                             ' the handler, so the selection dialog can finish
                                                             ' showing first.
                                                             Later(f, AddressOf f.OK_Button.PerformClick)
                                                         End Sub)
        host.WhenShown(Of frmLibrarianMasterRecords)(Sub(f)
                                                         f.NameBox.Text = "Safety Basics"
                                                         ' Only the create action fills in the other keys.
                                                         ' Update and remove find the record by its name
                                                         ' alone.
                                                         If id = "ClkCreateMaster" Then
                                                             f.CurriculumBox.Text = "Leadership"
                                                             f.SubjectBox.Text = "Safety"
                                                             f.AudienceBox.Text = "New Hire"
                                                         End If
                                                         ' The action performs the Find and OK steps each
                                                         ' test needs. Cancel then closes the form, so every
                                                         ' call leaves no dialog open.
                                                         act(f)
                                                         f.Cancel_Button.PerformClick()
                                                     End Sub)
        ' This click starts the chain: first the selection dialog, then the master records form.
        host.Click(id)
    End Sub

    ' Archiving the guide's last lesson saves its part of the guide, up to the back matter, in
    ' the library under its name and adds its registry row; archiving it again finds the duplicate
    ' and replaces that row.
    <Fact>
    Public Sub ArchivingALessonAddsItsRowOnce()
        Using host = StartHost()
            BuiltGuide(host)
            ' Yes answers the duplicate question on the second pass, which makes the existing row
            ' be replaced.
            host.AnswerMessages(DialogResult.Yes)
            ' Pass 1 adds the row. Pass 2 archives the same lesson again and meets it as a
            ' duplicate.
            For pass = 1 To 2
                host.WhenShown(Of frmLibrarianArchive)(Sub(f)
                                                           ' Index 5 selects the lesson that is checked below
                                                           ' as Reporting 2.
                                                           f.ListBox1.SelectedIndex = 5
                                                           Later(f, Sub()
                                                                        ' OK archives the selection and Cancel then closes
                                                                        ' the list dialog.
                                                                        f.OK_Button.PerformClick()
                                                                        f.Cancel_Button.PerformClick()
                                                                    End Sub)
                                                       End Sub)
                host.WhenShown(Of frmLibrarianRegistryArchive)(Sub(f)
                                                                   ' Subject is the one registry field set here. It
                                                                   ' appears in column 1 of the saved row.
                                                                   f.SubjectBox.Text = "Safety"
                                                                   Later(f, Sub()
                                                                                f.OK_Button.PerformClick()
                                                                                f.Cancel_Button.PerformClick()
                                                                            End Sub)
                                                               End Sub)
                host.Click("ClkArchiveML")
            Next
            ' The archive file lies under Facilitator Lessons\2-Column and is named after the
            ' lesson.
            Dim archive = host.Word.Documents.Open(ThisAddIn.LGProLibLcl & "Facilitator Lessons\2-Column\Reporting 2.docx")
            ' The first paragraph must carry the lesson-name marker, then a form feed (ChrW(12)),
            ' then the name, so the archive starts with its own lesson heading.
            Assert.Equal("LGP Lesson Name|" & ChrW(12) & "Reporting 2", Paras(host, archive)(0))
            ' Neither the previous lesson nor the back matter may appear, so the saved part starts
            ' and stops at its own lesson.
            Assert.DoesNotContain("Reporting 1", archive.Content.Text)
            Assert.DoesNotContain("Further reading", archive.Content.Text)
            ' Columns 1, 2 and 15 of row 2 hold the subject, the lesson name and the archive path.
            Dim row = Cells(Local, "Facilitator Lessons", 2, 1, 2, 15)
            Assert.Equal({"Safety", "Reporting 2"}, row.Take(2))
            Assert.EndsWith("\Reporting 2.docx", row(2))
            ' An empty row 3 shows that the second pass replaced row 2 instead of appending a new
            ' row.
            Assert.Null(Cells(Local, "Facilitator Lessons", 3, 2)(0))
            ' The expected message is the two resource strings joined by a carriage return.
            Assert.Contains(DrateVel.My.Resources.Resources.frmLibrarianReg_RegDuplicate & vbCr & DrateVel.My.Resources.Resources.frmLibrarianReg_RegDuplicateReplace, host.Messages)
        End Using
    End Sub

    ' The two modules taken into the new list in reverse order swap places, both between
    ' ModuleSection and zLGPEndOfStory with the back matter after them, so the timing records find
    ' both; in the same dialog the last module's lessons then swap too. Add with nothing selected
    ' says so.
    <Fact>
    Public Sub ReorderMovesModulesThenLessons()
        Using host = StartHost()
            Dim doc = BuiltGuide(host)
            ' These variables are filled inside the dialog handler and checked after the dialog
            ' closes.
            Dim unselected As String = Nothing
            Dim reloaded As String() = Nothing
            host.WhenShown(Of frmLibrarianReorder)(Sub(f)
                                                       ' Add is pressed before anything is selected, so the
                                                       ' not-selected message can be captured.
                                                       ClickOn(host, f.Button_Add)
                                                       unselected = f.MsgText.Text
                                                       Later(f, Sub()
                                                                    ' Each pair is taken in order and then applied with
                                                                    ' OK. {3, 0} takes the second module and then the
                                                                    ' first, which puts Reporting ahead of Hazards. The
                                                                    ' list then reloads, so {5, 4} refers to the
                                                                    ' reordered list, and taking Hazards 2 before
                                                                    ' Hazards 1 swaps those two lessons.
                                                                    For Each pair In {({3, 0}), ({5, 4})}
                                                                        For Each k In pair
                                                                            f.ListBox1.SetSelected(k, True)
                                                                            ClickOn(host, f.Button_Add)
                                                                        Next
                                                                        ' Each OK applies one reorder while the dialog stays
                                                                        ' open.
                                                                        f.OK_Button.PerformClick()
                                                                    Next
                                                                    ' Read after both OKs, the items show the list as
                                                                    ' reloaded from the reordered document.
                                                                    reloaded = f.ListBox1.Items.Cast(Of String)().ToArray()
                                                                    f.Cancel_Button.PerformClick()
                                                                End Sub)
                                                   End Sub)
            host.Click("ClkReorder")
            Assert.Equal(DrateVel.My.Resources.Resources.frmLibrarianReorder_NothingSelected, unselected)
            ' The start of zLGPEndOfStory marks where all module content must end.
            Dim eos = doc.Bookmarks("zLGPEndOfStory").Range.Start
            ' The section must begin with a form feed and Reporting, with Hazards 1 later, and all
            ' of it before the end-of-story bookmark.
            Assert.Matches("^\fReporting.*Hazards 1", CStr(doc.Range(doc.Bookmarks("ModuleSection").Range.Start, eos).Text))
            ' Nothing from either module may follow the end-of-story bookmark.
            Assert.DoesNotMatch("Hazards|Reporting", CStr(doc.Range(eos, doc.Content.End).Text))
            ' Two timing records, one per module, show that both modules are still found between
            ' the bookmarks.
            Assert.Equal(2, Module_Lesson.RecordModuleLessonTimes(doc))
            ' Form feeds are stripped, so the heading comparison ignores page breaks.
            Dim heads = Paras(host, doc).Where(Function(p) p.Contains(" Name|") Or p.StartsWith("LGP Title|")).Select(Function(p) p.Replace(ChrW(12), ""))
            ' SkipWhile drops the headings that come before the Reporting module, such as the
            ' guide title.
            Assert.Equal({"LGP Module Name|Reporting", "LGP Lesson Name|Reporting 1", "LGP Lesson Name|Reporting 2", "LGP Module Name|Hazards", "LGP Lesson Name|Hazards 2", "LGP Lesson Name|Hazards 1", "LGP Title|Resources"}, heads.SkipWhile(Function(p) Not p.EndsWith("|Reporting")))
            Assert.Equal({"Reporting", "    Reporting 1", "    Reporting 2", "Hazards", "    Hazards 2", "    Hazards 1"}, reloaded)
            ' The names are sorted ordinally so bookmark order does not matter. This exact set
            ' shows the reorder neither lost nor added any bookmark.
            Assert.Equal({"IntroductionSection", "ModuleSection", "TrainingAtAGlance", "zLGPEndOfStory"}, Items(doc.Bookmarks).Select(Function(b) CStr(b.Name)).OrderBy(Function(n) n, StringComparer.Ordinal))
        End Using
    End Sub

    ' A master record is added to both libraries, updated in the local one only (after a name
    ' that has no record is not found) and removed from both; found by its name alone. Added again
    ' when only the local library holds another record, it takes each library's first free row.
    <Fact>
    Public Sub MasterRecordIsAddedUpdatedAndRemoved()
        Using host = StartHost()
            NewGuide(host)
            ' True sends the new record to both libraries. Find runs before OK, as it does in
            ' every call.
            MasterRecord(host, "ClkCreateMaster", True, Sub(f)
                                                            f.TimeBox.Text = "60"
                                                            f.Find_Button.PerformClick()
                                                            f.OK_Button.PerformClick()
                                                        End Sub)
            ' Columns 1, 5 and 13 of row 3 hold the flag, the name and the time.
            Assert.Equal({"1", "Safety Basics", "60"}, Cells(Local, "Classroom-Based", 3, 1, 5, 13))
            Assert.Equal({"1", "Safety Basics", "60"}, Cells(Master, "Classroom-Based", 3, 1, 5, 13))

            Dim missing As String = Nothing
            ' False limits the update to the local library. An unknown name is searched first to
            ' capture the not-found label.
            MasterRecord(host, "ClkUpdateMaster", False, Sub(f)
                                                             f.NameBox.Text = "Unknown"
                                                             f.Find_Button.PerformClick()
                                                             missing = f.Label1.Text
                                                             f.NameBox.Text = "Safety Basics"
                                                             f.Find_Button.PerformClick()
                                                             f.TimeBox.Text = "90"
                                                             f.OK_Button.PerformClick()
                                                         End Sub)
            Assert.Equal(DrateVel.My.Resources.Resources.frmLibrarianAssoc_MatchNotFound, missing)
            Assert.Equal("90", Cells(Local, "Classroom-Based", 3, 13)(0))
            ' The master still holds 60, which proves the update went to the local library only.
            Assert.Equal("60", Cells(Master, "Classroom-Based", 3, 13)(0))

            ' Removal finds the record by name alone and must empty row 3 in both libraries.
            MasterRecord(host, "ClkRemoveMaster", True, Sub(f)
                                                            f.Find_Button.PerformClick()
                                                            f.OK_Button.PerformClick()
                                                        End Sub)
            Assert.Null(Cells(Local, "Classroom-Based", 3, 1)(0))
            Assert.Null(Cells(Master, "Classroom-Based", 3, 1)(0))

            ' An unrelated record is written straight into local row 3. That row is now taken in
            ' the local library while it stays free in the master.
            Dim wb = New Microsoft.Office.Interop.Excel.Application().Workbooks.Open(Local)
            wb.Worksheets("Classroom-Based").Cells(3, 1).Value = "1"
            wb.Worksheets("Classroom-Based").Cells(3, 5).Value = "Other"
            wb.Save()
            wb.Close()
            MasterRecord(host, "ClkCreateMaster", True, Sub(f)
                                                            f.Find_Button.PerformClick()
                                                            f.OK_Button.PerformClick()
                                                        End Sub)
            ' The local library's first free row is now 4. The master's is still 3, which the
            ' removal emptied.
            Assert.Equal("Safety Basics", Cells(Local, "Classroom-Based", 4, 5)(0))
            Assert.Equal("Safety Basics", Cells(Master, "Classroom-Based", 3, 5)(0))
        End Using
    End Sub

    ' The active document is associated with a master record found by its name alone: its row,
    ' with flag "2", is sorted in among the rows of the (virtual classroom) sheet, first in both
    ' libraries, then in the local one only.
    <Fact>
    Public Sub AssociatingADocumentAddsASortedRow()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            ' Both registries are seeded with two Virtual Classroom rows, "Leadership" at row 3
            ' and "Zeta" at row 4, so the associated row has neighbours to be sorted between.
            For Each file In {Local(), Master()}
                Dim wb = New Microsoft.Office.Interop.Excel.Application().Workbooks.Open(file)
                Dim sheet = wb.Worksheets("Virtual Classroom")
                For Each r In {New Object() {3, "1", "Leadership", "Safety", "Safety Basics", "New Hire"}, New Object() {4, "2", "Zeta", "Safety", "Other", "New Hire"}}
                    For c = 1 To 5
                        ' Item 1 of each row goes to column 1, and items 2 to 5 go to columns 3 to
                        ' 6, skipping column 2. For example, "Leadership" lands in column 3 and
                        ' "Safety Basics" in column 5.
                        sheet.Cells(r(0), If(c = 1, 1, c + 1)).Value = r(c)
                    Next
                Next
                wb.Save()
                wb.Close()
            Next
            ' The first pass associates the document in both libraries, the second in the local
            ' one only.
            For Each both In {True, False}
                host.WhenShown(Of frmLibrarianRegistrySelection)(Sub(f)
                                                                     If both Then f.ButLibBoth.Checked = True Else f.ButLibLocal.Checked = True
                                                                     f.ButTypeVirtual.Checked = True
                                                                     f.ButYes.Checked = True
                                                                     Later(f, AddressOf f.OK_Button.PerformClick)
                                                                 End Sub)
                host.WhenShown(Of frmLibrarianAssociate)(Sub(f)
                                                             ' The record is found by its name alone, with no
                                                             ' other keys filled in.
                                                             f.NameBox.Text = "Safety Basics"
                                                             f.Find_Button.PerformClick()
                                                             f.OK_Button.PerformClick()
                                                             f.Cancel_Button.PerformClick()
                                                         End Sub)
                host.Click("ClkAssocDoc")
            Next
            For Each file In {Local(), Master()}
                ' In both files the new row with flag "2" sits at row 4, after the "Leadership"
                ' row and before "Zeta". Column 23 holds the document's full path.
                Assert.Equal({"2", "Leadership", "Safety Basics", doc.FullName}, Cells(file, "Virtual Classroom", 4, 1, 3, 5, 23))
            Next
            ' The local file got a row on each pass, so Zeta is pushed to row 6. The master got
            ' one row, so Zeta is at row 5.
            Assert.Equal({"2", "Zeta"}, Cells(Local, "Virtual Classroom", 6, 1, 3))
            Assert.Equal({"2", "Zeta"}, Cells(Master, "Virtual Classroom", 5, 1, 3))
        End Using
    End Sub

    ' Tags picked from the lists and typed in are saved as the document's Keywords; Reload
    ' offers a name added to the meta tags document since.
    <Fact>
    Public Sub ChosenMetaTagsLandInKeywords()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            doc.SaveAs2(IO.Path.Combine(IO.Path.GetTempPath(), "tagged.docx"))
            Dim reloaded As List(Of String) = Nothing
            host.WhenShown(Of frmMetaTags)(Sub(f)
                                               f.Combo_Subject.SelectedItem = "Safety"
                                               ' The selected subject is added as the first tag.
                                               ClickOn(host, f.AddTag)
                                               ' The meta tags document is edited on disk while the
                                               ' dialog is open: "Ethics" is inserted before the
                                               ' last paragraph of cell (1, 2) in table 2.
                                               Dim tags = host.Word.Documents.Open(ThisAddIn.LGProLibLclz & ThisAddIn.MetaTagsDoc)
                                               tags.Tables(2).Cell(1, 2).Range.Paragraphs.Last.Range.InsertBefore("Ethics" & vbCr)
                                               tags.Save()
                                               tags.Close()
                                               ' Reload has to read the edited document for
                                               ' "Ethics" to appear in the subject list.
                                               f.Button_Reload.PerformClick()
                                               reloaded = f.Combo_Subject.Items.Cast(Of String)().ToList()
                                               ' The typed tag is added after the chosen one, and
                                               ' Keywords lists them in that order, joined by "; ".
                                               f.TextBox_Tag.Text = "Custom"
                                               ClickOn(host, f.AddTag)
                                               f.Button_Done.PerformClick()
                                           End Sub)
            host.Click("ClkMetaTags")
            Assert.Equal("Safety; Custom", doc.BuiltInDocumentProperties("Keywords").Value)
            Assert.Contains("Ethics", reloaded)
        End Using
    End Sub
End Class
