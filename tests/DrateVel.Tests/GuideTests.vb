' Guides on the product template built by the new-guide, attach, module, lesson and break jobs.
Public Module Books
    Public Function Var(doc As Object, name As String) As String
        Return getDocVar(name, doc)
    End Function

    ' A string of the add-in's resources.
    Public Function Res(name As String) As String
        Return New Resources.ResourceManager("DrateVel.Resources", GetType(ThisAddIn).Assembly).GetString(name)
    End Function

    Public Function Items(collection As Object) As IEnumerable(Of Object)
        Return CType(collection, IEnumerable).Cast(Of Object)()
    End Function

    ' A guide of the given kind on the product template, as the attach job leaves one.
    Public Function Guide(host As WordHost, Optional kind As String = "LGProDoc") As Object
        Dim doc = NewGuide(host)
        doc.Variables.Add(kind, "1")
        Return doc
    End Function

    ' A new leader guide from the ribbon with two modules of two lessons (90, 45, 120 and 75
    ' minutes), added by New Module where the new guide leaves the cursor.
    Public Function BuiltGuide(host As WordHost) As Object
        Ribbon1.FirstTimeRibbonClick = False
        host.WhenShown(Of frmStartNewBook)(Sub(f)
                                               f.TextBox_ProgramName.Text = "Safety Basics"
                                               f.OK_Button.PerformClick()
                                           End Sub)
        host.Click("ClkNewLG")
        Dim doc = host.Word.ActiveDocument
        For Each m In {"Hazards 90 45", "Reporting 120 75"}
            Dim v = m.Split(" "c)
            host.WhenShown(Of frmNewModule)(Sub(f)
                                                f.Module_Name.Text = v(0)
                                                f.Lesson_Name.Text = v(0) & " 1"
                                                f.Lesson_Minute.Text = v(1)
                                                f.AddLesson_Yes.Checked = True
                                                f.Lesson_Name.Text = v(0) & " 2"
                                                f.Lesson_Minute.Text = v(2)
                                                f.OK_Button.PerformClick()
                                            End Sub)
            host.Click("ClkNewModule")
        Next
        Return doc
    End Function
End Module

Public Class GuideTests
    ' A new leader guide holds its parts in four sections, the variables and bookmarks the other
    ' jobs read, the course name on its cover, and is saved into the library (an unlicensed copy marks
    ' it as a demonstration).
    <Fact>
    Public Sub NewLeaderGuideHasItsPartsSectionsVariablesAndBookmarks()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.WhenShown(Of frmStartNewBook)(Sub(f)
                                                   f.TextBox_ProgramName.Text = "Safety Basics"
                                                   f.TextBox_CourseID.Text = "SB-101"
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkNewDoc")
            Dim doc = host.Word.ActiveDocument
            Assert.Equal(4, doc.Sections.Count)
            For Each v In {"LGProDoc=1", "docLayout=2", "docBlock=3", "docSections=4", "LGPCourseID=SB-101", "NoTag=False", "Cell1Width=1.2", "LGPDemo=1", "ModuleCount=0"}
                Assert.Equal(v, v.Split("="c)(0) & "=" & Var(doc, v.Split("="c)(0)))
            Next
            For Each b In {"IntroductionSection", "TrainingAtAGlance", "ModuleSection", "zLGPEndOfStory"}
                Assert.True(doc.Bookmarks.Exists(b), b)
            Next
            Assert.StartsWith("Safety Basics", CStr(doc.Sections(1).Range.Paragraphs(1).Range.Text))
            Assert.Contains("Getting Started", CStr(doc.Sections(2).Range.Text))
            Assert.Contains("Leader Guide, portrait", CStr(doc.Sections(2).Headers(1).Range.Text))
            Assert.StartsWith("Safety Basics" & vbTab & "Leader Guide, portrait", CStr(doc.Sections(2).Headers(3).Range.Text))
            Assert.Equal(-1, doc.Sections(2).PageSetup.OddAndEvenPagesHeaderFooter)
            Assert.Equal("Training at a Glance", doc.Bookmarks("TrainingAtAGlance").Range.Tables(1).Title)
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibLcl & "Facilitator Guides\3-Column\Safety Basics.docx")))
            Assert.Equal(1, doc.Sections(1).Borders(-2).LineStyle)
            Assert.Equal(Res("frmStartNewBook_DemoMode"), Assert.Single(host.Messages))
        End Using
    End Sub
    ' A cancelled dialog builds nothing; a one-sided participant guide on another
    ' collection has no introduction or Training at a Glance, its own headers and no even-page ones;
    ' a reference guide is an Elements guide on its own collection, saved beside a guide of the same
    ' name as its copy.
    <Fact>
    Public Sub NewGuideCancelledParticipantAndReference()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.WhenShown(Of frmStartNewBook)(Sub(f) f.Cancel_Button.PerformClick())
            host.Click("ClkNewDoc")
            Assert.Equal(1, host.Word.Documents.Count)
            host.WhenShown(Of frmStartNewBook)(Sub(f)
                                                   f.Button_Type_Participant.Checked = True
                                                   f.Button_Print_1Sided.Checked = True
                                                   f.Button_Collection_Custom.Checked = True
                                                   f.ComboBox_CollName.SelectedItem = "Modern"
                                                   f.TextBox_ProgramName.Text = "Safety Basics"
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkNewDoc")
            Dim pg = host.Word.ActiveDocument
            Assert.Equal("1", Var(pg, "PGProDoc"))
            Assert.Equal("Modern", Var(pg, "CustomTemplate"))
            Assert.Equal("2", Var(pg, "docBlock"))
            Assert.Equal(4, pg.Sections.Count)
            Assert.False(pg.Bookmarks.Exists("IntroductionSection") Or pg.Bookmarks.Exists("TrainingAtAGlance"))
            Assert.True(pg.Bookmarks.Exists("ModuleSection") And pg.Bookmarks.Exists("zLGPEndOfStory"))
            Assert.Contains("Participant Guide, portrait", CStr(pg.Sections(2).Headers(1).Range.Text))
            Assert.False(pg.Sections(2).Headers(3).Exists)
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibLcl & "Participant Guides\2-Column Wide\Safety Basics.docx")))
            host.WhenShown(Of frmStartNewBook)(Sub(f)
                                                   f.Button_Type_Reference.Checked = True
                                                   f.Button_Column_Two.Checked = True
                                                   f.TextBox_ProgramName.Text = "Safety Basics"
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkNewDoc")
            Assert.Equal("1", Var(host.Word.ActiveDocument, "EGProDoc"))
            Assert.Equal("Office365 Reference Collection", Var(host.Word.ActiveDocument, "CustomTemplate"))
            Assert.EndsWith("Guides\2-Column Wide\Copy of Safety Basics.docx", CStr(host.Word.ActiveDocument.FullName))
        End Using
    End Sub
    ' Attaching writes the guide's variables, template, widths and headers to a plain document
    ' (an unlicensed copy warns first and marks it); attaching again in landscape on another
    ' collection, with the user's yes to the style and header updates, gives the landscape widths,
    ' headers and pages.
    <Fact>
    Public Sub AttachWritesTheVariablesThenLandscape()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            Dim doc = host.Word.ActiveDocument
            doc.Content.Text = "Course text"
            doc.Content.InsertParagraphAfter()
            doc.Paragraphs(2).Range.InsertBreak(2)
            doc.SaveAs(ThisAddIn.LGProLibLcl & "Plain.docx")
            host.AnswerMessages(DialogResult.Yes)
            host.WhenShown(Of frmAttachFormat)(Sub(f) f.OK_Button.PerformClick())
            host.Click("ClkAttachDoc")
            For Each v In {"LGProDoc=1", "PGProDoc=0", "docLayout=2", "docBlock=3", "Cell1Width=1.2", "Cell2Width=4", "LGPDemo=1"}
                Assert.Equal(v, v.Split("="c)(0) & "=" & Var(doc, v.Split("="c)(0)))
            Next
            Assert.Equal("LGPro16.dotm", doc.AttachedTemplate.Name)
            Assert.Contains("Leader Guide, portrait", CStr(doc.Sections(2).Headers(1).Range.Text))
            Assert.Equal(2, host.Messages.Count)
            host.WhenShown(Of frmAttachFormat)(Sub(f)
                                                   Assert.True(f.Button_Column_Three.Checked)
                                                   f.Button_Orient_Landscape.Checked = True
                                                   f.Button_Collection_Custom.Checked = True
                                                   f.ComboBox_CollName.SelectedItem = "Cyan Collection"
                                                   ' Clicked once this handler returns, so the host answers its questions.
                                                   Later(f, AddressOf f.OK_Button.PerformClick)
                                               End Sub)
            host.Click("ClkAttachDoc")
            Assert.Equal("3", Var(doc, "docLayout"))
            Assert.Equal("Cyan Collection", Var(doc, "CustomTemplate"))
            Assert.Equal("5.9", Var(doc, "Cell2Width"))
            Assert.Contains("Leader Guide, landscape", CStr(doc.Sections(2).Headers(1).Range.Text))
            Assert.Equal(1, doc.PageSetup.Orientation)
            Assert.Equal(6, host.Messages.Count)
        End Using
    End Sub
    ' A new module page and its lesson land at the cursor with their names, objective and
    ' time, then two new lessons (one left unnamed); the timing job's counts and minutes are recorded.
    <Fact>
    Public Sub NewModuleAndNewLessonLandWithNamesAndTimes()
        Using host = StartHost()
            Dim doc = Guide(host)
            host.WhenShown(Of frmNewModule)(Sub(f)
                                                f.Module_Name.Text = "Hazards"
                                                f.Lesson_Name.Text = "Spotting Hazards"
                                                f.Lesson_Objective.Text = "Name three hazards."
                                                f.Lesson_Hour.Text = "1"
                                                f.Lesson_Minute.Text = "30"
                                                f.OK_Button.PerformClick()
                                            End Sub)
            host.Click("ClkNewModule")
            host.WhenShown(Of frmNewLesson)(Sub(f)
                                                f.Lesson_Minute.Text = "45"
                                                f.AddLesson_Yes.Checked = True
                                                f.Lesson_Name.Text = "Review"
                                                f.OK_Button.PerformClick()
                                            End Sub)
            host.Click("ClkNewLesson")
            Dim names = Items(doc.Paragraphs).Where(Function(p) CStr(p.Style.NameLocal).StartsWith("LGP Module Name") Or CStr(p.Style.NameLocal) = "LGP Lesson Name").Select(Function(p) CStr(p.Range.Text).Trim(ChrW(12), ChrW(13))).ToList()
            Assert.Equal({"Hazards", "Spotting Hazards", "New Lesson", "Review"}, names)
            Dim times = Items(doc.ContentControls).Select(Function(c) c.Tag & ":" & CStr(c.Range.Text)).ToList()
            Assert.Equal({"Lesson Objective:Name three hazards.", "Lesson Time:1 hour 30 minutes", "Lesson Objective:Lesson objective", "Lesson Time:45 minutes", "Lesson Objective:Lesson objective", "Lesson Time:Lesson time"}, times)
            Assert.Equal("1", Var(doc, "ModuleCount"))
            Assert.Equal("3", Var(doc, "Module1NumberOfLessons"))
            Assert.Equal("135", ModLessonTimeArray(0, 0, 0))
            Assert.Equal("Hazards Module", doc.Tables(1).Title)
        End Using
    End Sub
    ' A lesson break and a module break land with their names, lengths, types and the
    ' collection's break icon, and count as the module names they hold; one without a name leaves
    ' revision tracking on; a participant guide refuses the break.
    <Fact>
    Public Sub BreakPagesLandAndParticipantGuidesRefuseThem()
        Using host = StartHost()
            Dim doc = Guide(host)
            host.AnswerMessages(DialogResult.No)
            For Each kind In {"Lesson", "Module"}
                host.WhenShown(Of frmInsertBreak)(Sub(f)
                                                      f.Break_Name.Text = kind & " Lunch"
                                                      f.Break_Length.Text = "45"
                                                      f.Break_Type.Text = "Meal"
                                                      If kind = "Module" Then f.Button_NewModule.Checked = True Else f.Button_NewLesson.Checked = True
                                                      Later(f, AddressOf f.OK_Button.PerformClick)
                                                  End Sub)
                host.Click("ClkNewBreak")
            Next
            Assert.Equal(2, host.Messages.Count)
            For Each t In {1, 2}
                Dim row = doc.Tables(t).Rows(3)
                Assert.Equal(If(t = 1, "Lesson Lunch", "Module Lunch"), doc.Tables(t).Title)
                Assert.Equal("45 minutes, Meal", CStr(row.Cells(2).Range.Text).Trim(ChrW(13), ChrW(7)))
                Assert.Equal(Res("zLGPIconBreak"), row.Cells(1).Range.InlineShapes(1).AlternativeText)
            Next
            ' The timing records count the one module name, none for the break rows' ends.
            host.WhenShown(Of frmTiming)(Sub(f) Later(f, AddressOf f.Close))
            host.Click("ClkAgendaTiming")
            Assert.Equal("1", Var(doc, "ModuleCount"))
            host.OnUi(Sub() doc.TrackRevisions = True)
            host.WhenShown(Of frmInsertBreak)(Sub(f) Later(f, Sub()
                                                               f.OK_Button.PerformClick()
                                                               f.Cancel_Button.PerformClick()
                                                           End Sub))
            host.Click("ClkNewBreak")
            Assert.True(doc.TrackRevisions)
            Dim pg = Guide(host, "PGProDoc")
            host.WhenShown(Of frmInsertBreak)(Sub(f)
                                                  f.Break_Name.Text = "Lunch"
                                                  Later(f, Sub()
                                                      f.OK_Button.PerformClick()
                                                      f.Cancel_Button.PerformClick()
                                                  End Sub)
                                              End Sub)
            host.Click("ClkNewBreak")
            Assert.Equal(0, pg.Tables.Count)
            Assert.Equal(Res("mod_ModuleLesson_BreakNotForPGPro"), host.Messages.Last())
        End Using
    End Sub
    ' A table splits before the cursor's row once the user agrees.
    <Fact>
    Public Sub TableSplitsAtTheCursor()
        Using host = StartHost()
            Dim doc = Guide(host)
            host.OnUi(Sub() doc.Tables.Add(doc.Content, 3, 2).Cell(2, 1).Range.Select())
            host.AnswerMessages(DialogResult.Yes)
            host.Click("ClkBreakTable")
            Assert.Equal(2, doc.Tables.Count)
            Assert.Equal(1, doc.Tables(1).Rows.Count)
            Assert.Equal(Res("mod_Common_BreakTable"), Assert.Single(host.Messages))
        End Using
    End Sub

    ' A guide opened from the library gets back a missing zLGPEndOfStory, and in another a
    ' missing ModuleSection, with no formatting error.
    <Fact>
    Public Sub OpenedGuideMissingItsModuleBoundsIsRepaired()
        Using host = StartHost()
            For Each missing In {"zLGPEndOfStory", "ModuleSection"}
                Dim doc = Guide(host)
                doc.Variables.Add("NoTag", "True")
                doc.Variables.Add("docSections", "3")
                doc.Content.Text = "Cover" & vbCr & "Introduction" & vbCr & "Modules"
                doc.Paragraphs(3).Range.InsertBreak(2)
                doc.Paragraphs(2).Range.InsertBreak(2)
                doc.Bookmarks.Add("ModuleSection", doc.Sections(3).Range.Paragraphs(1).Range)
                doc.Bookmarks.Add("zLGPEndOfStory", doc.Sections(3).Range.Paragraphs(1).Range)
                doc.Bookmarks(missing).Delete()
                Dim path = ThisAddIn.LGProLibLcl & "Facilitator Guides\3-Column\" & missing & ".docx"
                doc.SaveAs(path)
                doc.Close()
                Microsoft.Office.Core.FileDialog.PresetAnswer = {path}
                host.Click("ClkOpenLG")
                Assert.EndsWith(missing & ".docx", CStr(host.Word.ActiveDocument.FullName))
                Assert.True(host.Word.ActiveDocument.Bookmarks.Exists(missing))
                Assert.Equal(host.Word.ActiveDocument.Sections(3).Range.Start, host.Word.ActiveDocument.Bookmarks("ModuleSection").Range.Start)
            Next
            Assert.Empty(host.Messages)
        End Using
    End Sub
    ' A one-section guide (its cover found by the program name, which may be an empty paragraph)
    ' gets its introduction and module sections before the names the user picks, with their
    ' bookmarks.
    <Fact>
    Public Sub SectionRepairStartsTheSectionsAtTheChosenNames()
        Using host = StartHost()
            For Each cover In {"Safety", ""}
                Dim doc = Guide(host)
                doc.Variables.Add("NoTag", "True")
                doc.Content.Text = cover & vbCr & "Welcome" & vbCr & "Hazards"
                doc.Paragraphs(1).Style = "LGP Program Name"
                doc.Paragraphs(2).Style = "LGP Lesson Name"
                doc.Paragraphs(3).Style = "LGP Module Name"
                Dim path = ThisAddIn.LGProLibLcl & "Facilitator Guides\3-Column\One" & cover & ".docx"
                doc.SaveAs(path)
                doc.Close()
                doc = OpenRepaired(host, path, Sub(f)
                                                   Assert.Equal(Res("frmDocSectionRepair_CoverPage"), f.TextBox_Section1.Text)
                                                   f.TextBox_Sections.Text = "3"
                                                   f.ListBox1.SelectedIndex = 0
                                                   f.Button_Section2.PerformClick()
                                                   f.ListBox1.SelectedIndex = 1
                                                   f.Button_Section3.PerformClick()
                                               End Sub)
                Assert.Equal({cover, "Welcome", "Hazards"}, Items(doc.Sections).Select(Function(x) CStr(x.Range.Text).Trim(ChrW(12), ChrW(13))))
                Assert.Equal("3", Var(doc, "docSections"))
                Assert.Equal(doc.Sections(2).Range.Start, doc.Bookmarks("IntroductionSection").Range.Start)
                Assert.Equal(doc.Sections(3).Range.Start, doc.Bookmarks("ModuleSection").Range.Start)
                Assert.False(Items(doc.Bookmarks).Any(Function(b) CStr(b.Name).StartsWith("LGProExtract")))
                Assert.Empty(host.Messages)
            Next
        End Using
    End Sub
    ' Opens the guide at path from the library, filling the section repair with steps before OK.
    Private Shared Function OpenRepaired(host As WordHost, path As String, steps As Action(Of frmDocSectionRepair)) As Object
        host.WhenShown(Of frmDocSectionRepair)(Sub(f)
                                                   steps(f)
                                                   f.OK_Button.PerformClick()
                                               End Sub)
        Microsoft.Office.Core.FileDialog.PresetAnswer = {path}
        host.Click("ClkOpenLG")
        Return host.Word.ActiveDocument
    End Function
    ' A new guide that lost the break before its closing part gets it back at the title the
    ' user picks (the list names the parts and the modules without their page breaks), with its
    ' bookmarks.
    <Fact>
    Public Sub GuideThatLostASectionBreakIsRepaired()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.WhenShown(Of frmStartNewBook)(Sub(f)
                                                   f.CheckBox_ContentPart.Checked = True
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkNewDoc")
            Dim doc = host.Word.ActiveDocument
            Dim path = CStr(doc.FullName)
            doc.Range(doc.Sections(4).Range.Start - 1, doc.Sections(4).Range.Start).Delete()
            doc.Save()
            doc.Close()
            host.Messages.Clear()
            doc = OpenRepaired(host, path, Sub(f)
                                               f.TextBox_Sections.Text = "4"
                                               Assert.Contains("First Module", f.ListBox1.Items.Cast(Of String))
                                               f.ListBox1.SelectedItem = "Resources"
                                               f.Button_Section4.PerformClick()
                                           End Sub)
            Assert.Equal(4, doc.Sections.Count)
            Assert.Contains("Resources", CStr(doc.Sections(4).Range.Text))
            Assert.Equal("4", Var(doc, "docSections"))
            For Each b In {"IntroductionSection", "TrainingAtAGlance", "ModuleSection", "zLGPEndOfStory"}
                Assert.True(doc.Bookmarks.Exists(b), b)
            Next
            Assert.Empty(host.Messages)
        End Using
    End Sub
    ' A leader guide missing its introduction and Training at a Glance bookmarks gets them back,
    ' the introduction at the section the user picks.
    <Fact>
    Public Sub OpenedGuideGetsItsIntroductionAndTableBack()
        Using host = StartHost()
            Dim doc = Guide(host)
            doc.Variables.Add("docSections", "3")
            doc.Content.Text = "Cover" & vbCr & "Introduction" & vbCr & "Modules"
            doc.Paragraphs(3).Range.InsertBreak(2)
            doc.Paragraphs(2).Range.InsertBreak(2)
            Dim s2 = doc.Sections(2).Range.Start
            doc.Tables.Add(doc.Range(s2, s2), 1, 2)
            Dim path = ThisAddIn.LGProLibLcl & "Facilitator Guides\3-Column\Intro.docx"
            doc.SaveAs(path)
            doc.Close()
            host.WhenShown(Of frmDocSectionRepairIntro)(Sub(f)
                                                            Assert.Equal(1, f.ListBox1.SelectedIndex)
                                                            f.OK_Button.PerformClick()
                                                        End Sub)
            Microsoft.Office.Core.FileDialog.PresetAnswer = {path}
            host.Click("ClkOpenDoc")
            doc = host.Word.ActiveDocument
            Assert.Equal(doc.Sections(2).Range.Start, doc.Bookmarks("IntroductionSection").Range.Start)
            Assert.Equal(doc.Tables(1).Range.Start, doc.Bookmarks("TrainingAtAGlance").Range.Start)
            Assert.Empty(host.Messages)
        End Using
    End Sub
End Class
