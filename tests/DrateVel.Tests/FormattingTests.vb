' The formatting and document utilities, each from its control.
Public Class FormattingTests
    Private Shared ReadOnly Property Picture As String
        Get
            Return ThisAddIn.zPfMstr & "DORLETOR_Logo.png"
        End Get
    End Property

    ' A guide whose paragraphs hold these texts, each "style:text".
    Private Shared Function Doc(host As WordHost, ParamArray paras As String()) As Object
        Dim d = Guide(host)
        d.Content.Text = String.Join(vbCr, paras.Select(Function(p) p.Split(":"c)(1)))
        For i = 0 To paras.Length - 1
            d.Paragraphs(i + 1).Style = paras(i).Split(":"c)(0)
        Next
        Return d
    End Function

    ' The icons (pictures in an icon style) hide and show: in a table only the first of a row, out
    ' of a table each one; a picture in another style stays.
    <Fact>
    Public Sub IconsHideAndShowInTablesAndLooseParagraphs()
        Using host = StartHost()
            Dim d = Doc(host, "zLGPIconSay:", "LGP Text:", "LGP Text:end")
            Dim cell = d.Tables.Add(d.Paragraphs(3).Range, 1, 2).Cell(1, 1).Range
            cell.Style = "zLGPIconSay"
            For Each p In {cell.Start, cell.Start, d.Paragraphs(2).Range.Start, d.Paragraphs(1).Range.Start}
                d.InlineShapes.AddPicture(Picture, Range:=d.Range(p, p))
            Next
            host.Click("ClkPGPHideIcons")
            Dim hidden = Function() Items(d.InlineShapes).Select(Function(s) CInt(s.Range.Font.Hidden) <> 0).ToArray()
            Assert.Equal({True, False, True, False}, hidden())
            host.Click("ClkPGPShowIcons")
            Assert.DoesNotContain(True, hidden())
            Assert.Equal(2, host.Messages.Count)
        End Using
    End Sub
    ' A linked picture is stored in the document, with tracked changes paused and on again.
    <Fact>
    Public Sub UnlinkStoresLinkedPictures()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Text:a")
            d.InlineShapes.AddPicture(Picture, LinkToFile:=True, Range:=d.Range(0, 0))
            d.TrackRevisions = True
            host.Click("ClkUnlink")
            Assert.Equal(3, d.InlineShapes(1).Type)
            Assert.True(d.TrackRevisions)
        End Using
    End Sub

    ' The shortcuts switch flips Word's AutoCorrect replacement; Paste Text puts the
    ' clipboard's text in place of the selection.
    <Fact>
    Public Sub ShortcutsToggleAndPasteText()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Text:old words", "LGP Text:next")
            Dim before As Boolean = host.Word.AutoCorrect.ReplaceText
            host.Click("ClkInstTerm")
            Assert.Equal(Not before, host.Word.AutoCorrect.ReplaceText)
            host.OnUi(Sub()
                          Clipboard.SetText("plain words")
                          d.Range(0, 9).Select()
                      End Sub)
            host.Click("ClkPastSpecial")
            Assert.Equal("plain words", CStr(d.Paragraphs(1).Range.Text).Trim(ChrW(13)))
        End Using
    End Sub

    ' The document's variables are written to <document>.ini, which the editor opens.
    <Fact>
    Public Sub DocumentVariablesGoToAnIniFile()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Text:a")
            d.SaveAs(ThisAddIn.LGProLibLcl & "Vars.docx")
            Dim here = Environment.CurrentDirectory
            ' notepad.exe, the editor's stand-in, lies beside the tests.
            Environment.CurrentDirectory = IO.Path.GetDirectoryName(New Uri(GetType(FormattingTests).Assembly.CodeBase).LocalPath)
            Try
                host.Click("ClkDocVariables")
            Finally
                Environment.CurrentDirectory = here
            End Try
            Dim ini = IO.File.ReadAllText(Setup.Native(ThisAddIn.LGProLibLcl & "Vars.ini"))
            Assert.Contains("[Variables]", ini)
            Assert.Contains("docLayout=2", ini)
            ' The editor, started by this process, is given the file's path as it is.
            Dim ps = Process.Start(New ProcessStartInfo("ps", "-o pid=,args= --ppid " & Process.GetCurrentProcess().Id) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim editor = ps.StandardOutput.ReadToEnd().Split(ChrW(10)).Single(Function(l) l.Contains("notepad.exe")).Trim()
            Process.GetProcessById(CInt(editor.Split(" "c)(0))).Kill()
            Assert.EndsWith("notepad.exe " & ThisAddIn.LGProLibLcl & "Vars.ini", editor)
        End Using
    End Sub

    ' The rows of the table at the cursor may break across pages; out of a table, the user is
    ' told to put the cursor in one.
    <Fact>
    Public Sub FlowTableLetsTheRowsBreak()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Text:a", "LGP Text:b")
            Dim t = d.Tables.Add(d.Paragraphs(1).Range, 2, 2)
            t.Rows.AllowBreakAcrossPages = 0
            host.OnUi(Sub() t.Cell(2, 2).Range.Select())
            host.Click("ClkFlowTable")
            Assert.Equal(-1, t.Rows.AllowBreakAcrossPages)
            host.OnUi(Sub() d.Paragraphs(d.Paragraphs.Count).Range.Select())
            host.Click("ClkFlowTable")
            Assert.Equal(Res("mod_Style_CursorNotInTable"), Assert.Single(host.Messages))
        End Using
    End Sub

    ' No continues the list at the cursor from the list before it, Yes restarts it at 1; the
    ' scan (when agreed to) restarts every list that follows other text.
    <Fact>
    Public Sub RestartNumbersContinuesRestartsAndScans()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Number 1:a", "LGP Number 1:b", "LGP Text:text", "LGP Number 1:c", "LGP Number 1:d")
            For Each i In {1, 2, 4, 5}
                d.Paragraphs(i).Range.ListFormat.ApplyNumberDefault()
            Next
            Dim values = Function() {1, 2, 4, 5}.Select(Function(i) CInt(d.Paragraphs(i).Range.ListFormat.ListValue)).ToArray()
            host.OnUi(Sub() d.Paragraphs(4).Range.Select())
            host.AnswerMessages(DialogResult.No, DialogResult.No)
            host.Click("ClkRestartNbrs")
            Assert.Equal({1, 2, 3, 4}, values())
            host.AnswerMessages(DialogResult.No, DialogResult.Yes, DialogResult.OK)
            host.Click("ClkRestartNbrs")
            Assert.Equal({1, 2, 1, 2}, values())
            host.OnUi(Sub() d.Paragraphs(2).Range.Select())
            host.AnswerMessages(DialogResult.Yes, DialogResult.No)
            host.Click("ClkRestartNbrs")
            Assert.Equal({1, 1, 1, 2}, values())
            Assert.Equal(Res("cMsg_ActionSuccessful"), host.Messages(4))
        End Using
    End Sub

    ' The participant styles take the leader guide's; a document that holds neither is left
    ' alone, with no error. An old guide's continued-lesson field shows the continued text.
    <Fact>
    Public Sub StyleConversionChangesEveryUseOfTheStyle()
        Using host = StartHost()
            Dim plain = host.Word.ActiveDocument
            plain.Content.Text = "plain"
            Dim d = Doc(host, "PGP Text:one", "PGP Bullet 1:two", "LGP Text:three")
            d.Sections(1).Headers(1).Range.Style = "PGP Text"
            host.Click("ClkLGPCustConvPG")
            Assert.Equal({"LGP Text", "LGP Bullet 1", "LGP Text"}, Items(d.Paragraphs).Select(Function(p) CStr(p.Style.NameLocal)))
            Assert.Equal("LGP Text", d.Sections(1).Headers(1).Range.Paragraphs(1).Style.NameLocal)
            host.SwitchTo(plain)
            host.Click("ClkLGPCustConvPG")
            Assert.Equal("Normal", plain.Paragraphs(1).Style.NameLocal)
            Assert.Empty(host.Messages)
            Dim old = Doc(host, "Heading 2,Lesson Title:Safety", "Lesson Title Continued:Safety (cont.)", "LGP Text:")
            old.Fields.Add(old.Paragraphs(3).Range, -1, "STYLEREF ""Lesson Title Continued""")
            host.Click("ClkLGPCustConv")
            Assert.Equal("Safety (cont.)", old.Fields(1).Result.Text)
            ' A field in the footer is pointed at the new name as well.
            Dim footer = old.Sections(1).Footers(1).Range
            footer.Fields.Add(footer, -1, "STYLEREF ""SGP Copyright""")
            host.Click("ClkSepConversion")
            Assert.Equal("STYLEREF ""LGP Copyright""", CStr(old.Sections(1).Footers(1).Range.Fields(1).Code.Text).Trim())
        End Using
    End Sub

    ' The fields of the text and of the headers show the document's values again.
    <Fact>
    Public Sub UpdateFieldsReachesEveryStory()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Text:a")
            d.Variables.Add("Course", "Safety")
            d.Fields.Add(d.Range(0, 0), -1, "DOCVARIABLE Course")
            d.Fields.Add(d.Sections(1).Headers(1).Range, -1, "DOCVARIABLE Course")
            host.Click("ClkUpdateAllFields")
            Assert.Equal("Safety", d.Fields(1).Result.Text)
            Assert.Equal("Safety", d.Sections(1).Headers(1).Range.Fields(1).Result.Text)
        End Using
    End Sub
    ' The modules and lessons of a guide built from the ribbon, with their times spread over the
    ' day, go into the audit data and the Training at a Glance table; a day that ends when it starts
    ' is refused without an error.
    <Fact>
    Public Sub AgendaWritesTheLessonTimesAndRefusesAnEmptyDay()
        Using host = StartHost()
            Dim d = BuiltGuide(host)
            host.AnswerMessages(DialogResult.Yes)
            host.WhenShown(Of frmTiming)(Sub(f)
                                             Dim tree = f.TreeView2.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & ": " & String.Join(", ", n.Nodes.Cast(Of TreeNode).Select(Function(l) l.Text)))
                                             Assert.Equal({"Hazards: Hazards 1 (90 minutes), Hazards 2 (45 minutes)", "Reporting: Reporting 1 (120 minutes), Reporting 2 (75 minutes)"}, tree)
                                             Later(f, Sub()
                                                 f.Button_Audit.PerformClick()
                                                 f.Button_Agenda.PerformClick()
                                                 f.DateTimePicker2.Value = f.DateTimePicker1.Value
                                                 f.Button_Refresh.PerformClick()
                                                 Assert.Equal(Res("cMsg_InvalidSelection"), f.MsgText.Text)
                                                 f.Close()
                                             End Sub)
                                         End Sub)
            host.Click("ClkAgendaTiming")
            Assert.Equal("330", Var(d, "AUDIT_Minutes"))
            Dim rows = Items(d.Bookmarks("TrainingAtAGlance").Range.Tables(1).Rows).Select(Function(r) CStr(r.Range.Text).Replace(ChrW(13), "").Replace(ChrW(7), "|")).ToArray()
            Dim t = Function(h As Integer, m As Integer) New Date(2016, 3, 1, h, m, 0).ToShortTimeString()
            Assert.Equal({"Hazards|||", "Hazards 1|" & t(8, 30) & " - " & t(10, 0) & "||", "Hazards 2|" & t(10, 0) & " - " & t(10, 45) & "||",
                          "Reporting|||", "Reporting 1|" & t(10, 45) & " - " & t(12, 45) & "||", "Reporting 2|" & t(12, 45) & " - " & t(14, 0) & "||"}, rows.Skip(1))
            Assert.Equal(Res("frmTiming_TAG_Message"), host.Messages.Last())
        End Using
    End Sub

    ' From the ribbon, a ticked block type's rows (the row holding the icon) are hidden, and
    ' shown again when it is unticked; the lesson's other rows stay.
    <Fact>
    Public Sub ShowHideHidesTheBlocksOfATickedType()
        Using host = StartHost()
            Dim d = Guide(host)
            host.WhenShown(Of frmNewLesson)(Sub(f) f.OK_Button.PerformClick())
            host.Click("ClkNewLesson")
            Assert.Equal("Show/Hide Blocks", host.Label("ClkShowHide"))
            Dim hidden = Function() Items(d.InlineShapes).Select(Function(s) CStr(s.Range.Style.NameLocal) & ":" & CInt(s.Range.Rows(1).Range.Font.Hidden)).ToArray()
            For Each hide In {True, False}
                host.WhenShown(Of frmShowHide)(Sub(f)
                                                   f.HiddenBlocks.SetItemChecked(f.HiddenBlocks.Items.IndexOf("Objective"), hide)
                                                   f.OK_Button.PerformClick()
                                               End Sub)
                host.Click("ClkShowHide")
                Assert.Equal({"zLGPIconObjective:" & If(hide, -1, 0), "zLGPIconLessonTime:0"}, hidden())
            Next
        End Using
    End Sub

    ' The paragraphs in the ticked answer style are removed.
    <Fact>
    Public Sub RemoveAnswersRemovesTheAnswerParagraphs()
        Using host = StartHost()
            Dim d = Doc(host, "LGP Number 3:answer one", "LGP Text:question", "LGP Number 3:answer two")
            host.WhenShown(Of frmRemoveAnswers)(Sub(f)
                                                    f.Style1_Checked.Checked = True
                                                    f.Remove_Content.Checked = True
                                                    f.OK_Button.PerformClick()
                                                End Sub)
            host.Click("ClkRemove")
            Assert.Equal("question", CStr(d.Content.Text).Trim(ChrW(13)))
        End Using
    End Sub
End Class
