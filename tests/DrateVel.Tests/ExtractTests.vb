' X5-X7: marking blocks, extracting cases and handouts, extracting a guide.
Public Class ExtractTests

    ' X5: a block mark covers the row at the cursor, a bracket mark the selected text; unmark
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

    ' X6: the ticked cases and handouts, and nothing else, go into a new document.
    <Fact>
    Public Sub CasesAndHandoutsGoToANewDocument()
        Using host = StartHost()
            Dim doc = OpenGuide(host, Block("zLGPIconCaseStudy", "The case") & Block("zLGPIconKeyPoints", "Point") & Block("zLGPIconHandouts", "The handout"))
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

End Class

''' <summary>
''' Guide documents for the tests, written in the Word stand-in's file format.
''' </summary>
Public Module GuideDocs

    ''' <summary>Writes a document with this body (and variables, and attached template) and opens it.</summary>
    Public Function OpenGuide(host As WordHost, body As String, Optional vars As String = "", Optional template As String = "") As Object
        Ribbon1.FirstTimeRibbonClick = False
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".docx")
        IO.File.WriteAllText(path, "<document" & If(template = "", "", " template=""" & template & """") &
                             "><variables>" & vars & "</variables><body>" & body & "</body></document>")
        Return host.Open(path)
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
