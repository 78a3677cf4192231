Imports Microsoft.Win32

Public Class PreferenceTests
    ' Preferences, the collection picked through Word's folder picker and the designer settings
    ' are written to [Pref] and read back at the next start, with the collection's UI folder.
    <Fact>
    Public Sub PreferencesAreWrittenAndReadBack()
        ' Both start as Nothing, so the Finally block restores the file only once its text was
        ' actually read.
        Dim prefFile As String = Nothing, saved As String = Nothing
        Try
            Using host = StartHost()
                ' Clearing this keeps the click below from taking the first-click licence path,
                ' which opens its own welcome form.
                Ribbon1.FirstTimeRibbonClick = False
                prefFile = Setup.Native(ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile)
                ' The original text is kept so the Finally block can undo everything this test
                ' writes into the shared preference file.
                saved = IO.File.ReadAllText(prefFile)
                ' Handlers are registered before the click that opens the forms; the designer form
                ' is reached from the preferences form's DesignerSettings, and unchecking AllowNav
                ' is what should make NavAuto read False.
                host.WhenShown(Of frmPrefDesigner)(Sub(f)
                                                       f.AllowNav.Checked = False
                                                       f.OK_Button.PerformClick()
                                                   End Sub)
                host.WhenShown(Of frmPreferences)(Sub(f)
                                                      ' Borders is set to the opposite of the current
                                                      ' setting, so the saved value changes whatever the
                                                      ' starting state.
                                                      f.CheckBox_Borders.Checked = Not ThisAddIn.uPrefSlideFrame
                                                      f.Col3Heading.Text = "Trainer Notes"
                                                      ' The preset answer stands in for the folder
                                                      ' picker's choice, so the collection button picks
                                                      ' the Modern collection without a dialog.
                                                      Microsoft.Office.Core.FileDialog.PresetAnswer = {ThisAddIn.LGPMasters & "Modern"}
                                                      f.Button_Collection.PerformClick()
                                                      ' These steps are handed to Later instead of being
                                                      ' run at once inside the handler.
                                                      Later(f, Sub()
                                                                   ClickOn(host, f.DesignerSettings)
                                                                   f.OK_Button.PerformClick()
                                                                   f.Cancel_Button.PerformClick()
                                                               End Sub)
                                                  End Sub)
                ' This is read after the handler is registered but before it runs, so it matches
                ' the checkbox: if uPrefSlideFrame is True, the box becomes False and "False" is
                ' expected in the file.
                Dim borders As Boolean = Not ThisAddIn.uPrefSlideFrame
                host.Click("ClkPreferences")
                ' CStr of a Boolean gives "True" or "False", which is the form the INI is compared
                ' in.
                Assert.Equal(CStr(borders), host.Word.System.PrivateProfileString(prefFile, "Pref", "Borders"))
                Assert.Equal("False", host.Word.System.PrivateProfileString(prefFile, "Pref", "NavAuto"))
                ' Shutting down and starting a second host proves the values come back from the
                ' file, not from memory.
                host.Shutdown()
                Using again = StartHost()
                    Assert.Equal(borders, ThisAddIn.uPrefSlideFrame)
                    Assert.Equal("Trainer Notes", ThisAddIn.uPrefCol3Hding)
                    Assert.False(ThisAddIn.uPrefNavPane)
                    ' The UI folder follows the picked collection: LGPMasters & "Modern" plus
                    ' "\UI\".
                    Assert.Equal(ThisAddIn.LGPMasters & "Modern\UI\", ThisAddIn.LGPUserInterface)
                    Assert.Empty(again.Messages)
                End Using
            End Using
        Finally
            If saved IsNot Nothing Then IO.File.WriteAllText(prefFile, saved)
        End Try
    End Sub

    ' An unlicensed copy only gets the message; a licensed one refuses Set on a folder that is
    ' not there yet, and Move carries the library there, removes the old one and sets the registry.
    <Fact>
    Public Sub LibraryLocationsAreSetOrMovedInLicensedCopies()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            ' The copy is still unlicensed here, so this click must only produce the unlicensed
            ' message.
            host.Click("ClkLGPLocations")
            Assert.Contains(DrateVel.My.Resources.Resources.mod_Custom_RUmessage, host.Messages)
            Dim oldPlace As String = ThisAddIn.LGProLibMst
            ' Only the parent is created, so Set fails because the library folder under it does
            ' not exist yet.
            Dim parent As String = Setup.MasterPath & "Moved"
            IO.Directory.CreateDirectory(Setup.Native(parent))
            Dim groupParent As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Documents\Shared"
            IO.Directory.CreateDirectory(Setup.Native(groupParent))
            Dim setFailed As String = Nothing
            host.WhenShown(Of frmDirectoryLocations)(Sub(f)
                                                         f.TabControl1.SelectedTab = f.TabPage2
                                                         Microsoft.Office.Core.FileDialog.PresetAnswer = {parent}
                                                         f.NewMasterBrowse.PerformClick()
                                                         ' Set runs before Move and its message is captured
                                                         ' straight after, since later clicks may change
                                                         ' MsgText.
                                                         f.NewMasterSet.PerformClick()
                                                         setFailed = f.MsgText.Text
                                                         f.NewMasterMove.PerformClick()
                                                         f.TabControl1.SelectedTab = f.TabPage3
                                                         Microsoft.Office.Core.FileDialog.PresetAnswer = {groupParent}
                                                         f.NewGCLBrowse.PerformClick()
                                                         f.NewGCLMove.PerformClick()
                                                         f.OK_Button.PerformClick()
                                                     End Sub)
            ' The licence flag is reset in Finally so a failing click cannot leave later tests
            ' licensed.
            Try
                ThisAddIn.ProductIsLicensed = True
                host.Click("ClkLGPLocations")
            Finally
                ThisAddIn.ProductIsLicensed = False
            End Try
            ' Example: parent "…Moved" gives "…Moved\<library folder name>\", with a trailing
            ' backslash as stored in the registry.
            Dim newPlace As String = parent & "\" & DrateVel.My.Resources.Resources.folder_LGPro_Library_Master & "\"
            Assert.StartsWith(DrateVel.My.Resources.Resources.frmDirectory_FailedToSet, setFailed)
            Assert.Equal(newPlace, Registry.GetValue(ThisAddIn.HKEY_CU, "zLibMaster", Nothing))
            Assert.Equal(newPlace, ThisAddIn.LGProLibMst)
            ' This subfolder shows the library's contents were carried over, not just an empty
            ' folder made.
            Assert.True(IO.Directory.Exists(Setup.Native(newPlace & "Participant Modules\3-Column")))
            Assert.False(IO.Directory.Exists(Setup.Native(oldPlace)))
            ' The group content goes under the product's folders in the picked one.
            Dim groupPlace As String = groupParent & "\" & ThisAddIn.Publisher & "\" & ThisAddIn.ProductName & "\" & ThisAddIn.ProductVersion & "\"
            Assert.Equal(groupPlace, Registry.GetValue(ThisAddIn.HKEY_CU_Path, "GCL_MasterPath", Nothing))
            Assert.True(IO.Directory.Exists(Setup.Native(groupPlace)))
        End Using
    End Sub

    ' Without the downloaded zip local help stays off; with it the videos are unpacked, the zip
    ' removed and local help turned on; the next click offers to turn it off again.
    <Fact>
    Public Sub LocalHelpVideosComeFromTheDownloadedZip()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            ' Yes also answers the third click's offer to turn local help off.
            host.AnswerMessages(DialogResult.Yes)
            Dim prefFile As String = ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile
            Dim downloads As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "/Downloads/"
            ' No zip exists yet, so this click only reports the missing Support_LGPro.zip.
            host.Click("ClkSepHelpLocal")
            Assert.Contains(host.Messages, Function(m) m.Contains("Support_LGPro.zip"))
            Assert.Equal("False", host.Word.System.PrivateProfileString(prefFile, "Pref", "LocalHelp"))

            IO.Directory.CreateDirectory(downloads & "videos")
            IO.File.WriteAllText(downloads & "videos/Add Pictues.mp4", "video")
            ' ZipFile is loaded by assembly-qualified name through reflection and called with
            ' Invoke rather than referenced directly.
            Dim zip = Type.GetType("System.IO.Compression.ZipFile, System.IO.Compression.FileSystem, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089")
            zip.GetMethod("CreateFromDirectory", {GetType(String), GetType(String)}).Invoke(Nothing, {downloads & "videos", downloads & "Support_LGPro.zip"})
            ' With the zip present, the same click unpacks the videos into LGPSupport and deletes
            ' the zip.
            host.Click("ClkSepHelpLocal")
            Assert.True(IO.File.Exists(Setup.Native(ThisAddIn.LGPSupport & "Add Pictues.mp4")))
            Assert.False(IO.File.Exists(downloads & "Support_LGPro.zip"))
            Assert.True(ThisAddIn.uPrefLocalHelp)

            ' Local help is now on, so this click offers to turn it off, and the preset Yes does
            ' so.
            host.Click("ClkSepHelpLocal")
            Assert.Equal("False", host.Word.System.PrivateProfileString(prefFile, "Pref", "LocalHelp"))
        End Using
    End Sub
End Class
