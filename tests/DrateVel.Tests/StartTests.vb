Public Class StartTests
    ' S1: start-up lays out both libraries with their registry files and reads the preferences.
    <Fact>
    Public Sub StartUpCreatesTheLibrariesAndReadsThePreferences()
        Using host = StartHost()
            Assert.Empty(host.Messages)
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibLclz & ThisAddIn.LocalRegistry)))
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibMstz & ThisAddIn.MasterRegistry)))
            Assert.True(IO.Directory.Exists(Setup.Native(ThisAddIn.LGProLibMst & "Participant Modules\3-Column")))
            Assert.Equal("Default", ThisAddIn.uPrefCollectionFile)
        End Using
    End Sub

    ' S7: About opens the About box with the product's name.
    <Fact>
    Public Sub AboutShowsTheProduct()
        Using host = StartHost()
            Dim shown As String = Nothing
            host.WhenShown(Of frmAbout)(Sub(f)
                                            shown = f.LabelProductName.Text
                                            f.OK_Button.PerformClick()
                                        End Sub)
            host.OnUi(Sub() host.AddIn.About())
            Assert.Equal("SyvaTec Pro", shown)
        End Using
    End Sub
End Class
