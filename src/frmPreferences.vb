' A preferences dialog that moves a fixed set of options between the controls, the shared fields
' on ThisAddIn, and keys in the "Pref" section of an INI-style file at LGPMasters & LGPDefault &
' gPrefFile. On load, the controls are filled from the ThisAddIn fields. If the file is missing,
' those values are written out to create it; otherwise the file's values replace them in the
' controls. OK copies the controls back into ThisAddIn, then writes the same keys, then rebuilds
' the folder paths that hang off the chosen collection and refreshes the ribbon. The picker
' buttons change only the controls and LogoFilePath, so nothing is kept until OK succeeds.
Imports System.Windows.Forms

Public Class frmPreferences

    ''' <summary>
    ''' Holds the full path of the logo file, while Path_LogoFile shows only its file name. It is
    ''' filled on load and by the logo picker, and it is what OK saves.
    ''' </summary>
    Private LogoFilePath As String

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Try
            ' CSng follows the current culture. Empty or non-numeric text throws into the Catch
            ' before any field is set or key is written.
            Dim IconHeight As Single = CSng(Scale_Amount.Text)
            ' The ThisAddIn fields are set before any key is written. A failure while writing
            ' leaves these fields updated and only the keys before the failing one stored in the
            ' file.
            ThisAddIn.uPrefSlideFrame = CheckBox_Borders.Checked
            ThisAddIn.uPrefObjBlock = CheckBox_ObjectiveBlock.Checked
            ThisAddIn.uPrefObjFGonly = CheckBox_objFGOnly.Checked
            ThisAddIn.uPrefOddPage = CheckBox_OddPage.Checked
            ThisAddIn.uPrefRevDate = CheckBox_Revision.Checked
            ThisAddIn.uPrefIncCopyright = CheckBox_Copyright.Checked
            ThisAddIn.uPrefTimeBlock = CheckBox_TimeBlock.Checked
            ThisAddIn.uPrefTimeFGonly = CheckBox_timeFGOnly.Checked
            ThisAddIn.uPrefUpdates = CheckBox_Updates.Checked
            ThisAddIn.uPrefSlideNbrAbsolute = RadioButton_Absolute.Checked
            ThisAddIn.uPrefSlideNbrRestart = RadioButton_Restart.Checked
            ThisAddIn.uPrefSlideNbrSequential = RadioButton_Sequential.Checked
            ThisAddIn.uPrefCol2Hding = Col2Heading.Text
            ThisAddIn.uPrefCol3Hding = Col3Heading.Text
            ThisAddIn.uPreflogoFile = LogoFilePath
            ThisAddIn.uPrefCollectionFile = Path_Collection.Text
            ThisAddIn.uPrefCopyright = Copyright_Text.Text
            ThisAddIn.uPrefRevision = RevisionDate_Text.Text
            ThisAddIn.uPrefLabelBorder = CheckBox_LessonColumnBorders.Checked
            ThisAddIn.uPrefSyncPageCol3 = CheckBox_SyncPageRefs.Checked
            ThisAddIn.uPrefScriptIconHeight = IconHeight

            ' Must be built the same way as IniFile in frmPreferences_Load, so that the keys read
            ' on the next load are the ones written here.
            Dim NewFile As String = ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile
            ' Booleans go through CStr and become "True" or "False", the form CBool parses back in
            ' frmPreferences_Load.
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Borders") = CStr(CheckBox_Borders.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Objective") = CStr(CheckBox_ObjectiveBlock.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "ObjFGOnly") = CStr(CheckBox_objFGOnly.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "OddPage") = CStr(CheckBox_OddPage.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Revision") = CStr(CheckBox_Revision.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "IncCopyright") = CStr(CheckBox_Copyright.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Time") = CStr(CheckBox_TimeBlock.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "TimeFGOnly") = CStr(CheckBox_timeFGOnly.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Update") = CStr(CheckBox_Updates.Checked)
            ' The three numbering choices are stored as three separate keys rather than one value.
            ' Load reads each one back into its own radio button.
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Absolute") = CStr(RadioButton_Absolute.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Restart") = CStr(RadioButton_Restart.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Sequential") = CStr(RadioButton_Sequential.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Column2") = Col2Heading.Text
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Column3") = Col3Heading.Text
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "LogoFile") = LogoFilePath
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "PrefCollection") = Path_Collection.Text
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "Copyright") = Copyright_Text.Text
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "RevisionText") = RevisionDate_Text.Text
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "ColLabelBorder") = CStr(CheckBox_LessonColumnBorders.Checked)
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "SyncPageRef") = CStr(CheckBox_SyncPageRefs.Checked)
            ' The raw text is stored here, not the parsed IconHeight. The key holds whatever the
            ' user typed, which the CSng at the top has already accepted.
            Common.wApp.System.PrivateProfileString(NewFile, "Pref", "ScriptIconHeight") = Scale_Amount.Text

            ' Only the folder name is kept in uPrefCollectionFile, so the collection is taken to
            ' sit directly under LGPMasters. For example, with LGPMasters "C:\M\" and collection
            ' "Coll", the UI folder becomes "C:\M\Coll\UI\", icons go in "C:\M\Coll\UI\MY\", and
            ' temp files in "C:\M\Coll\UI\Temp\".
            ThisAddIn.LGPUserInterface = ThisAddIn.LGPMasters & ThisAddIn.uPrefCollectionFile & "\UI\"
            ThisAddIn.LGPUserMYIcons = ThisAddIn.LGPUserInterface & "MY\"
            ThisAddIn.LGPUserTempDir = ThisAddIn.LGPUserInterface & "Temp\"
            ' Invalidate makes the ribbon query its callbacks again, so controls that depend on
            ' the new preferences or paths are redrawn.
            Ribbon1.MyRibbon.Invalidate()

            ' After a successful save the dialog stays open. The Cancel button is relabelled as a
            ' close button and takes focus, so the next click just closes the form.
            Cancel_Button.Focus()
            Cancel_Button.Text = My.Resources.cMsg_Close
            MsgText.Text = My.Resources.cMsg_ActionSuccessful & ". " & My.Resources.cMsg_ClickClose

            MsgText.ForeColor = Color.Blue
            ' Refresh repaints the blue message before the beep sounds.
            Me.Refresh()
            Beep()

        Catch ex As Exception
            ' Any exception, whether from CSng or from a key write, ends up here. Fields and keys
            ' set before the failure stay as they are.
            MsgText.Text = My.Resources.cMsg_ActionFailed
            MsgText.ForeColor = Color.Red
            Beep()
        End Try

    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        ' The result is Cancel even after a successful OK, because OK never sets DialogResult or
        ' closes the form.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmPreferences_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With Resume Next, a failing statement is skipped and loading goes on. For example, CBool
        ' on an empty or missing key throws, and that control keeps the value it was given from
        ' ThisAddIn just above.
        On Error Resume Next
        MsgText2.Text = My.Resources.ForHelp
        MsgText.Text = "This is SyvaTec Pro: All ""LGPro"" options are enabled."
        ' Keeps the dialog above the host window. DesignerSettings_Click lowers it while the child
        ' dialog is open.
        Me.TopMost = True
        ' Swaps the icon, help logo and banner text when the product name matches this one string.
        ' The extra control changes for the same name are made further down, in the Else branch.
        If ThisAddIn.ProductName = "Elements Pro" Then
            Me.Icon = My.Resources.LGProElements
            WrittenHelpLogo.Image = My.Resources.LGP_Elements_Small
            MsgText.Text = "This is Elements Pro: All ""Elements"" options are enabled."
        End If

        ' The controls are first filled from the ThisAddIn fields. These values are either written
        ' out as the initial file or overwritten by the file's values below.
        CheckBox_Borders.Checked = ThisAddIn.uPrefSlideFrame
        CheckBox_ObjectiveBlock.Checked = ThisAddIn.uPrefObjBlock
        CheckBox_objFGOnly.Checked = ThisAddIn.uPrefObjFGonly
        CheckBox_OddPage.Checked = ThisAddIn.uPrefOddPage
        CheckBox_Revision.Checked = ThisAddIn.uPrefRevDate
        CheckBox_Copyright.Checked = ThisAddIn.uPrefIncCopyright
        CheckBox_TimeBlock.Checked = ThisAddIn.uPrefTimeBlock
        CheckBox_timeFGOnly.Checked = ThisAddIn.uPrefTimeFGonly
        CheckBox_Updates.Checked = ThisAddIn.uPrefUpdates
        RadioButton_Absolute.Checked = ThisAddIn.uPrefSlideNbrAbsolute
        RadioButton_Restart.Checked = ThisAddIn.uPrefSlideNbrRestart
        RadioButton_Sequential.Checked = ThisAddIn.uPrefSlideNbrSequential
        Col2Heading.Text = ThisAddIn.uPrefCol2Hding
        Col3Heading.Text = ThisAddIn.uPrefCol3Hding
        LogoFilePath = ThisAddIn.uPreflogoFile
        ' Only the file name is shown, and the full path stays in LogoFilePath. For example,
        ' "C:\Pics\logo.png" is shown as "logo.png".
        Path_LogoFile.Text = System.IO.Path.GetFileName(LogoFilePath)
        Path_Collection.Text = ThisAddIn.uPrefCollectionFile
        Copyright_Text.Text = ThisAddIn.uPrefCopyright
        RevisionDate_Text.Text = ThisAddIn.uPrefRevision
        CheckBox_LessonColumnBorders.Checked = ThisAddIn.uPrefLabelBorder
        CheckBox_SyncPageRefs.Checked = ThisAddIn.uPrefSyncPageCol3
        Scale_Amount.Text = ThisAddIn.uPrefScriptIconHeight.ToString

        ' A unit value of 0 is shown as inches and every other value as centimeters. This label
        ' only names the unit of Scale_Amount; no number is converted.
        If Common.wApp.Options.MeasurementUnit = 0 Then
            Scale_Measure.Text = "Inches"
        Else
            Scale_Measure.Text = "Centimeters"
        End If

        ' Same path as NewFile in OK_Button_Click.
        Dim IniFile As String = ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile
        ' First run: the file does not exist yet, so it is created from the current ThisAddIn
        ' values, which are also what the controls now show.
        If System.IO.File.Exists(IniFile) = False Then
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Borders") = CStr(CheckBox_Borders.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Objective") = CStr(CheckBox_ObjectiveBlock.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "ObjFGOnly") = CStr(CheckBox_objFGOnly.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "OddPage") = CStr(CheckBox_OddPage.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Revision") = CStr(CheckBox_Revision.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "IncCopyright") = CStr(CheckBox_Copyright.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Time") = CStr(CheckBox_TimeBlock.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "TimeFGOnly") = CStr(CheckBox_timeFGOnly.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Update") = CStr(CheckBox_Updates.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Absolute") = CStr(RadioButton_Absolute.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Restart") = CStr(RadioButton_Restart.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Sequential") = CStr(RadioButton_Sequential.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Column2") = Col2Heading.Text
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Column3") = Col3Heading.Text
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "LogoFile") = LogoFilePath
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "PrefCollection") = Path_Collection.Text
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Copyright") = Copyright_Text.Text
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "RevisionText") = RevisionDate_Text.Text
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "ColLabelBorder") = CStr(CheckBox_LessonColumnBorders.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "SyncPageRef") = CStr(CheckBox_SyncPageRefs.Checked)
            Common.wApp.System.PrivateProfileString(IniFile, "Pref", "ScriptIconHeight") = Scale_Amount.Text
        Else
            ' Values read from the file go only into the controls. The ThisAddIn fields keep their
            ' current values until OK copies the controls into them.
            CheckBox_Borders.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Borders"))
            CheckBox_ObjectiveBlock.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Objective"))
            CheckBox_objFGOnly.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "ObjFGOnly"))
            CheckBox_OddPage.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "OddPage"))
            CheckBox_Revision.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Revision"))
            CheckBox_Copyright.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "IncCopyright"))
            CheckBox_TimeBlock.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Time"))
            CheckBox_timeFGOnly.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "TimeFGOnly"))
            CheckBox_Updates.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Update"))
            RadioButton_Absolute.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Absolute"))
            RadioButton_Restart.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Restart"))
            RadioButton_Sequential.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Sequential"))
            Col2Heading.Text = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Column2")
            Col3Heading.Text = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Column3")
            LogoFilePath = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "LogoFile")
            ' The file name is extracted again because LogoFilePath has just been replaced from
            ' the file.
            Path_LogoFile.Text = System.IO.Path.GetFileName(LogoFilePath)
            Path_Collection.Text = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "PrefCollection")
            Copyright_Text.Text = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "Copyright")
            RevisionDate_Text.Text = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "RevisionText")
            CheckBox_LessonColumnBorders.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "ColLabelBorder"))
            CheckBox_SyncPageRefs.Checked = CBool(Common.wApp.System.PrivateProfileString(IniFile, "Pref", "SyncPageRef"))
            Scale_Amount.Text = Common.wApp.System.PrivateProfileString(IniFile, "Pref", "ScriptIconHeight")
            ' Runs only when the file already existed, so on a first run these controls stay
            ' enabled. The two headings are emptied in the controls, so the next OK stores empty
            ' headings in both ThisAddIn and the file.
            If ThisAddIn.ProductName = "Elements Pro" Then
                CheckBox_OddPage.Enabled = False
                RadioButton_Restart.Enabled = False
                Col2Heading.Text = ""
                Col2Heading.Enabled = False
                Col3Heading.Text = ""
                Col3Heading.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same work as Button_Logo_Click: picks one logo file and updates LogoFilePath and
    ''' its display.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Dim fDialog As Microsoft.Office.Core.FileDialog = Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)

        ' Set the title of the dialog box.
        fDialog.Title = My.Resources.frmPreferences_SelectLogoFile

        ' The picker opens in the user's Pictures folder.
        fDialog.InitialFileName = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)

        ' Allow the user to select only one file.
        fDialog.AllowMultiSelect = False

        ' Removing all filters lists files of every type in the picker.
        fDialog.Filters.Clear()

        ' Show the dialog box.
        ' If the .Show method returns True, the user chose the Open button.
        ' Otherwise, the user chose the Cancel button.

        If fDialog.Show <> 0 Then
            fDialog.Filters.Clear()
            ' SelectedItems is indexed from 1. With AllowMultiSelect False, item 1 is the single
            ' chosen file.
            LogoFilePath = fDialog.SelectedItems.Item(1)
            Path_LogoFile.Text = System.IO.Path.GetFileName(LogoFilePath)
        Else
            fDialog.Filters.Clear()
            Exit Sub
        End If
        ' Clears the filters again through a fresh reference to the host's file picker, so the
        ' next picker the host opens starts with no filters.
        Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker).Filters.Clear()
        fDialog = Nothing

    End Sub

    ''' <summary>
    ''' Does the same work as Button_Collection_Click: picks a folder and keeps only its last name
    ''' in Path_Collection.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim initPath As String
        Dim fDialog As Microsoft.Office.Core.FileDialog = Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFolderPicker)


        ' Set the title of the dialog box.
        fDialog.Title = My.Resources.frmPreferences_SelectFolder        ' Set the initial path.
        ' LSet to one character less drops the last character of LGPMasters. For example, "C:\M\"
        ' becomes "C:\M", so the picker starts in the masters folder itself.
        initPath = LSet(ThisAddIn.LGPMasters, Len(ThisAddIn.LGPMasters) - 1)

        fDialog.InitialFileName = initPath

        ' Allow the user to select only one folder.
        fDialog.AllowMultiSelect = False

        ' Show the dialog box.
        ' If the .Show method returns True, the user chose the Open button.
        ' Otherwise, the user chose the Cancel button.

        If fDialog.Show <> 0 Then

            ' InStrRev finds the last backslash, and Mid keeps what follows it. For example,
            ' "C:\M\Coll" gives i = 5 and the text "Coll".
            Dim i As Integer = InStrRev(fDialog.SelectedItems.Item(1), "\")
            Path_Collection.Text = Mid(fDialog.SelectedItems.Item(1), i + 1)
        Else
            Exit Sub
        End If

        fDialog = Nothing
    End Sub

    Private Sub WrittenHelpLogo_Click(sender As Object, e As EventArgs) Handles WrittenHelpLogo.Click
        ' Opens the help text in a separate, non-modal window, so the preferences dialog stays
        ' usable.
        Dim frmHelp As New frmHelp
        frmHelp.Text = My.Resources.Help_WithPreferences
        frmHelp.RichTextBox1.Text = My.Resources.frmPreferences_Help
        frmHelp.Show()

    End Sub

    ''' <summary>
    ''' Shows a red warning each time sync page references is turned on. Turning it off leaves the
    ''' message as it was.
    ''' </summary>
    Private Sub CheckBox_SyncPageRefs_CheckedChanged(sender As Object, e As EventArgs)
        If CheckBox_SyncPageRefs.Checked = True Then
            MsgText.Text = "It is important that you read the instructions about this feature!"
            MsgText.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Picks the collection folder. Only its last name is kept, because OK rebuilds the full path
    ''' as LGPMasters &amp; name &amp; "\UI\".
    ''' </summary>
    Private Sub Button_Collection_Click(sender As Object, e As EventArgs) Handles Button_Collection.Click
        Dim initPath As String
        Dim fDialog As Microsoft.Office.Core.FileDialog = Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFolderPicker)


        ' Set the title of the dialog box.
        fDialog.Title = My.Resources.frmPreferences_SelectFolder        ' Set the initial path.
        ' Drops the last character of LGPMasters, normally its trailing backslash, so the picker
        ' starts in the masters folder.
        initPath = LSet(ThisAddIn.LGPMasters, Len(ThisAddIn.LGPMasters) - 1)

        fDialog.InitialFileName = initPath

        ' Allow the user to select only one folder.
        fDialog.AllowMultiSelect = False

        ' Show the dialog box.
        ' If the .Show method returns True, the user chose the Open button.
        ' Otherwise, the user chose the Cancel button.

        If fDialog.Show <> 0 Then

            ' Everything after the last backslash is kept. For example, "C:\M\Coll" yields "Coll";
            ' a folder outside LGPMasters still contributes only its last name.
            Dim i As Integer = InStrRev(fDialog.SelectedItems.Item(1), "\")
            Path_Collection.Text = Mid(fDialog.SelectedItems.Item(1), i + 1)
        Else
            Exit Sub
        End If

        fDialog = Nothing
    End Sub

    Private Sub Button_Logo_Click(sender As Object, e As EventArgs) Handles Button_Logo.Click
        ' Picks one logo file. The full path goes to LogoFilePath and only the file name is shown,
        ' and nothing is saved until OK.
        Dim fDialog As Microsoft.Office.Core.FileDialog = Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)

        ' Set the title of the dialog box.
        fDialog.Title = My.Resources.frmPreferences_SelectLogoFile

        fDialog.InitialFileName = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)

        ' Allow the user to select only one file.
        fDialog.AllowMultiSelect = False

        ' With no filters set, the picker shows files of every type.
        fDialog.Filters.Clear()

        ' Show the dialog box.
        ' If the .Show method returns True, the user chose the Open button.
        ' Otherwise, the user chose the Cancel button.

        If fDialog.Show <> 0 Then
            fDialog.Filters.Clear()
            ' Item 1 is the single selected file, because multi-select is off and the collection
            ' is indexed from 1.
            LogoFilePath = fDialog.SelectedItems.Item(1)
            Path_LogoFile.Text = System.IO.Path.GetFileName(LogoFilePath)
        Else
            ' On cancel, the filters are cleared and the previous LogoFilePath is kept.
            fDialog.Filters.Clear()
            Exit Sub
        End If
        ' Clears the filters through a new reference to the host's file picker, so the next picker
        ' the host opens starts with none.
        Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker).Filters.Clear()
        fDialog = Nothing

    End Sub

    Private Sub DesignerSettings_Click(sender As Object, e As EventArgs) Handles DesignerSettings.Click
        Dim frmPrefDesigner As New frmPrefDesigner
        ' This form gives up TopMost while the child dialog is shown, so the child is not hidden
        ' behind it. TopMost is restored after the child closes.
        Me.TopMost = False
        frmPrefDesigner.TopMost = True
        frmPrefDesigner.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmPrefDesigner.Dispose()
        Me.TopMost = True
    End Sub
End Class
