' Guides on the product template built by the new-guide, attach, module, lesson and break jobs.
Public Module Books
    Public Function Var(doc As Object, name As String) As String
        Return getDocVar(name, doc)
    End Function

    ' A guide of the given kind on the product template, as the attach job leaves one.
    Public Function Guide(host As WordHost, Optional kind As String = "LGProDoc", Optional layout As String = "2") As Object
        Ribbon1.FirstTimeRibbonClick = False
        Dim doc = host.Word.Documents.Add(Template:=ThisAddIn.UserTemplates & ThisAddIn.ProductTemplate)
        doc.Variables.Add(kind, "1")
        doc.Variables.Add("docLayout", layout)
        doc.Variables.Add("docBlock", "3")
        Return doc
    End Function
End Module

Public Class GuideTests
    ' N1: a new leader guide holds its parts in four sections, the variables and bookmarks the other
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
            Assert.Equal("Training at a Glance", doc.Bookmarks("TrainingAtAGlance").Range.Tables(1).Title)
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibLcl & "Facilitator Guides\3-Column\Safety Basics.docx")))
            Assert.Equal(1, doc.Sections(1).Borders(-2).LineStyle)
            Assert.Contains("demonstration", Assert.Single(host.Messages))
        End Using
    End Sub
    ' N1 branches: a cancelled dialog builds nothing; a participant guide has no introduction or
    ' Training at a Glance and its own headers; a reference guide is an Elements guide, saved beside
    ' a guide of the same name as its copy.
    <Fact>
    Public Sub NewGuideCancelledParticipantAndReference()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.WhenShown(Of frmStartNewBook)(Sub(f) f.Cancel_Button.PerformClick())
            host.Click("ClkNewDoc")
            Assert.Equal(1, host.Word.Documents.Count)
            host.WhenShown(Of frmStartNewBook)(Sub(f)
                                                   f.Button_Type_Participant.Checked = True
                                                   f.TextBox_ProgramName.Text = "Safety Basics"
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkNewDoc")
            Dim pg = host.Word.ActiveDocument
            Assert.Equal("1", Var(pg, "PGProDoc"))
            Assert.Equal("2", Var(pg, "docBlock"))
            Assert.Equal(4, pg.Sections.Count)
            Assert.False(pg.Bookmarks.Exists("IntroductionSection") Or pg.Bookmarks.Exists("TrainingAtAGlance"))
            Assert.True(pg.Bookmarks.Exists("ModuleSection") And pg.Bookmarks.Exists("zLGPEndOfStory"))
            Assert.Contains("Participant Guide, portrait", CStr(pg.Sections(2).Headers(1).Range.Text))
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibLcl & "Participant Guides\2-Column Wide\Safety Basics.docx")))
            host.WhenShown(Of frmStartNewBook)(Sub(f)
                                                   f.Button_Type_Reference.Checked = True
                                                   f.Button_Collection_Default.Checked = True
                                                   f.Button_Column_Two.Checked = True
                                                   f.TextBox_ProgramName.Text = "Safety Basics"
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkNewDoc")
            Assert.Equal("1", Var(host.Word.ActiveDocument, "EGProDoc"))
            Assert.EndsWith("Guides\2-Column Wide\Copy of Safety Basics.docx", CStr(host.Word.ActiveDocument.FullName))
        End Using
    End Sub
    ' N2: attaching writes the guide's variables, template, widths and headers to a plain document
    ' (an unlicensed copy warns first and marks it); attaching again in landscape, with the user's
    ' yes to the style and header updates, gives the landscape widths and headers.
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
                                                   ' Clicked once this handler returns, so the host answers its questions.
                                                   f.BeginInvoke(New MethodInvoker(AddressOf f.OK_Button.PerformClick))
                                               End Sub)
            host.Click("ClkAttachDoc")
            Assert.Equal("3", Var(doc, "docLayout"))
            Assert.Equal("5.9", Var(doc, "Cell2Width"))
            Assert.Contains("Leader Guide, landscape", CStr(doc.Sections(2).Headers(1).Range.Text))
            Assert.Equal(6, host.Messages.Count)
        End Using
    End Sub
End Class
