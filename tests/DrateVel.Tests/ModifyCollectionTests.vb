''' <summary>
''' These tests drive a collection's Modify pane and its dialogs through a WordHost, then check the
''' files those dialogs write: the collection's masters, and ini-style files read back with Word's
''' System.PrivateProfileString. Most tests get the pane from ModifyPane, register a WhenShown
''' handler for the dialog they expect, and then set PartsToModify.SelectedIndex on the UI thread to
''' open that dialog, so the handler must be registered first. Handlers press buttons in a fixed
''' order and collect values that are asserted after the dialog closes. Tests that change shared
''' files save the text first and write it back in Finally, and WithPersonalList does the same for
''' the personal cue list.
''' </summary>
Public Class ModifyCollectionTests
    ' Modify in the collection manager opens the collection's zMod.docx with the Modify pane in
    ' place of the manager; Close closes it and removes the pane.
    <Fact>
    Public Sub ModifyOpensTheModifyPaneFromTheManager()
        Using host = StartHost()
            ' The flag is cleared before the ribbon click, just as ModifyPane clears it.
            Ribbon1.FirstTimeRibbonClick = False
            host.Click("ClkCustParts")
            ' The manager is the most recently added pane.
            Dim manager = DirectCast(host.Panes.Last().Control, CustomDefaultParts)
            Try
                ' The licence flag is set only around the Modify click and is reset in Finally, so
                ' later tests run unlicensed.
                ThisAddIn.ProductIsLicensed = True
                host.OnUi(Sub()
                              manager.ListBox1.SelectedItem = "Modern"
                              manager.ButtonModify.Checked = True
                              manager.Button1.PerformClick()
                          End Sub)
            Finally
                ThisAddIn.ProductIsLicensed = False
            End Try
            ' Single requires the Modify pane to have replaced the manager, not to sit beside it.
            Dim pane = DirectCast(host.Panes.Single().Control, CustomPartsModify)
            Assert.Equal("Modern", pane.TextBox_CollectionName.Text)
            Assert.Equal("zMod.docx", host.Word.ActiveDocument.Name)
            ' LGPUserInterface now points at the collection's UI folder. The settings files in
            ' later tests are found through it.
            Assert.Equal(ThisAddIn.LGPMasters & "Modern\UI\", ThisAddIn.LGPUserInterface)
            host.OnUi(Sub() pane.Button_Close.PerformClick())
            Assert.Empty(host.Panes)
            ' Closing zMod.docx must leave exactly one document open.
            Assert.Equal(1, host.Word.Documents.Count)
        End Using
    End Sub

    ' A block's ribbon label renamed and its block icon changed in the icon dialog: the label
    ' shows on the ribbon, and Done rebuilds the graphic cues page with a labelled icon per block,
    ' the renamed one under its new name.
    <Fact>
    Public Sub RenamedRibbonLabelShowsOnTheRibbon()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            ' The answers are given in order, Yes then No. The count check below expects exactly
            ' those two messages.
            host.AnswerMessages(DialogResult.Yes, DialogResult.No)
            host.WhenShown(Of FrmRibbonIcons3)(Sub(f)
                                                   ' The block is chosen by its text, so the test does
                                                   ' not depend on list order.
                                                   f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf("Q & A")
                                                   f.RibbonIconLabel.Text = "Questions"
                                                   ' Ctl reaches buttons that the designer keeps
                                                   ' private, by their names.
                                                   Ctl(f, "Button_Update_Labels").PerformClick()
                                                   f.BlockIconChange.Checked = True
                                                   ' The new block icon is picked by name and then
                                                   ' fetched with GetLGProIcon before the icons are
                                                   ' updated.
                                                   f.LGProFileName.Text = "VC_Chat1"
                                                   f.GetLGProIcon.PerformClick()
                                                   Ctl(f, "Button_Update_Icons").PerformClick()
                                                   Later(f, AddressOf f.OK_Button.PerformClick)
                                               End Sub)
            ' Index 0 opens the icon dialog, whose handler was registered above.
            host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 0)
            ' Refresh rebuilds the ribbon, so the new label can be read back from ClkQA.
            host.Click("ClkRefresh")
            Assert.Equal("Questions", host.Label("ClkQA"))
            Assert.Equal(2, host.Messages.Count)
            Dim cues = host.Open(ThisAddIn.LGPMasters & "Modern\" & ThisAddIn.LGGCueWide)
            Assert.Contains("Questions", Txt(cues.Tables(2).Range))
            ' Icons are matched by alternative text made of the new label followed by " Content
            ' Block Icon".
            Assert.Contains(CType(cues.InlineShapes, IEnumerable).Cast(Of Object), Function(s) s.AlternativeText = "Questions Content Block Icon")
        End Using
    End Sub

    ' A bundle edited in the bundles dialog is what its ribbon button then inserts; the button
    ' shows the new label.
    <Fact>
    Public Sub EditedBundleIsWhatItsButtonInserts()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            host.WhenShown(Of frmBundles)(Sub(f)
                                              ' Bundle02 is chosen, then the two blocks are added
                                              ' in the order listed.
                                              ClickOn(host, f.Bundle02)
                                              For Each name In {"Objective", "Q & A"}
                                                  ' The selection is cleared before each pick, so each
                                                  ' Add adds only the named block.
                                                  f.ListView1.SelectedItems.Clear()
                                                  f.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = name).Selected = True
                                                  f.Add_Button.PerformClick()
                                              Next
                                              f.Update_Button.PerformClick()
                                              f.Close_Button.PerformClick()
                                          End Sub)
            host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 2)
            ' The label is read right after the dialog closes and before any guide is made.
            Assert.Equal("Sequence Assigned", host.Label("ClkBundle2"))
            Dim doc = NewGuide(host)
            host.Click("ClkBundle2")
            ' The style of each table's first cell identifies the block inserted, in order:
            ' Objective and then Q & A.
            Assert.Equal({"zLGPIconObjective", "zLGPIconQA"}, {StyleOf(doc.Tables(1).Cell(1, 1).Range), StyleOf(doc.Tables(2).Cell(1, 1).Range)})
            Assert.Empty(host.Messages)
        End Using
    End Sub

    ' Widths recorded in the lesson blocks dialog are the widths InsertBlock gives a block in a
    ' guide formatted afterwards; the virtual-classroom widths recorded unchanged leave its file as it was.
    <Fact>
    Public Sub RecordedLessonWidthsAreReadBackByInsertBlock()
        Using host = StartHost()
            Dim pane = ModifyPane(host, "Default")
            ' Setup.Native gives the on-disk path of each width file, so the originals can be
            ' saved and restored in Finally.
            Dim table As String = Setup.Native(ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat)
            Dim vc As String = Setup.Native(ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat_VC)
            Dim saved As String = IO.File.ReadAllText(table), savedVc As String() = IO.File.ReadAllLines(vc)
            Try
                Dim landscape As Decimal() = Nothing
                host.WhenShown(Of frmLessonBlocks)(Sub(f)
                                                       ' Changing a width and then pressing
                                                       ' Restore_Default_Settings means the captured
                                                       ' landscape values must be the defaults, 5.9 and
                                                       ' 2.7, whatever was changed.
                                                       f.Cell2Landscape_Width.Value -= 0.1D
                                                       f.Restore_Default_Settings.PerformClick()
                                                       landscape = {f.Cell2Landscape_Width.Value, f.Cell3Landscape_Width.Value}
                                                       ' Portrait column 2 is recorded as 3.9 for the
                                                       ' standard format. Recording again with Virtual
                                                       ' checked changes nothing, so the virtual-classroom
                                                       ' file must match its saved lines.
                                                       f.Cell2Portrait_Width.Value = 3.9D
                                                       f.Record_Settings.PerformClick()
                                                       f.Button_Virtual.Checked = True
                                                       f.Record_Settings.PerformClick()
                                                       f.Button_Close.PerformClick()
                                                   End Sub)
                host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 3)
                ' The new document is formatted after the widths were recorded, so InsertBlock
                ' must read the new values.
                host.NewDocument()
                host.AnswerMessages(DialogResult.Yes)
                host.WhenShown(Of frmAttachFormat)(Sub(f) f.OK_Button.PerformClick())
                host.Click("ClkAttachDoc")
                host.Click("ClkQA")
                Dim row = host.Word.ActiveDocument.Tables(1).Rows(1)
                ' Widths are in points: 3.9 in × 72 = 280.8 pt, and column 3 is 2.2 in = 158.4 pt,
                ' each within 1 pt.
                Assert.Equal(3.9 * 72, CDbl(row.Cells(2).Width), 1)
                Assert.Equal(2.2 * 72, CDbl(row.Cells(3).Width), 1)
                Assert.Equal(savedVc, IO.File.ReadAllLines(vc))
                Assert.Equal({5.9D, 2.7D}, landscape)
            Finally
                ' Both files are written back whatever the outcome, so later tests see the
                ' original widths.
                IO.File.WriteAllText(table, saved)
                IO.File.WriteAllLines(vc, savedVc)
            End Try
        End Using
    End Sub

    ' A cue slot edited in the cues dialog, and a cue with the user's picture added to the
    ' personal list from it, are stored in the collection's cue files; the cues pane shows the cue.
    <Fact>
    Public Sub CueSlotAndPersonalCueAreStored()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            host.WhenShown(Of frmMyIconsReorder)(Sub(f)
                                                     f.AddICue.Checked = True
                                                     f.LGProName.Text = "Stop"
                                                     ' The browse dialog is given the user's picture as
                                                     ' its answer in advance, so pressing Browse picks
                                                     ' flag.png.
                                                     Microsoft.Office.Core.FileDialog.PresetAnswer = {UserPicture()}
                                                     f.ButtonBrowse.PerformClick()
                                                     f.ICueText.Text = "Stop here:"
                                                     f.Button_AddOrUpdate.PerformClick()
                                                     ' Save writes the new personal cue, which must
                                                     ' become entry 3 in the personal list file.
                                                     f.Save_Button.PerformClick()
                                                     f.Close_Button.PerformClick()
                                                 End Sub)
            host.WhenShown(Of frmICues)(Sub(f)
                                            ' Pic3 is the third slot, stored under Name3 in the
                                            ' Facilitator Group section.
                                            ClickOn(host, f.Pic3)
                                            f.LGProLabel.Text = "Talk"
                                            f.LGProFileName.Text = "LGP17_Chat"
                                            f.LGProICueText.Text = "Talk:"
                                            f.UpdateIcon.PerformClick()
                                            ' With the slot updated, the personal list dialog is
                                            ' opened from here, and its handler above then runs.
                                            OpenPersonalList(f)
                                        End Sub)
            host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 1)
            Dim ini = host.Word.System
            Assert.Equal("Talk", ini.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYScriptIcons, "Facilitator Group", "Name3"))
            Dim mine As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYIcons
            ' Entries are numbered with three digits, so a Number of 3 means the new cue sits
            ' under Name003, File003 and Text003, with only the picture's file name stored.
            Assert.Equal({"3", "Stop", "flag.png", "Stop here:"}, {ini.PrivateProfileString(mine, "Master Controls", "Number"),
                         ini.PrivateProfileString(mine, "Icon Names", "Name003"), ini.PrivateProfileString(mine, "Icon Files", "File003"),
                         ini.PrivateProfileString(mine, "Icon Script", "Text003")})
            Assert.Empty(host.Messages)
            host.Click("ClkICuesDialog")
            ' Key index 2 is the third cue, so the pane lists the picture under its file name.
            Assert.Equal("flag.png", Guides.Pane(Of ICues)(host).ImageList1.Images.Keys(2))
        End Using
    End Sub

    ' A personal cue whose picture can't be found keeps its place in both dialogs; moved up and
    ' updated, it keeps its own file.
    <Fact>
    Public Sub PersonalCueWithoutAPictureKeepsItsPlace()
        WithPersonalList(Sub(host, pane, mine, n)
                             Dim ini = host.Word.System
                             ' The file of the last existing entry, n, is kept to check that it
                             ' moves with its entry.
                             Dim last As String = ini.PrivateProfileString(mine, "Icon Files", "File" & n.ToString("000"))
                             ' The lost entry's three-digit suffix: for example, n = 2 gives
                             ' "003".
                             Dim lost As String = (n + 1).ToString("000")
                             ' An entry is appended straight to the file, naming a picture that
                             ' the dialog is expected not to find.
                             ini.PrivateProfileString(mine, "Master Controls", "Number") = CStr(n + 1)
                             ini.PrivateProfileString(mine, "Icon Names", "Name" & lost) = "Lost"
                             ini.PrivateProfileString(mine, "Icon Files", "File" & lost) = "Lost.PNG"
                             ini.PrivateProfileString(mine, "Icon Script", "Text" & lost) = "Lost:"
                             Dim listed, added As Integer
                             host.WhenShown(Of frmMyIconsReorder)(Sub(f)
                                                                      listed = f.ListView1.Items.Count
                                                                      f.AddICue.Checked = True
                                                                      ' Both adds name pictures that can't be found. An
                                                                      ' added count of 0 shows that neither was listed.
                                                                      For Each name In {"NoSuchPicture", "gone.png"}
                                                                          f.LGProName.Text = "Gone"
                                                                          f.LGProFileName.Text = name
                                                                          f.Button_AddOrUpdate.PerformClick()
                                                                      Next
                                                                      added = f.ListView1.Items.Count - listed
                                                                      ' Item n, zero-based, is the appended Lost entry. It
                                                                      ' is moved up to n - 1 and then updated there.
                                                                      f.ListView1.Items(n).Selected = True
                                                                      f.ButtonMoveUp.PerformClick()
                                                                      f.ListView1.SelectedItems.Clear()
                                                                      f.ListView1.Items(n - 1).Selected = True
                                                                      f.Button_AddOrUpdate.PerformClick()
                                                                      f.Save_Button.PerformClick()
                                                                      f.Close_Button.PerformClick()
                                                                  End Sub)
                             host.WhenShown(Of frmICues)(AddressOf OpenPersonalList)
                             host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 1)
                             ' A listed count of n + 1 shows that Lost appeared even without its
                             ' picture.
                             Assert.Equal({n + 1, 0}, {listed, added})
                             ' After the move, slot n holds Lost with Lost.PNG and slot n + 1
                             ' holds the file that was at n, so each entry kept its own file.
                             Assert.Equal({"Lost", "Lost.PNG", last}, {ini.PrivateProfileString(mine, "Icon Names", "Name" & n.ToString("000")),
                                          ini.PrivateProfileString(mine, "Icon Files", "File" & n.ToString("000")), ini.PrivateProfileString(mine, "Icon Files", "File" & lost)})
                         End Sub)
    End Sub

    ' A personal cue added and not yet saved stays listed when another entry's file is changed,
    ' even to a missing one; after a removal the entry that moves up shows its own file.
    <Fact>
    Public Sub PersonalListEntriesKeepTheirFilesThroughEdits()
        WithPersonalList(Sub(host, pane, mine, n)
                             ' The second entry's file is expected to show once the first entry is
                             ' removed.
                             Dim second As String = host.Word.System.PrivateProfileString(mine, "Icon Files", "File002")
                             Dim seen As New List(Of Object)
                             ' Any message the dialog raises is answered No.
                             host.AnswerMessages(DialogResult.No)
                             host.WhenShown(Of frmMyIconsReorder)(Sub(f)
                                                                      f.AddICue.Checked = True
                                                                      f.LGProName.Text = "Chat"
                                                                      f.LGProFileName.Text = "VC_Chat1"
                                                                      ' The new cue is added but not saved.
                                                                      f.Button_AddOrUpdate.PerformClick()
                                                                      f.ListView1.SelectedItems.Clear()
                                                                      f.ListView1.Items(0).Selected = True
                                                                      ' Entry 0's file is changed to a missing one and
                                                                      ' updated.
                                                                      f.CustomFileName.Text = "gone.png"
                                                                      f.Button_AddOrUpdate.PerformClick()
                                                                      ' The count must be n + 1: the unsaved addition
                                                                      ' stays listed through the other entry's edit.
                                                                      seen.Add(f.ListView1.Items.Count)
                                                                      f.ListView1.Items(0).Selected = True
                                                                      ' Removing entry 0 moves the former second entry up
                                                                      ' to index 0.
                                                                      f.ButtonRemove.PerformClick()
                                                                      f.ListView1.Items(0).Selected = True
                                                                      ' The two file boxes are joined so the check passes
                                                                      ' whichever box shows the file, provided the other
                                                                      ' one is empty.
                                                                      seen.Add(f.LGProFileName.Text & f.CustomFileName.Text)
                                                                      ' The dialog is closed without saving, and
                                                                      ' WithPersonalList restores the file anyway.
                                                                      Later(f, AddressOf f.Close_Button.PerformClick)
                                                                  End Sub)
                             host.WhenShown(Of frmICues)(AddressOf OpenPersonalList)
                             host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 1)
                             Assert.Equal(New Object() {n + 1, second}, seen.ToArray())
                         End Sub)
    End Sub

    ' Runs a test on the Modify pane with the personal cue list's file and its number of entries,
    ' and puts that file back afterwards.
    Private Shared Sub WithPersonalList(test As Action(Of WordHost, CustomPartsModify, String, Integer))
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            Dim mine As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYIcons
            ' The list file's whole text is kept so the Finally block can write it back unchanged.
            Dim saved As String = IO.File.ReadAllText(Setup.Native(mine))
            Try
                ' n is the entry count from Master Controls, read through Word's
                ' System.PrivateProfileString.
                test(host, pane, mine, CInt(host.Word.System.PrivateProfileString(mine, "Master Controls", "Number")))
            Finally
                IO.File.WriteAllText(Setup.Native(mine), saved)
            End Try
        End Using
    End Sub

    ' In the icon dialog each block shows its own saved styles; a colour dialog closed without a
    ' new colour leaves the block's shading as it was and flags no change.
    <Fact>
    Public Sub IconDialogShowsEachBlocksStylesAndShading()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            Dim textStyles As String = Setup.Native(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle)
            Dim saved As String = IO.File.ReadAllText(textStyles)
            Try
                Dim seen As New List(Of Object)
                host.WhenShown(Of FrmRibbonIcons3)(Sub(f)
                                                       ' Objective gets a column-3 text style other than
                                                       ' "LGP Text", which is saved. Switching to Key
                                                       ' Points must then show its own "LGP Text", not
                                                       ' carry the other style over.
                                                       f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf("Objective")
                                                       f.ButtonCol3Only.Checked = True
                                                       f.ComboBox3_StyleText.SelectedItem = f.ComboBox3_StyleText.Items.Cast(Of Object)().First(Function(s) CStr(s) <> "LGP Text")
                                                       Ctl(f, "Button_Update_Col3").PerformClick()
                                                       f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf("Key Points")
                                                       seen.Add(f.ComboBox3_StyleText.SelectedItem)
                                                       ' The next form shown, the colour dialog, closes
                                                       ' with Cancel, so no new colour is chosen.
                                                       host.WhenShown(Of Form)(Sub(d) d.DialogResult = DialogResult.Cancel)
                                                       Later(f, Sub()
                                                                    f.ShadeColorButton.PerformClick()
                                                                    ' The shading is compared as ARGB, and the update
                                                                    ' button must stay disabled because nothing changed.
                                                                    seen.Add(f.ShadeColumn3.BackColor.ToArgb())
                                                                    seen.Add(Ctl(f, "Button_Update_Col3").Enabled)
                                                                    f.OK_Button.PerformClick()
                                                                End Sub)
                                                   End Sub)
                host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 0)
                ' The expected shading is given as an OLE colour and converted to ARGB, so it
                ' compares with the value captured from BackColor.
                Assert.Equal(New Object() {"LGP Text", Drawing.ColorTranslator.FromOle(14348258).ToArgb(), False}, seen.ToArray())
            Finally
                IO.File.WriteAllText(textStyles, saved)
            End Try
        End Using
    End Sub

    ' Once the cues dialog is up, opens the personal cue list's dialog from it, then closes it.
    Private Shared Sub OpenPersonalList(f As frmICues)
        ' Later defers the steps until the cues dialog is up. Checking Modify_MyCustomCues_Yes and
        ' pressing OK opens the personal list's dialog.
        Later(f, Sub()
                     f.Modify_MyCustomCues_Yes.Checked = True
                     f.OK_Button.PerformClick()
                 End Sub)
    End Sub

    ' Widths recorded in the TAG table dialog are stored in the collection's TAG table file.
    <Fact>
    Public Sub RecordedTagTableWidthsAreStored()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            host.WhenShown(Of frmTAGtableFormat)(Sub(f)
                                                     ' Only column 1 is changed, and column 2's 3ColP
                                                     ' value must still read 2.6 after Record_Settings
                                                     ' writes the file.
                                                     f.Cell1_Width.Value = 1.1D
                                                     f.Record_Settings.PerformClick()
                                                     f.Button_Close.PerformClick()
                                                 End Sub)
            host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 4)
            Dim tag As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPTAGFormat
            Assert.Equal("1.1", host.Word.System.PrivateProfileString(tag, "Column 1", "Width"))
            Assert.Equal("2.6", host.Word.System.PrivateProfileString(tag, "Column 2", "3ColP"))
        End Using
    End Sub

    ' A naming term replaced in the naming dialog is replaced in the guide masters of its kind,
    ' headers and footers included, and stored as the current term; two terms swapped trade places.
    <Fact>
    Public Sub NamingTermIsReplacedInTheMasters()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            host.WhenShown(Of frmNamingConventions)(Sub(f)
                                                        ' Term 1 gets a new word, while terms 2 and 3 are
                                                        ' swapped by copying each one's current value into
                                                        ' the other's replace box.
                                                        f.TextBox_Replace1.Text = "Trainer"
                                                        f.TextBox_Replace2.Text = f.TextBox_Current3.Text
                                                        f.TextBox_Replace3.Text = f.TextBox_Current2.Text
                                                        f.Button_Update.PerformClick()
                                                        ' The dialog is closed directly, not through a
                                                        ' button.
                                                        f.Close()
                                                    End Sub)
            host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 9)
            Dim folder As String = ThisAddIn.LGPMasters & "Modern\"
            ' The new term must appear in the guide cover's second paragraph.
            Assert.Equal("Trainer Guide", Txt(host.Open(folder & ThisAddIn.LGCover).Paragraphs(2).Range))
            ' Headers are included: section 2's primary header of the portrait header and footer
            ' master must start with the new term.
            Assert.StartsWith("Trainer Guide", Txt(host.Open(folder & ThisAddIn.LGP_Portrait_HF).Sections(2).Headers(1).Range))
            ' The participant cover keeps its wording, so only masters of the replaced term's kind
            ' change.
            Assert.Equal("Participant Guide", Txt(host.Open(folder & ThisAddIn.PGCover).Paragraphs(2).Range))
            ' The swapped pair must appear as "Lesson and Module" in this master's text.
            Assert.Contains("Lesson and Module", Txt(host.Open(folder & ThisAddIn.LGGSReg).Content))
            Assert.Equal("Trainer", host.Word.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPNamingConventions, "Names", "Current1"))
        End Using
    End Sub

    ' Open opens the part master or style guide chosen by audience, orientation, margin and
    ' part in a Modify pane of its own; Close stores the part's show/hide flag and, after a Yes, the
    ' style guide as the audience's preferred one.
    <Fact>
    Public Sub OpenedMastersAndStyleGuidesKeepTheirSettings()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            host.AnswerMessages(DialogResult.Yes)
            host.OnUi(Sub()
                          ' Index 5 chooses the part masters. Orientation 0, margin 0 and the
                          ' acknowledgment part choose which master opens.
                          pane.PartsToModify.SelectedIndex = 5
                          pane.ComboBox_Orientation.SelectedIndex = 0
                          pane.ComboBox_Margin.SelectedIndex = 0
                          pane.Button_Part_Acknowledgment.Checked = True
                          pane.Button_Open.PerformClick()
                      End Sub)
            Assert.Equal(ThisAddIn.LGAckReg, host.Word.ActiveDocument.Name)
            ' The opened master has its own Modify pane, the one most recently added.
            Dim part = DirectCast(host.Panes.Last().Control, CustomPartsModify)
            host.OnUi(Sub()
                          ' Unchecking and then closing stores Ack as "False" in zLGP_SH_Ctrl.ini.
                          part.CheckBox_Acknowledgment.Checked = False
                          part.Button_Close.PerformClick()
                          ' Back on the original pane, index 8 opens the participant style guide.
                          pane.PartsToModify.SelectedIndex = 8
                          pane.Button_Participant.Checked = True
                          pane.Button_Open.PerformClick()
                      End Sub)
            Assert.Equal(DrateVel.My.Resources.Resources.fileName_Styles2_Participant_Guidebook, host.Word.ActiveDocument.Name)
            ' Closing the style guide pane gets the Yes answered above, which stores it as the
            ' participant's preferred guide.
            host.OnUi(Sub() DirectCast(host.Panes.Last().Control, CustomPartsModify).Button_Close.PerformClick())
            Dim folder As String = ThisAddIn.LGPMasters & "Modern\"
            Assert.Equal("False", host.Word.System.PrivateProfileString(folder & "zLGP_SH_Ctrl.ini", "SH", "Ack"))
            Assert.Equal(DrateVel.My.Resources.Resources.fileName_Styles2_Participant_Guidebook, host.Word.System.PrivateProfileString(folder & "zLGPstyle.ini", "Participant", "File"))
            ' Both part panes have closed, so only the original pane remains.
            Assert.Same(pane, host.Panes.Single().Control)
        End Using
    End Sub

    ''' <summary>A picture of the user's own, 5 by 3 pixels.</summary>
    Friend Shared Function UserPicture() As String
        ' The picture is written into My Documents as flag.png, replacing any earlier copy. Its
        ' file name is what the cue files then store.
        Dim file As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "flag.png")
        Using picture As New Drawing.Bitmap(5, 3)
            picture.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>A control the designer keeps private, by its name.</summary>
    Friend Shared Function Ctl(f As Control, name As String) As Object
        ' Find searches all nested controls. Single throws unless exactly one control has the
        ' name.
        Return f.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Opens the Modify pane on a collection (the second one unless named) as the collection manager
    ''' does: its zMod.docx, then ThisAddIn.CustomPartsModify.
    ''' </summary>
    Friend Shared Function ModifyPane(host As WordHost, Optional collection As String = "Modern") As CustomPartsModify
        ' The flag is cleared before opening, as in the manager test.
        Ribbon1.FirstTimeRibbonClick = False
        host.OnUi(Sub()
                      host.Word.Documents.Open(ThisAddIn.LGPMasters & collection & "\zMod.docx")
                      ' This runs on the UI thread after the open, so ActiveDocument is the
                      ' collection's zMod.docx.
                      host.AddIn.CustomPartsModify(collection, host.Word.ActiveDocument, -1, False, False, False, False, False, "", "", True)
                  End Sub)
        ' The pane just created is the last one in the host's list.
        Return DirectCast(host.Panes.Last().Control, CustomPartsModify)
    End Function
End Class
