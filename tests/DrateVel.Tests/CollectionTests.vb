Public Class CollectionTests
    ' The collections are listed by name. Go is refused to an unlicensed copy. Licensed, Create
    ' copies the selected collection under the name given, an empty name is refused, Export copies it
    ' to the desktop, Import copies a picked folder in, Remove deletes a collection but keeps the
    ' default one, Restore puts the Program Files default collection back.
    <Fact>
    Public Sub CollectionManagerCreatesRemovesAndRestores()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.AnswerMessages(DialogResult.Yes)
            host.Click("ClkCustParts")
            Dim pane = DirectCast(host.Panes.Last().Control, CustomDefaultParts)
            Assert.Contains("Modern", pane.ListBox1.Items.Cast(Of String)())
            Dim go = Sub(collection As String, action As RadioButton)
                         host.OnUi(Sub()
                                       pane.ListBox1.SelectedItem = collection
                                       action.Checked = True
                                       pane.Button1.PerformClick()
                                   End Sub)
                     End Sub
            go("Default", pane.ButtonCreate)
            Assert.Contains(DrateVel.My.Resources.Resources.mod_Custom_RUmessage, host.Messages)

            Dim masters As String = Setup.Native(ThisAddIn.LGPMasters)
            Try
                ThisAddIn.ProductIsLicensed = True
                AnswerInput(host, "Sales")
                go("Modern", pane.ButtonCreate)
                Assert.Equal(Files(masters & "Modern"), Files(masters & "Sales"))

                AnswerInput(host, "")
                go("Default", pane.ButtonCreate)
                Assert.Equal(DrateVel.My.Resources.Resources.pane_Collection_CreateCancelled, pane.Label1.Text)

                go("Sales", pane.ButtonExport)
                Assert.Equal(Files(masters & "Modern"), Files(Setup.Native(ThisAddIn.UserDeskTop & "Sales")))
                IO.Directory.Move(Setup.Native(ThisAddIn.UserDeskTop & "Sales"), Setup.Native(ThisAddIn.UserDeskTop & "Team"))
                Microsoft.Office.Core.FileDialog.PresetAnswer = {ThisAddIn.UserDeskTop & "Team"}
                go(DrateVel.My.Resources.Resources.cMsg_Other, pane.ButtonImport)
                Assert.Equal(Files(masters & "Modern"), Files(masters & "Team"))

                go("Sales", pane.ButtonRemove)
                Assert.False(IO.Directory.Exists(masters & "Sales"))

                go("Default", pane.ButtonRemove)
                Assert.StartsWith(DrateVel.My.Resources.Resources.pane_Collection_CannotRemoveDefault, pane.Label1.Text)
                Assert.True(IO.Directory.Exists(masters & "Default"))

                IO.File.Delete(masters & "Default/UI/" & ThisAddIn.LGPNamingConventions)
                go("Default", pane.ButtonRestore)
                Assert.True(IO.File.Exists(masters & "Default/UI/" & ThisAddIn.LGPNamingConventions))
            Finally
                ThisAddIn.ProductIsLicensed = False
                For Each made In {"Sales", "Team"}
                    If IO.Directory.Exists(masters & made) Then IO.Directory.Delete(masters & made, True)
                Next
            End Try
        End Using
    End Sub

    ' A new guide made, and a document attached, on the Cyan collection take its labels
    ' and insert its blocks.
    <Fact>
    Public Sub NewGuideAndAttachOnAShippedCollection()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            Dim plain = host.Word.ActiveDocument
            Assert.Equal("Sequence Assigned", host.Label("ClkBundle1"))
            Dim onCyan = Sub(f As Form, combo As ComboBox, custom As RadioButton, ok As Button)
                             custom.Checked = True
                             combo.Text = "Cyan Collection"
                             Later(f, AddressOf ok.PerformClick)
                         End Sub
            host.WhenShown(Of frmStartNewBook)(Sub(f) onCyan(f, f.ComboBox_CollName, f.Button_Collection_Custom, f.OK_Button))
            host.Click("ClkNewDoc")
            Dim doc = host.Word.ActiveDocument
            Assert.Equal("Cyan Collection", Var(doc, "CustomTemplate"))
            Assert.Equal("Bundle 1", host.Label("ClkBundle1"))
            Dim count = doc.Tables.Count
            host.Click("ClkKeyPoints")
            Assert.Equal(count + 1, doc.Tables.Count)
            plain.Activate()
            host.WhenShown(Of frmAttachFormat)(Sub(f) onCyan(f, f.ComboBox_CollName, f.Button_Collection_Custom, f.OK_Button))
            host.Click("ClkAttachDoc")
            host.Click("ClkKeyPoints")
            Assert.Equal(1, plain.Tables.Count)
            Assert.Equal("Cyan Collection", Var(plain, "CustomTemplate"))
        End Using
    End Sub

    ''' <summary>Types the answer into the next input box and presses OK.</summary>
    Friend Shared Sub AnswerInput(host As WordHost, answer As String)
        host.WhenShown(Of Form)(Sub(f)
                                    f.Controls.OfType(Of TextBox)().First().Text = answer
                                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                End Sub)
    End Sub

    ''' <summary>The files under a folder, relative to it.</summary>
    Friend Shared Function Files(folder As String) As String()
        Return IO.Directory.GetFiles(folder, "*", IO.SearchOption.AllDirectories).Select(Function(f) f.Substring(folder.Length)).OrderBy(Function(f) f).ToArray()
    End Function
End Class
