' X1-X4: syncing guides, converting a document, swapping block types, the eLearning import.
Public Class SyncConvertTests

    Private Shared Function CellText(host As WordHost, doc As Object, t As Integer) As String
        Return host.OnUi(Function() CStr(doc.Tables(t).Rows(1).Cells(2).Range.Text).TrimEnd(ChrW(13), ChrW(7)))
    End Function

    ' Runs the click after the handler returns, so the host can answer the dialog it opens.
    Private Shared Sub Later(f As Form, click As MethodInvoker)
        f.BeginInvoke(click)
    End Sub

    ' Picks the two guides in the source/destination dialog.
    Private Shared Sub PickGuides(f As frmSyncPG, source As String, dest As String)
        f.ListBox1.SelectedItem = source
        f.SelectSource.PerformClick()
        f.ListBox1.SelectedItem = dest
        f.SelectDest.PerformClick()
        f.OK_Button.PerformClick()
    End Sub

    ' X1: the ticked block's content goes from the leader guide to the participant guide.
    <Fact>
    Public Sub SyncCopiesABlockFromTheLeaderToTheParticipantGuide()
        Using host = StartHost()
            Dim lg = OpenGuide(host, Block("zLGPIconKeyPoints", "New point"), DocVar("LGProDoc", "1"))
            Dim pg = OpenGuide(host, Block("zLGPIconKeyPoints", "Old point"), DocVar("PGProDoc", "1"))
            host.WhenShown(Of frmSync)(Sub(f)
                                           f.SyncContent.SetItemChecked(f.SyncContent.Items.IndexOf("Key Points"), True)
                                           Later(f, AddressOf f.OK_Button.PerformClick)
                                       End Sub)
            host.WhenShown(Of frmSyncPG)(Sub(f) PickGuides(f, lg.Name, pg.Name))
            host.Click("ClkSync")
            Assert.Equal("New point", CellText(host, pg, 1))
            Assert.Equal("The sync is complete.", Assert.Single(host.Messages))
        End Using
    End Sub

    ' X1: nothing ticked, the same guide twice, and block counts that differ each stop the sync.
    <Fact>
    Public Sub SyncStopsWithoutATickTheSameGuideOrCountsThatDiffer()
        Using host = StartHost()
            Dim lg = OpenGuide(host, Block("zLGPIconKeyPoints", "New point"), DocVar("LGProDoc", "1"))
            Dim pg = OpenGuide(host, Block("zLGPIconKeyPoints", "Old point") & Block("zLGPIconKeyPoints", "Other"), DocVar("PGProDoc", "1"))
            Dim noTick, same As String
            host.WhenShown(Of frmSync)(Sub(f)
                                           f.OK_Button.PerformClick()
                                           noTick = f.MsgText.Text
                                           f.SyncContent.SetItemChecked(f.SyncContent.Items.IndexOf("Key Points"), True)
                                           Later(f, AddressOf f.OK_Button.PerformClick)
                                       End Sub)
            host.WhenShown(Of frmSyncPG)(Sub(f)
                                             PickGuides(f, lg.Name, lg.Name)
                                             same = f.MsgText.Text
                                             PickGuides(f, lg.Name, pg.Name)
                                         End Sub)
            host.AnswerMessages(DialogResult.Cancel)
            host.Click("ClkSync")
            Assert.Equal("Nothing is selected.", noTick)
            Assert.Equal("The source and destination documents must be different.", same)
            Assert.Equal("Old point", CellText(host, pg, 1))
            Assert.Contains("Blocks in the destination document: 2", Assert.Single(host.Messages))
        End Using
    End Sub

End Class
