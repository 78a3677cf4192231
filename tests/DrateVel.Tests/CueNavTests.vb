Public Class CueNavTests
    ' A cue lands as its picture and text, without icons as text only, and a personal cue too; a
    ' bundle inserts its cues in order, an empty bundle nothing.
    <Fact>
    Public Sub CuesAndCueBundlesLandAtTheSelection()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkICuesDialog")
            Dim cues = Pane(Of ICues)(host)
            ClickOn(host, cues.Pic1)
            host.OnUi(Sub() cues.Check_CueIcons.Checked = False)
            ClickOn(host, cues.Pic19)
            Assert.Equal("Ask:Say:", Txt(doc.Content))
            Assert.Equal(1, doc.InlineShapes.Count)
            host.OnUi(Sub() cues.Check_CueIcons.Checked = True)
            ClickOn(host, cues.Bundle02)
            host.OnUi(Sub() cues.Button_Insert.PerformClick())
            ClickOn(host, cues.Bundle01)
            host.OnUi(Sub() cues.Button_Insert.PerformClick())
            host.OnUi(Sub()
                          cues.ListView1.Items(1).Focused = True
                          cues.ListView1.Items(1).Selected = True
                      End Sub)
            Assert.Equal("Ask:Say:Ask:Say:My cue:", Txt(doc.Content))
            Assert.Equal(4, doc.InlineShapes.Count)
            Assert.Empty(host.Messages)
        End Using
    End Sub

    ' The time marker writes "Time: n" into cell 1 of the slide block, over an earlier one; the
    ' pane's Close closes it.
    <Fact>
    Public Sub TimeMarkerGoesIntoTheSlideBlock()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkLCD")
            host.Click("ClkICuesDialog")
            Dim cues = Pane(Of ICues)(host)
            For Each minutes In {"5", "10"}
                host.OnUi(Sub() cues.TextBox_Minutes.Text = minutes)
                ClickOn(host, cues.Pic_Time)
            Next
            Dim cell = doc.Tables(1).Cell(1, 1).Range
            Assert.Equal(2, cell.Paragraphs.Count)
            Assert.Equal("Time: 10", Txt(cell.Paragraphs(2).Range))
            host.OnUi(Sub() cues.Close_Button.PerformClick())
            Assert.Empty(host.Panes)
        End Using
    End Sub

    ' Next Module selects the next module name, Repeat the one after; with none left the
    ' selection stays and the user is told. A block's Next uses the style its INI names; TAG
    ' refuses the active participant guide.
    <Fact>
    Public Sub NextModuleAndRepeatMoveToTheNextName()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkQA")
            doc.Content.InsertAfter("M1" & vbCr & "text" & vbCr & "M2" & vbCr & "end")
            doc.Paragraphs(doc.Paragraphs.Count - 3).Style = "LGP Module Name"
            doc.Paragraphs(doc.Paragraphs.Count - 1).Style = "LGP Module Name"
            doc.Range(0, 0).Select()
            host.Click("ClkNextModule")
            Assert.Equal("M1", Txt(host.Word.Selection.Range))
            host.Click("ClkNextRepeat")
            Assert.Equal("M2", Txt(host.Word.Selection.Range))
            host.Click("ClkNextRepeat")
            Assert.Equal("M2", Txt(host.Word.Selection.Range))
            Assert.Equal({"No more blocks of this type were found."}, host.Messages)
            doc.Range(0, 0).Select()
            host.Click("ClkNextTrainerNote")
            host.Click("ClkNextQA")
            Assert.Equal("zLGPIconQA", StyleOf(host.Word.Selection.Range))
            Assert.Equal(2, host.Messages.Count)
            NewGuide(host).Variables.Add("PGProDoc", "1")
            host.Click("ClkNextTAG")
            Assert.Equal("This guide has no Training at a Glance table.", host.Messages.Last())
        End Using
    End Sub

    ' The navigation pane lists the collection's blocks that have an icon; picking one jumps to
    ' the next block of its style. Closing it leaves the cues pane's toggle as it was.
    <Fact>
    Public Sub NavigationPaneListsTheBlocks()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("ClkKeyPoints")
            doc.Content.Paragraphs.Last.Range.Select()
            Microsoft.Office.Core.FileDialog.PresetAnswer = {ThisAddIn.LGPUserMYIcons & "MyCue.png"}
            host.Click("ClkPicBlock")
            host.Click("ClkICuesDialog")
            host.Click("ClkNavPane")
            Dim nav = Pane(Of NavPane)(host)
            Dim names = nav.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
            Assert.Contains("Chat", names)
            Assert.DoesNotContain("Nothing", names)
            Dim pick = Function(index As Integer)
                           doc.Range(0, 0).Select()
                           host.OnUi(Sub()
                                         Dim item = nav.ListView1.Items(index)
                                         item.Focused = True
                                         item.Selected = True
                                     End Sub)
                           Return StyleOf(host.Word.Selection.Range)
                       End Function
            Assert.Equal("zLGPIconKeyPoints", pick(names.IndexOf("Key Points")))
            ' Each picture entry, the ILT and VILT ones, goes to the picture block.
            Dim pictures = Enumerable.Range(0, names.Count).Where(Function(i) names(i).EndsWith("Picture")).ToList()
            Assert.Equal(4, pictures.Count)
            Assert.All(pictures, Sub(i) Assert.Equal("zLGPIconPicHolder", pick(i)))
            host.Click("ClkNavPane")
            host.Click("ClkICuesDialog")
            Assert.Empty(host.Panes)
        End Using
    End Sub

    ' A user-style button applies the style its label names; the dialog names a free slot and
    ' the ribbon shows it.
    <Fact>
    Public Sub UserStylesApplyAndAreNamed()
        Using host = StartHost()
            Dim doc = NewGuide(host)
            host.Click("MyUserS2")
            Assert.Equal("LGP Title", StyleOf(doc.Paragraphs(1).Range))
            host.WhenShown(Of frmUStyles)(Sub(f)
                                              f.ListBox1.SelectedItem = "LGP Bullet 1"
                                              f.Save_Button.PerformClick()
                                              f.Close_Button.PerformClick()
                                          End Sub)
            host.Click("ClkUStyles")
            Assert.Equal("LGP Bullet 1", host.Label("MyUserS3"))
            Assert.True(host.IsVisible("MyUserS3"))
        End Using
    End Sub
End Class
