Public Class ModifyCollectionTests
    ' C2: Modify in the collection manager opens the collection's zMod.docx with the Modify pane in
    ' place of the manager; Close closes it and removes the pane.
    <Fact>
    Public Sub ModifyOpensTheModifyPaneFromTheManager()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.Click("ClkCustParts")
            Dim manager = DirectCast(host.Panes.Last().Control, CustomDefaultParts)
            Try
                ThisAddIn.ProductIsLicensed = True
                host.OnUi(Sub()
                              manager.ListBox1.SelectedItem = "Default"
                              manager.ButtonModify.Checked = True
                              manager.Button1.PerformClick()
                          End Sub)
            Finally
                ThisAddIn.ProductIsLicensed = False
            End Try
            Dim pane = DirectCast(host.Panes.Single().Control, CustomPartsModify)
            Assert.Equal("Default", pane.TextBox_CollectionName.Text)
            Assert.Equal("zMod.docx", host.Word.ActiveDocument.Name)
            Assert.Equal(ThisAddIn.LGPMasters & "Default\UI\", ThisAddIn.LGPUserInterface)
            host.OnUi(Sub() pane.Button_Close.PerformClick())
            Assert.Empty(host.Panes)
            Assert.Equal(1, host.Word.Documents.Count)
        End Using
    End Sub

    ' C3: a block's ribbon label renamed in the icon dialog shows on the ribbon.
    <Fact>
    Public Sub RenamedRibbonLabelShowsOnTheRibbon()
        Using host = StartHost()
            Dim pane = ModifyPane(host)
            host.WhenShown(Of FrmRibbonIcons3)(Sub(f)
                                                   f.ComboBox1.SelectedIndex = f.ComboBox1.Items.IndexOf("Q & A")
                                                   f.RibbonIconLabel.Text = "Questions"
                                                   Ctl(f, "Button_Update_Labels").PerformClick()
                                                   f.OK_Button.PerformClick()
                                               End Sub)
            host.OnUi(Sub() pane.PartsToModify.SelectedIndex = 0)
            host.Click("ClkRefresh")
            Assert.Equal("Questions", host.Label("ClkQA"))
            Assert.Empty(host.Messages)
        End Using
    End Sub

    ''' <summary>A control the designer keeps private, by its name.</summary>
    Friend Shared Function Ctl(f As Control, name As String) As Object
        Return f.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Opens the Modify pane on the second collection as the collection manager does: its zMod.docx,
    ''' then ThisAddIn.CustomPartsModify.
    ''' </summary>
    Friend Shared Function ModifyPane(host As WordHost) As CustomPartsModify
        Ribbon1.FirstTimeRibbonClick = False
        host.OnUi(Sub()
                      host.Word.Documents.Open(ThisAddIn.LGPMasters & "Modern\zMod.docx")
                      host.AddIn.CustomPartsModify("Modern", host.Word.ActiveDocument, -1, False, False, False, False, False, "", "", True)
                  End Sub)
        Return DirectCast(host.Panes.Last().Control, CustomPartsModify)
    End Function
End Class
