' Marking blocks, extracting cases and handouts, extracting a guide.
Public Class ExtractTests

    ' A block mark covers the row at the cursor, a bracket mark the selected text; unmark
    ' takes both off.
    <Fact>
    Public Sub MarkBlocksAndBracketsThenUnmark()
        Using host = StartHost()
            Dim doc = OpenGuide(host, "<p>Intro words</p>" & Block("zLGPIconKeyPoints", "Point") & Block("zLGPIconQA", "Question"))
            Dim row2 As Integer = host.OnUi(Function()
                                                doc.Tables(2).Rows(1).Cells(2).Range.Characters(3).Select()
                                                Return doc.Tables(2).Rows(1).Range.Start
                                            End Function)
            host.Click("ClkMarkBlocks")
            host.OnUi(Sub() doc.Range(0, 5).Select())
            host.Click("ClkMarkBrackets")

            Assert.Equal("Question", host.OnUi(Function() CStr(doc.Bookmarks("LGProExtract" & row2.ToString("000000000000")).Range.Cells(2).Range.Text).TrimEnd(ChrW(13), ChrW(7))))
            Assert.Equal("Intro", host.OnUi(Function() CStr(doc.Bookmarks("LGProExtract000000000000Brk").Range.Text)))
            host.Click("ClkUnmarkBlocks")
            Assert.Equal(0, host.OnUi(Function() CInt(doc.Bookmarks.Count)))
        End Using
    End Sub

    ' The ticked cases and handouts, and nothing else, go into a new document; a paragraph that is
    ' only partly hidden stays.
    <Fact>
    Public Sub CasesAndHandoutsGoToANewDocument()
        Using host = StartHost()
            Dim doc = OpenGuide(host, Block("zLGPIconCaseStudy", "The case") & Block("zLGPIconKeyPoints", "Point") & Block("zLGPIconHandouts", "The handout"))
            host.OnUi(Sub() doc.Tables(3).Cell(1, 2).Range.Characters(1).Font.Hidden = True)
            host.WhenShown(Of frmCSExtract)(Sub(f)
                                                f.extCase.Checked = True
                                                f.extHandouts.Checked = True
                                                f.OK_Button.PerformClick()
                                            End Sub)
            host.Click("ClkCasesHandouts")
            Dim newDoc = host.Word.ActiveDocument
            Assert.NotSame(doc, newDoc)
            Assert.Equal({"The case", "The handout"}, Paras(host, newDoc).Select(Function(t) t.Split("|"c)(1).Trim()).Where(Function(t) t <> "").ToArray())
            Assert.Equal(0, host.OnUi(Function() CInt(newDoc.Tables.Count)))
            Assert.Contains("have been extracted", Assert.Single(host.Messages))
        End Using
    End Sub

    ' The body of a guide: a cover, a Training at a Glance table, one module with a lesson and these blocks.
    Private Shared Function GuideBody(blocks As String) As String
        Return "<section><p style=""LGP Program Name"">Course</p></section><section><bookmarkStart name=""TrainingAtAGlance""/><table>" &
               "<tr><tc><p>Module and Lesson</p></tc><tc><p>Time</p></tc></tr><tr><tc><p>Old</p></tc><tc><p>9:99</p></tc></tr>" &
               "</table><bookmarkEnd name=""TrainingAtAGlance""/><p/></section><section><bookmark name=""ModuleSection""/>" &
               "<p style=""LGP Module Name"">Module A</p><p style=""LGP Lesson Name"">Lesson 1</p>" & blocks & "</section>"
    End Function

    ' Ticks the named blocks of the extract dialog, then runs it and closes it.
    Private Shared Sub RunExtract(f As frmExtract, ParamArray names As String())
        For Each n In names
            f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.IndexOf(n), True)
        Next
        Later(f, Sub()
                     f.OK_Button.PerformClick()
                     f.Cancel_Button.PerformClick()
                 End Sub)
    End Sub

    Private Shared Function Marks(host As WordHost, doc As Object) As String
        Return host.OnUi(Function()
                             Dim names As String = ""
                             For Each b In doc.Bookmarks
                                 names &= CStr(b.Name) & " "
                             Next
                             Return names
                         End Function)
    End Function

    Private Shared Function TableCells(host As WordHost, doc As Object) As List(Of String)
        Return host.OnUi(Function()
                             Dim l As New List(Of String)
                             For Each t In doc.Tables
                                 For Each c In t.Range.Cells
                                     l.Add(CStr(c.Range.Paragraphs(1).Style.NameLocal) & "|" & CStr(c.Range.Text).TrimEnd(ChrW(13), ChrW(7)))
                                 Next
                             Next
                             Return l
                         End Function)
    End Function

    ' A leader guide extracted to a participant guide keeps its module, lesson and ticked
    ' blocks, and its Training at a Glance lists the module.
    <Fact>
    Public Sub LeaderGuideExtractsToAParticipantGuide()
        Using host = StartHost()
            Dim lg = OpenGuide(host, GuideBody(Block("zLGPIconKeyPoints", "Point") & Block("zLGPIconQA", "Question")),
                               DocVar("LGProDoc", "1") & DocVar("docLayout", "2") & DocVar("docBlock", "2"))
            host.WhenShown(Of frmExtract)(Sub(f) RunExtract(f, "Key Points"))
            host.Click("ClkExtractLGtoPG")
            Dim pg = host.Word.ActiveDocument
            Assert.NotSame(lg, pg)
            Assert.Equal("1", host.OnUi(Function() CStr(pg.Variables("PGProDoc").Value)))
            Dim texts = Paras(host, pg)
            Assert.Contains("LGP Module Name|Module A", texts)
            Assert.Contains("LGP Lesson Name|Lesson 1", texts)
            Dim cells = TableCells(host, pg)
            Assert.Contains(cells, Function(c) c.StartsWith("zLGPIconKeyPoints|"))
            Assert.Contains("LGP Text|Point", cells)
            Assert.DoesNotContain(cells, Function(c) c.Contains("Question") OrElse c.Contains("Old"))
            Assert.DoesNotContain("LGProExtract", Marks(host, lg))
        End Using
    End Sub

    ' A guide built from the ribbon gives a guide of its cover and introduction, then its modules
    ' and lessons with their ticked blocks alone, and a Training at a Glance of them.
    <Fact>
    Public Sub BuiltGuideExtractsItsFrontAndModulesOnce()
        Using host = StartHost()
            Dim lg = BuiltGuide(host)
            host.WhenShown(Of frmExtract)(Sub(f) RunExtract(f, "Objective"))
            host.Click("ClkExtractGuide")
            Dim texts = Paras(host, host.Word.ActiveDocument)
            Dim names = texts.Where(Function(t) t.StartsWith("LGP Module Name") Or t.StartsWith("LGP Lesson Name")).Select(Function(t) t.Split("|"c)(1).Trim(ChrW(12)))
            Assert.Equal({"Hazards", "Hazards 1", "Hazards 2", "Reporting", "Reporting 1", "Reporting 2"}, names)
            Assert.True(texts.FindIndex(Function(t) t.Contains("Getting Started")) < texts.FindIndex(Function(t) t.StartsWith("LGP Module Name")))
            Assert.Equal(Enumerable.Repeat("zLGPIconObjective", 4), texts.Where(Function(t) t.StartsWith("zLGPIcon")).Select(Function(t) t.Split("|"c)(0)))
            Dim rows = host.OnUi(Function() Items(host.Word.ActiveDocument.Bookmarks("TrainingAtAGlance").Range.Tables(1).Rows).Select(Function(r) CStr(r.Range.Text).Replace(ChrW(13), "").Replace(ChrW(7), "|")).ToArray())
            Assert.Equal({"Module and Lesson|Time||", "Hazards|||", "Hazards 1|0:00||", "Hazards 2|0:00||", "Reporting|||", "Reporting 1|0:00||", "Reporting 2|0:00||"}, rows)
        End Using
    End Sub

    ' Nothing ticked stops the extract; a participant guide's purpose comes along unticked.
    <Fact>
    Public Sub ExtractNeedsATickAndTakesAParticipantGuidesPurpose()
        Using host = StartHost()
            Dim pg = OpenGuide(host, GuideBody(Block("zLGPExtractPurpose", "Why") & Block("zLGPIconKeyPoints", "Point") & Block("zLGPIconQA", "Question")),
                               DocVar("PGProDoc", "1") & DocVar("docLayout", "2") & DocVar("docBlock", "2"))
            Dim noTick As String = Nothing
            host.WhenShown(Of frmExtract)(Sub(f)
                                              f.OK_Button.PerformClick()
                                              noTick = f.MsgText.Text
                                              RunExtract(f, "Key Points")
                                          End Sub)
            host.Click("ClkExtractGuide")
            Assert.Equal("Nothing is selected.", noTick)
            Dim cells = TableCells(host, host.Word.ActiveDocument)
            Assert.Contains(cells, Function(c) c.EndsWith("|Why"))
            Assert.Contains("LGP Text|Point", cells)
            Assert.DoesNotContain(cells, Function(c) c.Contains("Question"))
            Assert.Equal("1", host.OnUi(Function() CStr(host.Word.ActiveDocument.Variables("PGProDoc").Value)))
        End Using
    End Sub

End Class

''' <summary>
''' Guide documents for the tests, written in the Word stand-in's file format.
''' </summary>
Public Module GuideDocs

    ''' <summary>Writes a guide with this body and variables on the product template and opens it.</summary>
    Public Function OpenGuide(host As WordHost, body As String, Optional vars As String = "") As Object
        Ribbon1.FirstTimeRibbonClick = False
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".docx")
        IO.File.WriteAllText(path, "<document template=""" & ThisAddIn.UserTemplates & ThisAddIn.ProductTemplate &
                             """><variables>" & vars & "</variables><body>" & body & "</body></document>")
        Dim doc = host.Open(path)
        ' A guide holds the styles of the template it was made on.
        host.OnUi(Sub() doc.CopyStylesFromTemplate(doc.AttachedTemplate.FullName))
        Return doc
    End Function

    ''' <summary>A one-row block: the icon cell in the block's style, then its text.</summary>
    Public Function Block(style As String, text As String) As String
        Return "<table><tr><tc><p style=""" & style & """/></tc><tc><p>" & text & "</p></tc></tr></table><p/>"
    End Function

    Public Function DocVar(name As String, value As String) As String
        Return "<var name=""" & name & """ value=""" & value & """/>"
    End Function

    ''' <summary>The text of each paragraph of the document with its style, "style|text".</summary>
    Public Function Paras(host As WordHost, doc As Object) As List(Of String)
        Return host.OnUi(Function()
                             Dim l As New List(Of String)
                             For Each p In doc.Paragraphs
                                 l.Add(CStr(p.Style.NameLocal) & "|" & CStr(p.Range.Text).TrimEnd(ChrW(13), ChrW(7)))
                             Next
                             Return l
                         End Function)
    End Function
End Module
