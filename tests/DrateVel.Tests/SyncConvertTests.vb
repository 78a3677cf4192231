' Syncing guides, converting a document, swapping block types, the eLearning import.
Public Class SyncConvertTests

    ''' <summary>
    ''' Word cell text ends with a paragraph mark (13) and an end-of-cell mark (7), so both are
    ''' trimmed to compare plain text. Table t is 1-based, and cell 2 of row 1 is the content cell
    ''' next to the icon cell.
    ''' </summary>
    Private Shared Function CellText(host As WordHost, doc As Object, t As Integer) As String
        Return host.OnUi(Function() CStr(doc.Tables(t).Rows(1).Cells(2).Range.Text).TrimEnd(ChrW(13), ChrW(7)))
    End Function

    ' Picks the two guides in the source/destination dialog.
    Private Shared Sub PickGuides(f As frmSyncPG, source As String, dest As String)
        ' The one list box serves both choices, so each selection must be made just before its
        ' Select button is clicked; swapping the order would pick the same item for source and
        ' destination.
        f.ListBox1.SelectedItem = source
        f.SelectSource.PerformClick()
        f.ListBox1.SelectedItem = dest
        f.SelectDest.PerformClick()
        f.OK_Button.PerformClick()
    End Sub

    ' The ticked block's content goes from the leader guide to the participant guide.
    <Fact>
    Public Sub SyncCopiesABlockFromTheLeaderToTheParticipantGuide()
        Using host = StartHost()
            Dim lg = OpenGuide(host, Block("zLGPIconKeyPoints", "New point"), DocVar("LGProDoc", "1"))
            Dim pg = OpenGuide(host, Block("zLGPIconKeyPoints", "Old point"), DocVar("PGProDoc", "1"))
            ' Handlers are registered before the Click that opens the dialogs, since the dialogs
            ' only appear during host.Click.
            host.WhenShown(Of frmSync)(Sub(f)
                                           ' The item is found by its displayed name, so a renamed
                                           ' list entry makes IndexOf return -1 and the tick
                                           ' fails.
                                           f.SyncContent.SetItemChecked(f.SyncContent.Items.IndexOf("Key Points"), True)
                                           Later(f, AddressOf f.OK_Button.PerformClick)
                                       End Sub)
            host.WhenShown(Of frmSyncPG)(Sub(f) PickGuides(f, lg.Name, pg.Name))
            host.Click("ClkSync")
            ' The participant guide's only block now holds the leader's text, which shows the copy
            ' direction.
            Assert.Equal("New point", CellText(host, pg, 1))
            ' Exactly one message is recorded, and it was answered with the default OK.
            Assert.Equal("The sync is complete.", Assert.Single(host.Messages))
        End Using
    End Sub

    ' With the preference on, a block's page reference is the page its source block is on,
    ' from a 2-column participant guide into a leader guide and from there into a 3-column one.
    <Fact>
    Public Sub SyncWritesTheSourcesPageNumbersBothWays()
        Using host = StartHost()
            ' This is a shared setting, so it stays on for any later test in the same run.
            ThisAddIn.uPrefSyncPageCol3 = True
            ' The table is a single row of three cells: the icon cell that carries the block
            ' style, the text, and a third cell whose "Old" is replaced by the page reference.
            Dim col3 = "<table><tr><tc><p style=""zLGPIconKeyPoints""/></tc><tc><p>Point</p></tc><tc><p>Old</p></tc></tr></table>"
            ' The empty break paragraphs push each block down a page, as the expected numbers
            ' show. One puts pg2's block on page 2, and two put lg's on page 3.
            Dim pg2 = OpenGuide(host, "<p><br/></p>" & Block("zLGPIconKeyPoints", "Point"), DocVar("PGProDoc", "1"))
            Dim lg = OpenGuide(host, "<p><br/></p><p><br/></p>" & col3, DocVar("LGProDoc", "1"))
            Dim pg3 = OpenGuide(host, col3, DocVar("PGProDoc", "1"))
            ' The pairs run in order, so lg is written before it becomes a source. Each pass
            ' registers fresh handlers for its own Click.
            For Each pair In {({pg2, lg}), ({lg, pg3})}
                host.WhenShown(Of frmSync)(Sub(f)
                                               f.SyncPageRefs.SetItemChecked(f.SyncPageRefs.Items.IndexOf("Key Points"), True)
                                               Later(f, AddressOf f.OK_Button.PerformClick)
                                           End Sub)
                host.WhenShown(Of frmSyncPG)(Sub(f) PickGuides(f, pair(0).Name, pair(1).Name))
                host.Click("ClkSync")
            Next
            ' lg receives the page of pg2's block (2), and pg3 receives the page of lg's block
            ' (3), read from row 1, column 3.
            Assert.Equal({"Page 2", "Page 3"}, host.OnUi(Function() {CStr(lg.Tables(1).Cell(1, 3).Range.Text), CStr(pg3.Tables(1).Cell(1, 3).Range.Text)}).Select(Function(t) t.TrimEnd(ChrW(13), ChrW(7))).ToArray())
        End Using
    End Sub

    ' Nothing ticked, the same guide twice, and block counts that differ each stop the sync.
    <Fact>
    Public Sub SyncStopsWithoutATickTheSameGuideOrCountsThatDiffer()
        Using host = StartHost()
            Dim lg = OpenGuide(host, Block("zLGPIconKeyPoints", "New point"), DocVar("LGProDoc", "1"))
            ' The destination has two blocks against the source's one, which triggers the count
            ' check.
            Dim pg = OpenGuide(host, Block("zLGPIconKeyPoints", "Old point") & Block("zLGPIconKeyPoints", "Other"), DocVar("PGProDoc", "1"))
            Dim noTick As String = Nothing, same As String = Nothing
            host.WhenShown(Of frmSync)(Sub(f)
                                           ' OK with no tick leaves the dialog open with its
                                           ' message shown, so the handler can tick and try again.
                                           f.OK_Button.PerformClick()
                                           noTick = f.MsgText.Text
                                           f.SyncContent.SetItemChecked(f.SyncContent.Items.IndexOf("Key Points"), True)
                                           Later(f, AddressOf f.OK_Button.PerformClick)
                                       End Sub)
            host.WhenShown(Of frmSyncPG)(Sub(f)
                                             ' Choosing the same guide twice is refused inside the
                                             ' dialog, which then takes a valid pair.
                                             PickGuides(f, lg.Name, lg.Name)
                                             same = f.MsgText.Text
                                             PickGuides(f, lg.Name, pg.Name)
                                         End Sub)
            ' Cancel replaces the default OK, so the count warning stops the sync instead of
            ' letting it proceed.
            host.AnswerMessages(DialogResult.Cancel)
            host.Click("ClkSync")
            Assert.Equal("Nothing is selected.", noTick)
            Assert.Equal("The source and destination documents must be different.", same)
            ' The destination text is unchanged because the cancelled warning stopped the copy.
            Assert.Equal("Old point", CellText(host, pg, 1))
            Assert.Contains("Blocks in the destination document: 2", Assert.Single(host.Messages))
        End Using
    End Sub

    ' A foreign document loses its cover, headers, breaks and text box, and its Word styles
    ' become the product's.
    <Fact>
    Public Sub ConvertGivesAForeignDocumentTheProductStyles()
        Using host = StartHost()
            ' The first section holds the cover and the second holds a primary header, a text box
            ' and the body.
            Dim doc = OpenGuide(host, "<section><p style=""Title"">Cover page</p></section><section><header type=""primary""><p>Head</p></header>" &
                                "<p style=""Heading 1"">Intro</p><shape kind=""textbox""><p>Boxed</p></shape><p style=""Heading 2"">First lesson</p><p>Body</p></section>")
            host.WhenShown(Of frmConvert)(Sub(f)
                                              f.CheckBox_Cover.Checked = True
                                              Later(f, AddressOf f.Button_Run.PerformClick)
                                          End Sub)
            ' Cancelling the follow-up dialog ends the run after the conversion itself.
            host.WhenShown(Of frmAttachFormat)(Sub(f) f.Cancel_Button.PerformClick())
            host.Click("ClkConversion")
            ' Paras yields "style|text" entries. The text box's text stays in place between the
            ' headings as ordinary text.
            Assert.Equal({"LGP Module Name|Intro", "LGP Text|Boxed", "LGP Lesson Name|First lesson", "LGP Text|Body"}, Paras(host, doc).ToArray())
            Assert.Equal(0, host.OnUi(Function() CInt(doc.Shapes.Count)))
            ' Headers(1) is the primary header, which is emptied but still holds its paragraph
            ' mark.
            Assert.Equal("", host.OnUi(Function() CStr(doc.Sections(1).Headers(1).Range.Text).Trim(ChrW(13))))
        End Using
    End Sub

    ' With the cursor in a block's icon cell, the swap restyles that block alone.
    <Fact>
    Public Sub SwapRestylesTheChosenBlock()
        Using host = StartHost()
            Dim doc = OpenGuide(host, Block("zLGPIconKeyPoints", "One") & Block("zLGPIconKeyPoints", "Two"))
            ' Placing the cursor in the first block's icon cell marks that block as the one to
            ' change.
            host.OnUi(Sub() doc.Tables(1).Rows(1).Cells(1).Range.Characters(1).Select())
            host.WhenShown(Of frmConvertSwap)(Sub(f)
                                                  f.ComboBox_Replace.SelectedItem = "zLGPIconQA"
                                                  f.Button_Run.PerformClick()
                                                  ' Run is clicked at once, while Close waits until
                                                  ' the handler has returned.
                                                  Later(f, AddressOf f.Button_Close.PerformClick)
                                              End Sub)
            host.Click("ClkSwap")
            ' The second block keeps its style, which shows the swap touched only the selected
            ' one.
            Assert.Equal({"zLGPIconQA", "zLGPIconKeyPoints"}, host.OnUi(Function() {CStr(doc.Tables(1).Rows(1).Cells(1).Range.Style.NameLocal), CStr(doc.Tables(2).Rows(1).Cells(1).Range.Style.NameLocal)}))
        End Using
    End Sub

    ' The import works on a copy without its cover, tables, text boxes and floating shapes,
    ' captions keep their style when asked, and the guide's names become Word headings.
    <Fact>
    Public Sub ImportPreparesAFlatCopyWithHeadings()
        Using host = StartHost()
            Dim doc = OpenGuide(host, "<section><p style=""Title"">Cover</p></section><section><p style=""LGP Module Name"">Module A<br/></p><p style=""LGP Lesson Name"">Lesson 1</p>" &
                                Block("zLGPIconKeyPoints", "Point") & "<shape kind=""textbox""><p>Boxed</p></shape><shape file=""a.png""/><p style=""Caption"">Figure 1</p><p style=""LGP Title"">Steps</p></section>")
            host.WhenShown(Of frmArticulate)(Sub(f)
                                                 f.CheckBox_Cover.Checked = True
                                                 f.CheckBox_Caption.Checked = True
                                                 ' Run is clicked directly, and the import leaves its
                                                 ' copy as the active document.
                                                 f.Button_Run.PerformClick()
                                             End Sub)
            host.Click("ClkArticulate")
            Dim copy = host.Word.ActiveDocument
            Assert.NotSame(doc, copy)
            ' Entries ending in "|" are empty paragraphs and are filtered out. LGP Title maps to
            ' Heading 3, and the block and text box become plain LGP Text.
            Assert.Equal({"Heading 1|Module A", "Heading 2|Lesson 1", "LGP Text|Point", "LGP Text|Boxed", "Caption|" & ChrW(1) & "Figure 1", "Heading 3|Steps"}, Paras(host, copy).Where(Function(p) Not p.EndsWith("|")).ToArray())
            ' One inline shape is expected, where the document had the a.png shape, while tables
            ' and floating shapes are gone.
            Assert.Equal({0, 0, 1}, host.OnUi(Function() {CInt(copy.Tables.Count), CInt(copy.Shapes.Count), CInt(copy.InlineShapes.Count)}))
            ' The source document still starts with its cover, showing that only the copy was
            ' altered.
            Assert.Equal("Title|Cover", Paras(host, doc)(0))
        End Using
    End Sub

End Class
