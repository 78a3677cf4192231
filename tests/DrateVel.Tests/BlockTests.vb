Imports System.Reflection

' Guides on the product template, and clicks on the controls of the add-in's panes.
Public Module Guides
    Public Function NewGuide(host As WordHost, Optional layout As String = "2", Optional block As String = "3") As Object
        Ribbon1.FirstTimeRibbonClick = False
        Dim doc = host.Word.Documents.Add(Template:=ThisAddIn.UserTemplates & ThisAddIn.ProductTemplate)
        doc.Variables.Add("docLayout", layout)
        doc.Variables.Add("docBlock", block)
        Return doc
    End Function

    Public Function Pane(Of T As Control)(host As WordHost) As T
        Return host.Panes.Select(Function(p) p.Control).OfType(Of T)().Single()
    End Function

    Public Sub ClickOn(host As WordHost, c As Control)
        host.OnUi(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty}))
    End Sub

    ' A range's text without paragraph and cell marks.
    Public Function Txt(rng As Object) As String
        Return CStr(rng.Text).Replace(ChrW(7), "").Replace(ChrW(1), "").Trim(ChrW(13))
    End Function

    Public Function StyleOf(rng As Object) As String
        Return rng.Paragraphs(1).Style.NameLocal
    End Function
End Module

Public Class BlockTests
    ' The ILT pane toggles from the ribbon; a slot inserts its block (icon, headlines, selection in
    ' the content cell), an unused slot inserts nothing.
    <Fact>
    Public Sub IltPaneSlotInsertsItsBlock()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkGoToILTBlocks")
            Dim cb = Pane(Of ContentBlockControl)(host)
            ClickOn(host, cb.Pic26File)
            Assert.Equal(0, doc.Tables.Count)
            ClickOn(host, cb.Pic03File)
            Dim row = doc.Tables(1).Rows(1)
            Assert.Equal("zLGPIconQA", StyleOf(row.Cells(1).Range))
            Assert.Equal(1, row.Cells(1).Range.InlineShapes.Count)
            Assert.Equal("Questions", Txt(row.Cells(2).Range.Paragraphs(1).Range))
            Assert.Equal("Answers", Txt(row.Cells(3).Range.Paragraphs(1).Range))
            Assert.Equal(2, host.Word.Selection.Cells(1).ColumnIndex)
            Assert.Empty(host.Messages)
            host.Click("ClkGoToILTBlocks")
            Assert.Empty(host.Panes)
        End Using
    End Sub

    ' The style of the block that a slot of the pane the ribbon button id opens inserts in a new guide.
    Private Shared Function SlotBlock(id As String, slot As Func(Of WordHost, Control)) As String
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click(id)
            ClickOn(host, slot(host))
            Return StyleOf(doc.Tables(1).Cell(1, 1).Range)
        End Using
    End Function

    ' A VILT pane slot inserts its block.
    <Fact>
    Public Sub ViltPaneSlotInsertsItsBlock()
        Assert.Equal("zLGPIconChat", SlotBlock("ClkGoToVILTBlock", Function(host) Pane(Of ContentVILTControl)(host).Pic02File))
    End Sub

    ' A custom pane slot inserts its block.
    <Fact>
    Public Sub CustomPaneSlotInsertsItsBlock()
        Assert.Equal("zLGPIconC1", SlotBlock("ClkGoToCustom", Function(host) Pane(Of CustomControl)(host).Pic01File))
    End Sub

    ' A block button inserts the block its INIs name, with column 3's shading, title style and headline.
    <Fact>
    Public Sub BlockButtonInsertsItsBlock()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkKeyPoints")
            Dim row = doc.Tables(1).Rows(1)
            Assert.Equal("zLGPIconKeyPoints", StyleOf(row.Cells(1).Range))
            Assert.Equal("Key Points", Txt(row.Cells(2).Range.Paragraphs(1).Range))
            Assert.Equal(14348258, row.Cells(3).Shading.BackgroundPatternColor)
            Assert.Equal("Notes", Txt(row.Cells(3).Range.Paragraphs(1).Range))
            Assert.Equal("LGP Title", StyleOf(row.Cells(3).Range))
            ' Every block button the ribbon shows inserts a block of its own.
            Dim xml = XDocument.Parse(New Ribbon1().GetCustomUI("Microsoft.Word.Document"))
            Dim ids = xml.Descendants().Where(Function(e) CStr(e.Attribute("onAction")) = "ClkBlock").Select(Function(e) CStr(e.Attribute("id"))).Where(AddressOf host.IsVisible).ToList()
            For Each id In ids
                doc.Content.Paragraphs.Last.Range.Select()
                host.Click(id)
                Assert.True(ids.IndexOf(id) + 2 = doc.Tables.Count, id)
                Assert.StartsWith("zLGPIcon", StyleOf(doc.Tables(doc.Tables.Count).Cell(1, 1).Range))
            Next
            Assert.Empty(host.Messages)
        End Using
    End Sub

    ' Block widths follow the document's layout, its block cells and its width variables.
    <Fact>
    Public Sub BlockWidthsFollowTheLayout()
        Using host = StartHost()
            Dim widths = Function(layout As String, block As String)
                             Dim doc = NewGuide(host, layout, block)
                             doc.Variables.Add("Cell2Width", "3.5")
                             host.Click("ClkObjective")
                             Return String.Join(" ", CType(doc.Tables(1).Rows(1).Cells, IEnumerable).Cast(Of Object).Select(Function(c) CStr(c.Width)))
                         End Function
            Assert.Equal("86.4 252", widths("1", "2"))
            Assert.Equal("86.4 252 151.2", widths("2", "3"))
            Assert.Equal("86.4 252 194.4", widths("3", "3"))
            Assert.Equal("86.4 288", widths("3", "2"))
            Assert.Empty(host.Messages)
        End Using
    End Sub

    ' A table block has its columns, its title and a heading row, inside a block row whose icon
    ' names it.
    <Fact>
    Public Sub TableBlockHasItsColumnsAndTitle()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("Clk3Column")
            Dim inner = host.Word.Selection.Tables(1)
            Assert.Equal(3, inner.Columns.Count)
            Assert.Equal("3-Column Table", inner.Title)
            Assert.True(CBool(inner.Rows(1).HeadingFormat))
            Assert.Equal("zLGPIcon3ColumnTbl", StyleOf(doc.Tables(1).Cell(1, 1).Range))
            Assert.Equal(36, doc.Tables(1).Cell(1, 1).Width)
            Assert.Equal("Icon for 3-Column Table", doc.Tables(1).Cell(1, 1).Range.InlineShapes(1).AlternativeText)
            ' Next 3-Column Table goes to it, and Hide icons hides its icon.
            doc.Range(0, 0).Select()
            host.Click("ClkNext3Column")
            Assert.Equal("zLGPIcon3ColumnTbl", StyleOf(host.Word.Selection.Range))
            host.Click("ClkPGPHideIcons")
            Assert.NotEqual(0, CInt(doc.InlineShapes(1).Range.Font.Hidden))
        End Using
    End Sub

    ' On a document that is not a guide, a table button shows its message and changes nothing
    ' else: a table above the cursor keeps its title, and with no table there nothing fails.
    <Fact>
    Public Sub TableButtonOnAPlainDocumentOnlyReportsIt()
        Using host = StartHost()
            Dim guide = NewGuide(host)
            host.Click("ClkQA")
            Dim plain = host.NewDocument()
            plain.Content.FormattedText = guide.Tables(1).Range.FormattedText
            plain.Content.Paragraphs.Last.Range.Select()
            host.Click("Clk2Column")
            Assert.Equal(1, plain.Tables.Count)
            Assert.Equal("", CStr(plain.Tables(1).Title))
            host.NewDocument()
            host.Click("Clk4Column")
            Assert.Equal(2, host.Messages.Count)
            Assert.All(host.Messages, Sub(m) Assert.StartsWith("The block could not be inserted.", m))
        End Using
    End Sub

    ' A row is added below the current one and deleted again; outside a table nothing is deleted.
    <Fact>
    Public Sub TableRowsAreAddedAndDeletedOnlyInATable()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("Clk2Column")
            Dim inner = host.Word.Selection.Tables(1)
            host.Click("ClkInsertTblRow")
            Assert.Equal(3, inner.Rows.Count)
            host.Click("ClkDeleteRow")
            Assert.Equal(2, inner.Rows.Count)
            doc.Content.Paragraphs.Last.Range.Select()
            host.Click("ClkDeleteRow")
            Assert.Equal(2, inner.Rows.Count)
            Assert.Equal("Please place the cursor in a table first.", host.Messages.Single())
        End Using
    End Sub

    ' Bundle 1's button reads as assigned and inserts its blocks in order; a bundle with empty
    ' keys inserts nothing.
    <Fact>
    Public Sub BundleInsertsItsBlocksInOrder()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkBundle2")
            Assert.Equal(0, doc.Tables.Count)
            Assert.Equal("Sequence Assigned", host.Label("ClkBundle1"))
            Assert.Equal("Inserts sequence: Objective|Key Points|Q & A", host.Tooltip("ClkBundle1"))
            host.Click("ClkBundle1")
            Dim styles = Enumerable.Range(1, doc.Tables.Count).Select(Function(i) StyleOf(doc.Tables(i).Cell(1, 1).Range))
            Assert.Equal({"zLGPIconObjective", "zLGPIconKeyPoints", "zLGPIconQA"}, styles)
        End Using
    End Sub

    ' The chosen pictures go into a new picture block, or into a one-cell container.
    <Fact>
    Public Sub PicturesGoIntoABlockOrAContainer()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            Dim pic As String = ThisAddIn.LGPUserMYIcons & "MyCue.png"
            Microsoft.Office.Core.FileDialog.PresetAnswer = {pic}
            host.Click("ClkPicBlock")
            Assert.Equal("zLGPIconPicHolder", StyleOf(doc.Tables(1).Cell(1, 1).Range))
            Assert.Equal("MyCue.png ", doc.Tables(1).Cell(1, 2).Range.InlineShapes(1).Title)
            doc.Content.Paragraphs.Last.Range.Select()
            Microsoft.Office.Core.FileDialog.PresetAnswer = {pic, pic}
            host.Click("ClkPicWide")
            Assert.Equal(1, doc.Tables(2).Range.Cells.Count)
            Assert.Equal(2, doc.Tables(2).Range.InlineShapes.Count)
        End Using
    End Sub
End Class
