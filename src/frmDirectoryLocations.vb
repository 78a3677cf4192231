' Lets the user choose new folders for the local library, the master library and the GCL path, and
' can move the current folder's contents to the new one. Each browse handler builds a candidate
' path in its New textbox and raises a pending flag. The matching Set handler checks that the
' folder exists, stores it (in ThisAddIn globals and the registry, or the registry alone for GCL)
' and clears the textbox, whose TextChanged handler lowers the flag. Each Move handler copies the
' current folder, deletes it, then triggers Set through PerformClick. OK will not close while any
' flag is still raised, so a picked path that was never applied is not dropped by OK.
Option Strict Off
Option Explicit On

Public Class frmDirectoryLocations

    ''' <summary>
    ''' Pending flags: each is raised by its browse handler when it produces a non-empty new path
    ''' that Set has not yet applied, and is lowered only by the matching TextChanged handler.
    ''' </summary>
    Private nLocal As Boolean = False
    Private nMaster As Boolean = False
    Private nGCL As Boolean = False

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click

        ' Any pending pick blocks closing: the status line gets the failure text, one message box
        ' appears per pending path naming its folder (or the publisher for GCL), and the dialog
        ' stays open with DialogResult unchanged.
        If nLocal = True Or nMaster = True Or nGCL = True Then
            Beep()
            MsgText.Text = My.Resources.frmDirectory_FailedToSet
            If nLocal = True Then
                TabPage1.Focus()
                MsgBox(My.Resources.frmDirectory_FailedToSet + vbCr + My.Resources.folder_LGPro_Library_Local, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            End If
            If nMaster = True Then
                TabPage2.Focus()
                MsgBox(My.Resources.frmDirectory_FailedToSet + vbCr + My.Resources.folder_LGPro_Library_Master, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            End If
            If nGCL = True Then
                TabPage3.Focus()
                MsgBox(My.Resources.frmDirectory_FailedToSet + vbCr + ThisAddIn.Publisher, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
                Exit Sub
            End If
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Closes without checking the flags; whatever Set or Move already did (globals, registry,
    ''' moved files) stays, because those handlers apply their changes at once.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmDirectoryLocations_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' For Elements Pro the GCL tab is removed, so its browse, move and set buttons are out of
        ' reach.
        If ThisAddIn.ProductName = "Elements Pro" Then
            PictureBox1.Image = My.Resources.LGP_Elements_Small
            TabControl1.TabPages.Remove(TabPage3)
        End If

        MsgText.Text = ""

        TabPage1.Text = My.Resources.folder_LGPro_Library_Local
        TabPage2.Text = My.Resources.folder_LGPro_Library_Master

        CurrentLocal.Text = ThisAddIn.LGProLibLcl
        CurrentMaster.Text = ThisAddIn.LGProLibMst

        ' With Option Strict Off the Object from GetValue is assigned straight to Text; a missing
        ' value yields the Nothing default.
        CurrentGCL.Text = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "GCL_MasterPath", Nothing)

    End Sub

    Private Sub NewLocalBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewLocalBrowse.Click

        MsgText.Text = ""

        With Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFolderPicker)
            ' Strips the library folder name so the picker starts in its parent: if the current
            ' path is D:\Work\ followed by that name and a backslash, the picker opens at
            ' D:\Work\.
            .InitialFileName = Replace(CurrentLocal.Text, My.Resources.folder_LGPro_Library_Local + "\", "")
            .AllowMultiSelect = False

            ' Use the Show method to display the Open dialog box and 
            ' return the user's action (whether he clicked the button 
            ' labeled Open or the one labeled Cancel).
            If .Show Then
                ' If the user selects a folder, do what ever you want here.
                NewLocal.Text = .SelectedItems(1) + "\"

                'Test
                '----------
                If NewLocal.Text.Contains(My.Resources.folder_LGPro_Library_Local) Then
                    ' A pick that already names the library folder is kept as is unless it equals
                    ' the current path; clearing the box then fires NewLocal_TextChanged, which
                    ' lowers nLocal.
                    If CurrentLocal.Text = NewLocal.Text Then
                        Beep()
                        MsgText.Text = My.Resources.cMsg_ActionFailed + " - " + My.Resources.cMsg_DirectoryExists
                        NewLocal.Text = ""
                    End If
                Else
                    ' Any other pick gets the library folder appended: picking E:\Libs gives
                    ' E:\Libs\ plus the folder name and a backslash.
                    NewLocal.Text = NewLocal.Text + My.Resources.folder_LGPro_Library_Local + "\"
                End If

                ' In a single-line If the colon puts both statements under the condition, and
                ' comparing with Nothing is an empty-string test in VB, so a cleared duplicate
                ' neither enables OK nor raises nLocal.
                If NewLocal.Text <> Nothing Then OK_Button.Enabled = True : nLocal = True

            End If
        End With
    End Sub

    Private Sub NewMasterBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewMasterBrowse.Click
        MsgText.Text = ""

        With Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFolderPicker)
            ' Same start-folder rule as the local browse, using the master library folder name.
            .InitialFileName = Replace(CurrentMaster.Text, My.Resources.folder_LGPro_Library_Master + "\", "")
            .AllowMultiSelect = False

            ' Use the Show method to display the Open dialog box and 
            ' return the user's action (whether he clicked the button 
            ' labeled Open or the one labeled Cancel).
            If .Show Then
                ' If the user selects a folder, do what ever you want here.

                NewMaster.Text = .SelectedItems(1) + "\"

                'Test
                '----------
                If NewMaster.Text.Contains(My.Resources.folder_LGPro_Library_Master) Then
                    If CurrentMaster.Text = NewMaster.Text Then
                        Beep()
                        MsgText.Text = My.Resources.cMsg_ActionFailed + " - " + My.Resources.cMsg_DirectoryExists
                        NewMaster.Text = ""
                    End If
                Else
                    NewMaster.Text = NewMaster.Text + My.Resources.folder_LGPro_Library_Master + "\"
                End If

                ' As with the local picker, only a non-empty result enables OK and raises nMaster.
                If NewMaster.Text <> Nothing Then OK_Button.Enabled = True : nMaster = True

            End If
        End With
    End Sub

    Private Sub NewGCLBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewGCLBrowse.Click
        MsgText.Text = ""

        With Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFolderPicker)
            ' Unlike the library pickers, the start folder comes from the zPath value under
            ' HKEY_CU, not from the current GCL path.
            .InitialFileName = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU, "zPath", Nothing)
            .AllowMultiSelect = False

            If .Show Then

                NewGCL.Text = .SelectedItems(1) + "\"

                'Test
                '----------
                If NewGCL.Text.Contains(ThisAddIn.Publisher + "\" + ThisAddIn.ProductName + "\" + ThisAddIn.ProductVersion) Then
                    ' The same-path check runs only when the pick contains
                    ' Publisher\ProductName\ProductVersion. Other picks get those folders
                    ' appended.
                    If CurrentGCL.Text = NewGCL.Text Then
                        Beep()
                        MsgText.Text = My.Resources.cMsg_ActionFailed + " - " + My.Resources.cMsg_DirectoryExists
                        NewGCL.Text = ""
                    End If
                Else
                    ' Example: picking E:\Share gives E:\Share\ followed by
                    ' Publisher\ProductName\ProductVersion\ taken from ThisAddIn.
                    NewGCL.Text = NewGCL.Text + ThisAddIn.Publisher + "\" + ThisAddIn.ProductName + "\" + ThisAddIn.ProductVersion + "\"
                End If

                ' Same non-empty test as the other pickers; this one raises nGCL.
                If NewGCL.Text <> Nothing Then OK_Button.Enabled = True : nGCL = True

            End If
        End With
    End Sub

    Private Sub NewLocalMove_Click(sender As Object, e As EventArgs) Handles NewLocalMove.Click

        MsgText.Text = ""

        Try
            ' The destination must not exist yet; Directory.Exists is false for an empty string,
            ' so an empty new path passes here, and any error the copy then raises lands in the
            ' Catch.
            If System.IO.Directory.Exists(NewLocal.Text) Then
                MsgText.Text = My.Resources.cMsg_ActionFailed + " - " + My.Resources.cMsg_DirectoryExists
                Beep()
                Exit Sub
            End If

            ' The delete runs only after CopyDirectory returns normally, because an exception
            ' jumps straight to the Catch.
            Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(CurrentLocal.Text, NewLocal.Text)
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteDirectory(CurrentLocal.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)

            ' DoEvents lets queued UI messages run before Set is triggered; Set now finds the
            ' newly created folder, applies it and clears NewLocal.
            Windows.Forms.Application.DoEvents()

            NewLocalSet.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            MsgText.Text = My.Resources.cMsg_ErrorMsg
        End Try

    End Sub

    Private Sub NewMasterMove_Click(sender As Object, e As EventArgs) Handles NewMasterMove.Click

        MsgText.Text = ""

        Try
            ' Same copy-then-delete sequence as the local move, ending in NewMasterSet.
            If System.IO.Directory.Exists(NewMaster.Text) Then
                MsgText.Text = My.Resources.cMsg_ActionFailed + " - " + My.Resources.cMsg_DirectoryExists
                Beep()
                Exit Sub
            End If

            Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(CurrentMaster.Text, NewMaster.Text)
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteDirectory(CurrentMaster.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)

            Windows.Forms.Application.DoEvents()

            NewMasterSet.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            MsgText.Text = My.Resources.cMsg_ErrorMsg
        End Try

    End Sub

    Private Sub NewGCLMove_Click(sender As Object, e As EventArgs) Handles NewGCLMove.Click

        MsgText.Text = ""

        Try
            ' The GCL move follows the same sequence; its source is the registry-backed path shown
            ' in CurrentGCL.
            If System.IO.Directory.Exists(NewGCL.Text) Then
                MsgText.Text = My.Resources.cMsg_ActionFailed + " - " + My.Resources.cMsg_DirectoryExists
                Beep()
                Exit Sub
            End If

            Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(CurrentGCL.Text, NewGCL.Text)
            Microsoft.VisualBasic.FileIO.FileSystem.DeleteDirectory(CurrentGCL.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)

            Windows.Forms.Application.DoEvents()

            NewGCLSet.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            MsgText.Text = My.Resources.cMsg_ErrorMsg
        End Try

    End Sub

    Private Sub NewLocalSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewLocalSet.Click

        Try

            MsgText.Text = ""

            ' Or does not short-circuit, but both tests accept an empty string without error; a
            ' path that is not on disk is refused, so this handler does not point the global at a
            ' missing folder.
            If NewLocal.Text = "" Or Not System.IO.Directory.Exists(NewLocal.Text) Then
                Beep()
                MsgText.Text = My.Resources.frmDirectory_FailedToSet + " - " + My.Resources.folder_LGPro_Library_Local
                Exit Sub
            Else

                'Set global variables
                '-------------------------------------
                ThisAddIn.LGProLibLcl = NewLocal.Text
                ' The z path is the new root plus the registry files folder and a backslash; it
                ' relies on the root ending in a backslash, which the browse handler adds.
                ThisAddIn.LGProLibLclz = ThisAddIn.LGProLibLcl + My.Resources.folder_RegistryFiles + "\"

                'Update registry
                '------------------------------------------
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU, "zLibLocal", ThisAddIn.LGProLibLcl)

                CurrentLocal.Text = ThisAddIn.LGProLibLcl
                ' Clearing the box fires NewLocal_TextChanged, which lowers nLocal so OK can
                ' close.
                NewLocal.Text = ""
                MsgText.Text = My.Resources.cMsg_ActionSuccessful
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            MsgText.Text = My.Resources.cMsg_ErrorMsg
        End Try

    End Sub

    Private Sub NewMasterSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewMasterSet.Click
        Try

            MsgText.Text = ""

            If NewMaster.Text = "" Or Not System.IO.Directory.Exists(NewMaster.Text) Then
                Beep()
                MsgText.Text = My.Resources.frmDirectory_FailedToSet + " - " + My.Resources.folder_LGPro_Library_Master
                Exit Sub
            Else

                'Set global variables
                '-------------------------------------
                ThisAddIn.LGProLibMst = NewMaster.Text
                ' Derived the same way as the local z path, from the master root.
                ThisAddIn.LGProLibMstz = ThisAddIn.LGProLibMst + My.Resources.folder_RegistryFiles + "\"

                'Update registry
                '------------------------------------------
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU, "zLibMaster", ThisAddIn.LGProLibMst)

                CurrentMaster.Text = ThisAddIn.LGProLibMst
                ' Clearing lowers nMaster through NewMaster_TextChanged.
                NewMaster.Text = ""
                MsgText.Text = My.Resources.cMsg_ActionSuccessful
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            MsgText.Text = My.Resources.cMsg_ErrorMsg
        End Try
    End Sub

    Private Sub NewGCLSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewGCLSet.Click

        Try

            MsgText.Text = ""
            Dim tmp As String

            If NewGCL.Text = "" Or Not System.IO.Directory.Exists(NewGCL.Text) Then
                Beep()
                MsgText.Text = My.Resources.frmDirectory_FailedToSet + " - " + ThisAddIn.Publisher
                Exit Sub
            Else

                tmp = NewGCL.Text

                ' The GCL path is stored only in the registry, with no global, and is read back so
                ' that CurrentGCL shows what was actually stored.
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "GCL_MasterPath", tmp)
                CurrentGCL.Text = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "GCL_MasterPath", Nothing)
                NewGCL.Text = ""
                MsgText.Text = My.Resources.cMsg_ActionSuccessful

                ' Of the three Set handlers, only the GCL one sets Custom.chgsMade.
                Custom.chgsMade = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, ThisAddIn.LGPVersion)
            MsgText.Text = My.Resources.cMsg_ErrorMsg
        End Try
    End Sub

    Private Sub NewLocal_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NewLocal.TextChanged
        ' A non-empty change does not raise the flag; only the browse handler does that.
        If NewLocal.Text = "" Then
            nLocal = False
        End If

    End Sub

    Private Sub NewMaster_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NewMaster.TextChanged
        If NewMaster.Text = "" Then
            nMaster = False
        End If

    End Sub

    Private Sub NewGCL_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NewGCL.TextChanged
        ' This also fires when NewGCLSet or the duplicate check clears the box.
        If NewGCL.Text = "" Then
            nGCL = False
        End If

    End Sub

End Class
