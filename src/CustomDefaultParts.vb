' A Word add-in task pane lists collection folders found under the masters folder and applies the
' action picked by radio buttons to the selected folder: modify, create a copy, export to the
' desktop, import, remove, or restore the default. Load and the create, import and remove helpers
' each build the list the same way: the default name first, then the other top-level folders, then
' the "other" entry last. Button1_Click stores the selection in the shared fields index and
' ColName before it dispatches, and the helpers read ColName from there, so they must only be
' reached through that handler. The radio-button handlers only change the hint in Label1.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem 'Added 20190903 for 4.8 compatibility
Imports Microsoft.VisualBasic.FileIO

Public Class CustomDefaultParts
    ''' <summary>
    ''' wApp is taken from the add-in once, when the pane is built, and every handler uses it.
    ''' </summary>
    Dim wApp As Word.Application = Globals.ThisAddIn.Application
    Dim ColName As String = Nothing
    ''' <summary>
    ''' defaultName is the user's preferred collection name. It is pinned at the top of the list and
    ''' filtered out of the folder scan so that it appears only once.
    ''' </summary>
    Dim defaultName As String = ThisAddIn.uPrefCollectionFile, index As Integer = 0
    Dim oldName(16) As String, newName(33) As String 'array to store old & new text fields
    Private Sub CustomLGProParts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Leftover task panes are removed before the list is filled.
        Globals.ThisAddIn.RemoveOrphanedTaskPanes()
        ListBox1.Items.Add(defaultName)
        ' List current Collections (after <Default>) -- Added 20190903 for 4.8 compatibility
        Dim Folder As String, LastBS As Integer
        For Each Collection As String In My.Computer.FileSystem.GetDirectories(ThisAddIn.LGPMasters, FileIO.SearchOption.SearchTopLevelOnly)
            ' The folder name is the text after the last separator, e.g. "C:\Masters\Sales" gives
            ' "Sales". The default folder is skipped because it was already added at the top.
            LastBS = InStrRev(Collection, IO.Path.DirectorySeparatorChar)
            Folder = Mid(Collection, LastBS + 1)
            If Folder <> defaultName Then ListBox1.Items.Add(Folder)
        Next
        ' The "other" entry is not a folder. Button1_Click reads it as "a collection from
        ' outside", which only Import accepts.
        ListBox1.Items.Add(My.Resources.cMsg_Other)
        Label1.Text = Nothing
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With On Error Resume Next, a failing statement does not stop the handler. Only the
        ' document open below is followed by an explicit Err check.
        On Error Resume Next
        Dim noProductMessage As String = My.Resources.mod_Custom_RUmessage
        Dim noProduct As String = My.Resources.mod_Custom_ATmessage & " "
        ' The license check comes before the selection is read, so an unlicensed user gets the
        ' message whatever is selected.
        If ThisAddIn.ProductIsLicensed = False Then
            MsgBox(noProductMessage, vbExclamation, noProduct & wApp.UserName) : Exit Sub
        End If
        index = ListBox1.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected. The handler then only shows a hint and
        ' stops.
        If index < 0 Then Beep() : Label1.Text = My.Resources.pane_Collection_NotSelected : Me.Refresh() : Exit Sub
        ColName = ListBox1.SelectedItem
        ' Each branch maps the selected name to one action. The "other" entry is refused by every
        ' action except Import, and Import refuses every real collection.
        If ButtonModify.Checked = True Then
            Select Case ColName
                Case My.Resources.cMsg_Other
                    Beep() : Label1.Text = My.Resources.pane_Collection_CannotModifyOther : Me.Refresh() : Exit Sub
                Case Else
                    ' The collection's zMod.docx is opened with the password from GetLGPword. The
                    ' path assumes LGPMasters ends with a separator, e.g. "C:\M\" plus "Sales"
                    ' gives "C:\M\Sales\zMod.docx".
                    wApp.Documents.Open(ThisAddIn.LGPMasters & ColName & "\zMod.docx", PasswordDocument:=GetLGPword())
                    ' A failed open is reported, the error is cleared and the handler stops, so no
                    ' tab or pane work runs for a document that did not open.
                    If Err.Number <> 0 Then MsgBox(Err.Description, vbExclamation, ThisAddIn.LGPVersion) : Err.Clear() : Beep() : Exit Sub
                    ' The tab is not activated when Word reports version "12.0".
                    If wApp.Version <> "12.0" Then Ribbon1.MyRibbon.ActivateTab("LGPTab")
                    ' This clears any error left by the tab call before the product check
                    ' runs.
                    If Err.Number <> 0 Then Err.Clear()
                    ' Only when ProductName matches this string is the opened document handed to
                    ' CustomPartsModify, with -1 and the listed flags. The custom parts panes are
                    ' then removed.
                    If ThisAddIn.ProductName = "SyvaTec Pro" Then
                        Globals.ThisAddIn.CustomPartsModify(ColName, wApp.ActiveDocument, -1, False, False, False, False, False, "", "", True)
                        Globals.ThisAddIn.RemoveCustomPartsTaskPanes()
                    End If
            End Select
        ElseIf ButtonCreate.Checked = True Then
            Select Case ColName
                Case My.Resources.cMsg_Other
                    Beep() : Label1.Text = My.Resources.pane_Collection_CannotSourceOther : Me.Refresh() : Exit Sub
                Case Else : CopyInternalCollection() : Exit Sub
            End Select
        ElseIf ButtonExport.Checked = True Then
            Select Case ColName
                Case My.Resources.cMsg_Other
                    Beep() : Label1.Text = My.Resources.pane_Collection_CannotExportOther : Me.Refresh() : Exit Sub
                Case Else : ExportInternalCollection() : Exit Sub
            End Select
        ElseIf ButtonImport.Checked = True Then
            Select Case ColName
                Case My.Resources.cMsg_Other : ImportExternalCollection() : Exit Sub
                ' Import is refused for any listed collection because it only brings in folders
                ' from elsewhere.
                Case Else : Beep() : Label1.Text = ColName & " " & My.Resources.pane_Collection_AlreadyExists : Me.Refresh() : Exit Sub
            End Select
        ElseIf ButtonRemove.Checked = True Then
            Select Case ColName
                Case My.Resources.cMsg_Other : Beep()
                    Label1.Text = My.Resources.pane_Collection_CannotRemoveOther : Me.Refresh() : Exit Sub
                ' The default collection can be restored but never removed.
                Case defaultName : Beep()
                    Label1.Text = My.Resources.pane_Collection_CannotRemoveDefault & " " & defaultName : Me.Refresh() : Exit Sub
                Case Else : RemoveInternalCollection() : Exit Sub
            End Select
        ElseIf ButtonRestore.Checked = True Then
            Select Case ColName
                Case My.Resources.cMsg_Other : Beep()
                    Label1.Text = My.Resources.pane_Collection_CannotRestoreOther : Me.Refresh() : Exit Sub
                ' Restore is accepted only for the default entry. RestoreInternalCollection is the
                ' last statement reached on this path.
                Case defaultName : RestoreInternalCollection()
                Case Else : Beep()
                    Label1.Text = My.Resources.pane_Collection_CannotRestoreCollection & " " & ColName : Me.Refresh() : Exit Sub
            End Select
        End If
    End Sub
    Private Sub ButtonCreate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCreate.CheckedChanged
        If ButtonCreate.Checked = True Then Label1.Text = My.Resources.pane_Collection_SelectToSource : Me.Refresh()
    End Sub
    Private Sub ButtonModify_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonModify.CheckedChanged
        If ButtonModify.Checked = True Then Label1.Text = My.Resources.pane_Collection_SelectToModify : Me.Refresh()
    End Sub
    Private Sub ButtonImport_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonImport.CheckedChanged
        If ButtonImport.Checked = True Then Label1.Text = My.Resources.pane_Collection_SelectTheOther : Me.Refresh()
    End Sub
    Private Sub ButtonExport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExport.CheckedChanged
        If ButtonExport.Checked = True Then Label1.Text = My.Resources.pane_Collection_SelectToExport : Me.Refresh()
    End Sub
    Private Sub ButtonRestore_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRestore.CheckedChanged
        If ButtonRestore.Checked = True Then Label1.Text = My.Resources.pane_Collection_SelectTheDefault & " " & defaultName : Me.Refresh()
    End Sub
    Private Sub ButtonRemove_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRemove.CheckedChanged
        If ButtonRemove.Checked = True Then Label1.Text = My.Resources.pane_Collection_SelectToRemove : Me.Refresh()
    End Sub
    Private Sub CopyInternalCollection()
        Dim newColName = InputBox(My.Resources.pane_Collection_NewCollectionPrompt1, My.Resources.pane_Collection_NewCollectionPrompt2, My.Resources.pane_Collection_NewCollectionPrompt3)
        ' The new name must not match an existing folder. If it does, creation is cancelled before
        ' anything is copied.
        If Directory.Exists(ThisAddIn.LGPMasters & newColName) Then
            MsgBox(newColName & " " & My.Resources.pane_Collection_AlreadyExists & vbCr & vbCr & My.Resources.pane_Collection_MustBeUnique, vbExclamation, ThisAddIn.LGPVersion)
            Label1.Text = My.Resources.pane_Collection_CreateCancelled : Beep() : Exit Sub
        End If
        ' The whole selected folder tree is copied under the new name, e.g. "Sales" to "Sales2" in
        ' the masters folder. The list is then rebuilt so the new folder shows up.
        My.Computer.FileSystem.CopyDirectory(ThisAddIn.LGPMasters & ColName, ThisAddIn.LGPMasters & newColName)
        MsgBox(My.Resources.cMsg_ActionSuccessful, vbInformation, ThisAddIn.LGPVersion)
        ' Clearing and refilling repeats the Load listing, keeping the default first and "other"
        ' last.
        ListBox1.Items.Clear()
        ListBox1.Items.Add(defaultName)
        ' List current Collections (after <Default>) -- Added 20190903 for 4.8 compatibility
        Dim Folder As String, LastBS As Integer
        For Each Collection As String In My.Computer.FileSystem.GetDirectories(ThisAddIn.LGPMasters, FileIO.SearchOption.SearchTopLevelOnly)
            LastBS = InStrRev(Collection, IO.Path.DirectorySeparatorChar)
            Folder = Mid(Collection, LastBS + 1)
            If Folder <> defaultName Then ListBox1.Items.Add(Folder)
        Next
        ListBox1.Items.Add(My.Resources.cMsg_Other)
        Me.Refresh()
    End Sub
    Private Sub ExportInternalCollection()
        ' Export targets a folder of the same name on the desktop. If one already exists, the
        ' export stops instead of merging into it.
        If Directory.Exists(ThisAddIn.UserDeskTop & ColName) Then
            MsgBox(ColName & " " & My.Resources.pane_Collection_AlreadyExistsOnDesktop & vbCr & vbCr & My.Resources.pane_Collection_RenameOrRemove, vbExclamation, ThisAddIn.LGPVersion)
            Label1.Text = My.Resources.pane_Collection_ExportCancelled : Beep() : Exit Sub
        End If
        ' The collection is copied, not moved, so it stays available in the masters folder.
        My.Computer.FileSystem.CopyDirectory(ThisAddIn.LGPMasters & ColName, ThisAddIn.UserDeskTop & ColName)
        MsgBox(My.Resources.cMsg_ActionSuccessful & vbCr & vbCr & My.Resources.pane_Collection_FolderNowOnDesktop, vbInformation, ThisAddIn.LGPVersion)
    End Sub
    Private Sub ImportExternalCollection()
        ' Word's own folder picker is used. With AllowMultiSelect set, several folders can be
        ' chosen in one pass.
        Dim fd As FileDialog = wApp.FileDialog(MsoFileDialogType.msoFileDialogFolderPicker)
        fd.AllowMultiSelect = True
        fd.InitialFileName = ThisAddIn.MyDocs
        fd.Title = My.Resources.pane_Collection_SelectFoldersToImport
        ' Show returns 0 when the user cancels, and nothing is copied.
        If fd.Show = 0 Then Label1.Text = My.Resources.pane_Collection_ImportCancelled : Exit Sub
        Dim lastSlash As Integer, exportPath As String
        ' SelectedItems is 1-based, hence 1 To Count. Each folder keeps the name after its last
        ' backslash, e.g. "C:\Docs\Sales" becomes "Sales". A name that already exists is skipped
        ' with a message while the rest are still imported.
        For iRem As Integer = 1 To fd.SelectedItems.Count
            lastSlash = InStrRev(fd.SelectedItems(iRem), "\")
            exportPath = Mid((fd.SelectedItems(iRem)), lastSlash + 1)
            If Directory.Exists(ThisAddIn.LGPMasters & exportPath) Then
                MsgBox(exportPath & " " & My.Resources.pane_Collection_AlreadyExists & vbCr & vbCr & My.Resources.pane_Collection_ImportSkipped, vbExclamation, ThisAddIn.LGPVersion)
            Else : My.Computer.FileSystem.CopyDirectory(fd.SelectedItems(iRem), ThisAddIn.LGPMasters & exportPath)
            End If
        Next : fd = Nothing
        ' The success message appears after the loop whether or not some folders were skipped.
        MsgBox(My.Resources.cMsg_ActionSuccessful, vbInformation, ThisAddIn.LGPVersion)
        ListBox1.Items.Clear()
        ListBox1.Items.Add(defaultName)
        ' List current Collections (after <Default>) -- Added 20190903 for 4.8 compatibility
        Dim Folder As String, LastBS As Integer
        For Each Collection As String In My.Computer.FileSystem.GetDirectories(ThisAddIn.LGPMasters, FileIO.SearchOption.SearchTopLevelOnly)
            LastBS = InStrRev(Collection, IO.Path.DirectorySeparatorChar)
            Folder = Mid(Collection, LastBS + 1)
            If Folder <> defaultName Then ListBox1.Items.Add(Folder)
        Next
        ListBox1.Items.Add(My.Resources.cMsg_Other)
        Me.Refresh()
    End Sub
    Private Sub RemoveInternalCollection()
        ' With vbYesNo only Yes or No can come back. No cancels; Yes falls through to the delete.
        Select Case MsgBox(My.Resources.pane_Collection_AboutToDelete & " " & ColName & vbCr & vbCr & My.Resources.cMsg_WantToContinue, vbExclamation + vbYesNo, ThisAddIn.LGPVersion)
            Case vbNo : Label1.Text = My.Resources.pane_Collection_DeleteCancelled : Beep() : Exit Sub
            Case vbYes
        End Select
        ' DeleteAllContents removes the folder together with everything inside it.
        My.Computer.FileSystem.DeleteDirectory(ThisAddIn.LGPMasters & ColName, FileIO.DeleteDirectoryOption.DeleteAllContents)
        MsgBox(My.Resources.cMsg_ActionSuccessful, vbInformation, ThisAddIn.LGPVersion)
        ListBox1.Items.Clear()
        ListBox1.Items.Add(defaultName)
        ' List current Collections (after <Default>) -- Added 20190903 for 4.8 compatibility
        Dim Folder As String, LastBS As Integer
        For Each Collection As String In My.Computer.FileSystem.GetDirectories(ThisAddIn.LGPMasters, FileIO.SearchOption.SearchTopLevelOnly)
            LastBS = InStrRev(Collection, IO.Path.DirectorySeparatorChar)
            Folder = Mid(Collection, LastBS + 1)
            If Folder <> defaultName Then ListBox1.Items.Add(Folder)
        Next
        ' The list is rebuilt so the deleted collection no longer appears.
        ListBox1.Items.Add(My.Resources.cMsg_Other) : Me.Refresh()
    End Sub
    ''' <summary>
    ''' After the user agrees, copies the default collection laid down in Program Files over the
    ''' user's default collection. Files of the same name are replaced; files the user added stay.
    ''' </summary>
    Private Sub RestoreInternalCollection()
        Select Case MsgBox(My.Resources.mod_Common_ConfirmRestore & vbCr & vbCr & My.Resources.cMsg_WantToContinue, vbExclamation + vbYesNo, ThisAddIn.LGPVersion)
            Case vbNo : Beep() : Exit Sub
            Case vbYes
        End Select
        ' The target is built from LGPDefault, not from defaultName in the list. The final True
        ' lets existing files be overwritten.
        My.Computer.FileSystem.CopyDirectory(ThisAddIn.pfMstDefault, ThisAddIn.LGPMasters & ThisAddIn.LGPDefault, True)
        MsgBox(My.Resources.cMsg_ActionSuccessful, vbInformation, ThisAddIn.LGPVersion)
    End Sub
    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        ' The active document is closed and the custom parts panes are removed. Word itself quits
        ' if no document remains open.
        wApp.ActiveDocument.Close() : Globals.ThisAddIn.RemoveCustomPartsTaskPanes()
        If wApp.Documents.Count = 0 Then wApp.Quit()
    End Sub
    ''' <summary>
    ''' The value "Q1" is read from the registry path HKEY_CU_Path and decrypted with Simple3Des.
    ''' The result is the password used to open zMod.docx.
    ''' </summary>
    Private Function GetLGPword() As String
        Dim dec As New Simple3Des("YOUR_DECRYPTION_KEY")
        Dim cryptData As String = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q1", Nothing)
        Dim docWord As String = dec.DecryptData(cryptData) : cryptData = Nothing
        Return docWord
    End Function
    ''' <summary>
    ''' Each help picture plays a local video from LGPSupport when uPrefLocalHelp is set, and
    ''' otherwise opens the matching web page. This one shows how to create a collection.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If ThisAddIn.uPrefLocalHelp Then
            Process.Start(ThisAddIn.LGPSupport & "Create New Custom Collection.mp4")
        Else : Process.Start("https://www.videos.example/video-create-how-to-collection-syvatec-pro/")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the create help, for modifying a collection.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If ThisAddIn.uPrefLocalHelp Then
            Process.Start(ThisAddIn.LGPSupport & "Modify a Collection.mp4")
        Else : Process.Start("https://www.videos.example/video-modify-a-collection-how-to-syvatec-pro/")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern, for importing a collection.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        If ThisAddIn.uPrefLocalHelp Then
            Process.Start(ThisAddIn.LGPSupport & "Import Collection - How To.mp4")
        Else : Process.Start("https://www.videos.example/video-import-collection-how-to-syvatec-pro/")
        End If
    End Sub
    ''' <summary>
    ''' Same pattern, for exporting a collection.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        If ThisAddIn.uPrefLocalHelp Then
            Process.Start(ThisAddIn.LGPSupport & "Export - How to Export a Collection.mp4")
        Else : Process.Start("https://www.videos.example/video-export-collection-how-to-syvatec-pro/")
        End If
    End Sub
End Class
