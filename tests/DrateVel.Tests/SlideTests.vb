' Slides, pictures, resizing and the design outline, on presentations the tests write.
Public Class SlideTests
    Implements IDisposable

    ' A presentation of 960 x 540 pt slides (or the size given) with these notes, one slide each.
    Private Shared Function Presentation(notes As String(), Optional size As String = "960"" height=""540") As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pptx")
        IO.File.WriteAllText(path, "<presentation width=""" & size & """>" &
            String.Concat(notes.Select(Function(n, i) "<slide><title>Slide " & (i + 1) & "</title><notes>" & n & "</notes></slide>")) & "</presentation>")
        Return path
    End Function

    Private Shared Function Picture() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "pic.png")
        Using bmp As New Drawing.Bitmap(40, 20)
            bmp.Save(path, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    ' Add or Replace Slides through their ribbon buttons: the presentation is picked, chosen in the
    ' presentation list, and the slide dialog is set and confirmed.
    Private Shared Sub RunSlides(Of TForm As Form)(host As WordHost, id As String, ppt As String, setup As Action(Of TForm))
        Microsoft.Office.Core.FileDialog.PresetAnswer = {ppt}
        host.WhenShown(Of frmPPTOpen)(Sub(f)
                                          f.ListBox1.SelectedIndex = 0
                                          f.OK_Button.PerformClick()
                                      End Sub)
        host.WhenShown(Of TForm)(setup)
        host.Click(id)
    End Sub

    Private Shared Function Ratio(shp As Object) As Double
        Return Math.Round(shp.Height / shp.Width, 4)
    End Function

    ' PowerPoint runs once per test process: each test leaves it closed.
    Public Sub Dispose() Implements IDisposable.Dispose
        Call New Microsoft.Office.Interop.PowerPoint.Application().Quit()
    End Sub

    ' Each slide becomes a slide block with its picture in column 2 and its notes, formatted,
    ' in a new row beneath or in column 3; the choices are kept in the document.
    <Fact>
    Public Sub AddSlidesPutsPicturesAndNotesInSlideBlocks()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            RunSlides(Of frmPPTAdd)(host, "ClkImportSlides", Presentation({"SAY: Welcome.", "ASK: Why?", "DO: Practise."}), Sub(f) f.OK_Button.PerformClick())
            Assert.Equal(3, doc.Tables.Count)
            For i = 1 To 3
                Assert.Equal("Slide" & i, doc.Tables(i).Cell(1, 2).Range.InlineShapes(1).Title)
            Next
            Dim notes = doc.Tables(2).Cell(2, 2).Range
            Assert.Equal("ASK: Why?", Txt(notes))
            Assert.True(CBool(notes.Characters(1).Font.Bold))
            Assert.False(CBool(notes.Characters(6).Font.Bold))
            Assert.Equal("1", getDocVar("noteLocation", doc))
            Assert.Equal("PNG", getDocVar("SlideFormat", doc))

            Dim more = Presentation({"SAY: More."})
            Call New Microsoft.Office.Interop.PowerPoint.Application().Quit()
            doc.TrackRevisions = True
            RunSlides(Of frmPPTAdd)(host, "ClkImportSlides", more, Sub(f)
                                                                         f.NotesInCol3.Checked = True
                                                                         f.OK_Button.PerformClick()
                                                                         host.Word.Documents.Add()
                                                                     End Sub)
            Assert.Equal(1, doc.Tables(4).Rows.Count)
            Assert.Equal("SAY: More.", Txt(doc.Tables(4).Cell(1, 3).Range.Paragraphs.Last.Range))
            Assert.Equal("3", getDocVar("noteLocation", doc))
            ' Tracking comes back on the guide, though another document is active by then.
            Assert.True(doc.TrackRevisions)
        End Using
    End Sub

    ' A cancelled presentation picker imports nothing and opens no slide dialog.
    <Fact>
    Public Sub CancelledPickerImportsNothing()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            Microsoft.Office.Core.FileDialog.PresetAnswer = {}
            host.Click("ClkImportSlides")
            Assert.Equal(0, doc.Tables.Count)
        End Using
    End Sub

    ' The chosen slides' pictures are replaced by the new export (here 4:3 instead of 16:9),
    ' at their width; with Selected slides and none ticked nothing is replaced.
    <Fact>
    Public Sub ReplaceSlidesReplacesTheChosenPictures()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            Dim ppt = Presentation({"One", "Two"})
            RunSlides(Of frmPPTAdd)(host, "ClkImportSlides", ppt, Sub(f)
                                                                        f.NoNotes.Checked = True
                                                                        f.OK_Button.PerformClick()
                                                                    End Sub)
            Dim width = doc.Tables(2).Cell(1, 2).Range.InlineShapes(1).Width
            Call New Microsoft.Office.Interop.PowerPoint.Application().Quit()
            IO.File.WriteAllText(ppt, IO.File.ReadAllText(ppt).Replace("960", "720"))
            Dim unticked As String = Nothing
            host.AnswerMessages(DialogResult.Yes)
            doc.TrackRevisions = True
            RunSlides(Of frmPPTReplace)(host, "ClkReplaceSlides", ppt, Sub(f)
                                                                             f.SelectedSlides.Checked = True
                                                                             f.OK_Button.PerformClick()
                                                                             unticked = f.MsgText.Text
                                                                             f.SlideList.SetItemChecked(1, True)
                                                                             Later(f, Sub()
                                                                                          f.OK_Button.PerformClick()
                                                                                          host.Word.Documents.Add()
                                                                                      End Sub)
                                                                         End Sub)
            Assert.True(doc.TrackRevisions)
            Assert.Equal(DrateVel.My.Resources.Resources.frmSync_NothingSelected, unticked)
            Assert.Equal(0.5625, Ratio(doc.Tables(1).Cell(1, 2).Range.InlineShapes(1)))
            Dim replaced = doc.Tables(2).Cell(1, 2).Range.InlineShapes(1)
            Assert.Equal(0.75, Ratio(replaced))
            Assert.Equal(width, replaced.Width)
            Assert.Equal("Slide2", replaced.Title)
        End Using
    End Sub

    ' One picture at the cursor, titled with its file name; a cancelled picker inserts none.
    <Fact>
    Public Sub InsertPicPutsAPictureAtTheCursor()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.AnswerMessages(DialogResult.Yes)
            Microsoft.Office.Core.FileDialog.PresetAnswer = {}
            host.Click("ClkImportPics")
            Assert.Equal(0, doc.InlineShapes.Count)
            Microsoft.Office.Core.FileDialog.PresetAnswer = {Picture()}
            host.Click("ClkImportPics")
            Assert.Equal("pic.png ", doc.InlineShapes(1).Title)
        End Using
    End Sub

    ' Pictures are inserted scaled to a width and captioned below or above with their name;
    ' content selected in a plain document is copied in, in the guide's styles.
    <Fact>
    Public Sub InsertPicturesScalesCaptionsAndCopiesFromADocument()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            Dim src = IO.Path.Combine(IO.Path.GetTempPath(), "source.docx")
            IO.File.WriteAllText(src, "<document><body><p style=""Heading 1"">Copied text</p></body></document>")
            For Each position In {"Below Center", "Above Center"}
                host.WhenShown(Of frmInsertImages)(Sub(f)
                                                       f.Scale_Width.Checked = True
                                                       f.Scale_Amount.Text = "2"
                                                       f.Caption_Insert.Checked = True
                                                       f.Caption_Label.Text = "Figure"
                                                       f.Caption_Position.Text = position
                                                       f.Caption_Title.Checked = True
                                                       Microsoft.Office.Core.FileDialog.PresetAnswer = {Picture()}
                                                       f.OK_Button.PerformClick()
                                                   End Sub)
                host.Click("ClkInsertPics")
            Next
            Assert.Equal(144, doc.InlineShapes(1).Width)
            Dim styled = Function(style As String) Items(doc.Paragraphs).Where(Function(p) p.Style.NameLocal = style).Select(Function(p) CStr(p.Range.Text).TrimEnd(ChrW(13))).ToArray()
            Assert.Equal({"Figure 1: pic", "Figure 2: pic"}, styled("Caption").Where(Function(t) t.Contains("Figure")))
            ' With a wrapping default, a captioned picture's table is as wide as the pixels asked for.
            host.Word.Options.PictureWrapType = 0
            host.WhenShown(Of frmInsertImages)(Sub(f)
                                                   f.Scale_Width.Checked = True
                                                   f.Scale_Pixels.Checked = True
                                                   f.Scale_Amount.Text = "300"
                                                   f.Caption_Insert.Checked = True
                                                   Microsoft.Office.Core.FileDialog.PresetAnswer = {Picture()}
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.Click("ClkInsertPics")
            host.Word.Options.PictureWrapType = 7
            Assert.Equal(host.Word.PixelsToPoints(300) + 10, CSng(doc.InlineShapes(3).Range.Tables(1).Columns(1).Width))

            host.WhenShown(Of frmInsertImages)(Sub(f)
                                                   f.Selected_Document.Checked = True
                                                   Microsoft.Office.Core.FileDialog.PresetAnswer = {src}
                                                   f.OK_Button.PerformClick()
                                                   host.Word.ActiveDocument.Content.Select()
                                                   f.Button_InsertObject.PerformClick()
                                                   f.Cancel_Button.PerformClick()
                                               End Sub)
            host.Click("ClkInsertPics")
            Assert.Equal({"Copied text"}, styled("LGP Module Name"))
        End Using
    End Sub

    ' Slide and picture-block pictures are resized by percent; a marked run with nothing
    ' marked says so; a picture is marked and the marks removed.
    <Fact>
    Public Sub ResizeScalesSlidePicturesByPercent()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            RunSlides(Of frmPPTAdd)(host, "ClkImportSlides", Presentation({"One"}), Sub(a) a.OK_Button.PerformClick())
            Dim pic = doc.Tables(1).Cell(1, 2).Range.InlineShapes(1)
            Dim scale As Single = pic.ScaleWidth
            host.OnUi(Sub() doc.Content.Paragraphs.Last.Range.Select())
            Microsoft.Office.Core.FileDialog.PresetAnswer = {Picture()}
            host.Click("ClkPicBlock")
            Dim blockPic = doc.Tables(2).Cell(1, 2).Range.InlineShapes(1)
            Dim blockScale As Single = blockPic.ScaleWidth
            host.Click("ClkResizeSlides")
            Dim f = host.OnUi(Function() Application.OpenForms.OfType(Of frmResizeNew)().Single())
            host.OnUi(Sub()
                          f.Adj_Marked.Checked = True
                          f.OK_Button.PerformClick()
                      End Sub)
            Assert.Equal(DrateVel.My.Resources.Resources.err_NoMarkedSelections, host.OnUi(Function() f.MsgText.Text))
            host.OnUi(Sub()
                          f.Adj_All.Checked = True
                          f.bothImages.Checked = True
                          f.Percent_Amount.Text = "50"
                          f.OK_Button.PerformClick()
                      End Sub)
            Assert.Equal(scale / 2, pic.ScaleWidth, 2)
            Assert.Equal(blockScale / 2, blockPic.ScaleWidth, 2)
            host.OnUi(Sub()
                          pic.Select()
                          f.Adj_Marked.Checked = True
                          f.Mark_Button.PerformClick()
                      End Sub)
            Assert.StartsWith("LGProResize", doc.Bookmarks(1).Name)
            host.OnUi(Sub()
                          f.Remove_Button.PerformClick()
                          f.Close()
                      End Sub)
            Assert.Equal(0, doc.Bookmarks.Count)
        End Using
    End Sub

    ' An outline from a template is saved as a custom one and read back; OK hands it over
    ' with its module and lesson flags. The grid form hands over the same outline.
    <Fact>
    Public Sub DesignOutlineIsSavedAndReadBack()
        Using host = StartHost()
            NewGuide(host)
            Dim saved As String = Nothing, readBack As String = Nothing
            host.WhenShown(Of frmDesignGuide)(Sub(f)
                                                  f.D2_Button.Checked = True
                                                  saved = f.StructureBox.Text
                                                  Later(f, Sub()
                                                               SaveOutline(host, f, "Mine")
                                                               readBack = ReadOutline(f, ThisAddIn.LGPUserInterface & "MY\Mine.txt")
                                                               f.OK_Button.PerformClick()
                                                           End Sub)
                                              End Sub)
            host.Click("ClkDesign")
            Assert.Equal(saved, readBack)
            ' Start's fields are read on the UI thread: Mono may set up the module when a method naming them is compiled.
            Assert.Equal({"5", "Module 1", "M", "Introduction", "", "10"}, host.OnUi(Function() {CStr(dtMLCnt), dtOutline(0, 0), dtOutline(0, 1), dtOutline(1, 0), dtOutline(1, 1), dtObj(1, 0)}))

            ShowGridOutline(host, Sub(f)
                                      f.D2_Button.Checked = True
                                      f.OK_Button.PerformClick()
                                  End Sub)
            Assert.Equal({"Introduction", "10", "L"}, host.OnUi(Function() {dtOutline(1, 0), dtObj(1, 0), dtObj(1, 1)}))
        End Using
    End Sub

    ' Shows the grid outline form (nothing on the ribbon opens it) and runs steps in it.
    Private Shared Sub ShowGridOutline(host As WordHost, steps As Action(Of frmDesignGuide2))
        host.WhenShown(Of frmDesignGuide2)(steps)
        host.OnUi(Sub()
                      Using dg As New frmDesignGuide2()
                          dg.ShowDialog()
                      End Using
                  End Sub)
    End Sub

    ' Saves the outline as a custom template, answering the name box with name.
    Private Shared Sub SaveOutline(host As WordHost, f As frmDesignGuide, name As String)
        host.WhenShown(Of Form)(Sub(box)
                                    box.Controls.OfType(Of TextBox)().Single().Text = name
                                    box.AcceptButton.PerformClick()
                                End Sub)
        ClickOn(host, f.LGProSave)
    End Sub

    ' Reads the custom template at path into the outline boxes and returns the outline.
    Private Shared Function ReadOutline(f As frmDesignGuide, path As String) As String
        Microsoft.Office.Core.FileDialog.PresetAnswer = {path}
        f.D6_Button.Checked = True
        Return f.StructureBox.Text
    End Function

    ' An empty row is reported by OK and left out by Save, a goal box of fewer lines stops Save,
    ' and a custom file's blank lines and rows without a "|" are read by both outline forms.
    <Fact>
    Public Sub DesignOutlineChecksItsRowsAndReadsLooseFiles()
        Using host = StartHost()
            NewGuide(host)
            Dim loose = ThisAddIn.LGPUserInterface & "MY\Loose.txt", blank = ThisAddIn.LGPUserInterface & "MY\Blank.txt"
            IO.File.WriteAllText(Setup.Native(loose), "01Intro|Goal" & vbCrLf & vbCrLf & "Welcome" & vbCrLf)
            Dim rows As Integer, okMsg As String = Nothing, saveMsg As String = Nothing, loaded As String = Nothing
            host.WhenShown(Of frmDesignGuide)(Sub(f)
                                                  f.D2_Button.Checked = True
                                                  rows = f.StructureBox.Lines.Count
                                                  f.StructureBox.Text &= vbCrLf
                                                  f.LO_Box.Text &= vbCrLf
                                                  f.OK_Button.PerformClick()
                                                  okMsg = f.MsgText.Text
                                                  Later(f, Sub()
                                                               SaveOutline(host, f, "Blank")
                                                               f.LO_Box.Text = "Goal"
                                                               ClickOn(host, f.LGProSave)
                                                               saveMsg = f.MsgText.Text
                                                               loaded = ReadOutline(f, loose)
                                                               f.Cancel_Button.PerformClick()
                                                           End Sub)
                                              End Sub)
            host.Click("ClkDesign")
            Assert.StartsWith("Module and Lesson formatting does not match", okMsg)
            Assert.Equal(rows, IO.File.ReadAllLines(Setup.Native(blank)).Length)
            Assert.StartsWith("The outlines do to not match", saveMsg)
            Assert.Equal("Intro" & vbCrLf & "    Welcome", loaded)

            Dim gridRows As List(Of String) = Nothing
            ShowGridOutline(host, Sub(f)
                                      Microsoft.Office.Core.FileDialog.PresetAnswer = {loose}
                                      f.D6_Button.Checked = True
                                      gridRows = f.Grid1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                                      f.Cancel_Button.PerformClick()
                                  End Sub)
            Assert.Equal({"Intro", "    Welcome"}, gridRows.Skip(gridRows.Count - 2))
        End Using
    End Sub
End Class
