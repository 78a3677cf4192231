' Start-up, demo print protection, the collection following the active
' document, and About, each through the host as Word runs them.
Public Class StartTests
    ' Start-up lays out both libraries with their registry files, reads the preferences and
    ' adds the instructional-term shortcuts.
    <Fact>
    Public Sub StartUpCreatesTheLibrariesAndReadsThePreferences()
        Dim prefFile As String = Setup.Native(Setup.MasterPath & "MASTER\Default\zLGPpref.ini")
        Dim original As String = IO.File.ReadAllText(prefFile)
        IO.File.WriteAllText(prefFile, original.Replace("Column3=Notes", "Column3=Trainer Notes"))
        Try
            Using host = StartHost()
                Assert.Empty(host.Messages)
                Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibLclz & ThisAddIn.LocalRegistry)))
                Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGProLibMstz & ThisAddIn.MasterRegistry)))
                Assert.True(IO.Directory.Exists(Setup.Native(ThisAddIn.LGProLibMst & "Participant Modules\3-Column")))
                Assert.Equal("Trainer Notes", ThisAddIn.uPrefCol3Hding)
                Assert.Equal("Note:", host.Word.AutoCorrect.Entries("=nn").Value)
            End Using
        Finally
            IO.File.WriteAllText(prefFile, original)
        End Try
    End Sub

    ' Printing a demo document re-watermarks it and saves it; a plain document just prints.
    <Fact>
    Public Sub PrintProtectsOnlyDemoDocuments()
        Using host = StartHost()
            Common.DemoMode = False
            host.Print()
            Assert.False(Common.DemoMode)
            Assert.Empty(host.Word.RunLog)

            Dim demo = host.NewDocument()
            demo.Variables.Add("LGPDemo", "1")
            demo.SaveAs(Setup.MasterPath & "demo.docx")
            host.Print()
            Assert.True(Common.DemoMode)
            Assert.Equal({"RemoveWatermarks", "AddWatermarks"}, host.Word.RunLog.ToArray())
        End Using
    End Sub

    ' Switching to a guide whose CustomTemplate names a collection points the UI there.
    <Fact>
    Public Sub SwitchingToAGuideFollowsItsCollection()
        Using host = StartHost()
            Dim blank = host.Word.ActiveDocument
            Dim guide = host.NewDocument()
            guide.Variables.Add("LGProDoc", "1")
            guide.Variables.Add("CustomTemplate", "Colors Collection")
            host.SwitchTo(blank)
            Assert.Equal(ThisAddIn.LGPMasters & "Default\UI\", ThisAddIn.LGPUserInterface)
            host.SwitchTo(guide)
            Assert.Equal(ThisAddIn.LGPMasters & "Colors Collection\UI\", ThisAddIn.LGPUserInterface)
            Assert.Equal("LGPTab", host.ActiveTab)
        End Using
    End Sub

    ' About opens the About box with the product's name.
    <Fact>
    Public Sub AboutShowsTheProduct()
        Using host = StartHost()
            Dim shown As String = Nothing
            host.WhenShown(Of frmHelp)(Sub(f) f.Close())
            host.WhenShown(Of frmAbout)(Sub(f)
                                            shown = f.LabelProductName.Text
                                            f.OK_Button.PerformClick()
                                        End Sub)
            host.Click("About_Button")
            Assert.Equal("SyvaTec Pro", shown)
        End Using
    End Sub
End Class
