' Collects the settings for a new guidebook from a dialog and writes them into shared variables
' from ThisAddIn, which the caller reads once the form closes with DialogResult OK. Loading fills
' the collection list from the subfolders of LGPMasters and adapts the controls to the product and
' to a conversion from an old book. The radio-button handlers keep book type, column count and
' heading boxes consistent while the user edits. The OK handler checks the chosen collection,
' makes sure its UI folder holds every settings file by copying missing ones from the default
' master, and then reads the column widths from the table-format settings file.
Imports System.Windows.Forms
Imports DrateVel.ThisAddIn

Public Class frmStartNewBook
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        Dim strUI As String = Nothing

        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        ' Repaints at once so the cleared message is visible before the file copying below, which
        ' can take a moment.
        Refresh()

        If Button_Type_Facilitator.Checked = True Then
            TypeLeader = True
            Col2Label = Col2Heading.Text
            Col3Label = Col3Heading.Text
        Else
            TypeLeader = False
        End If

        If CheckBox_ContentPart.Checked = True Then
            StartPart = True
        Else
            StartPart = False
        End If


        ' This check comes after the facilitator block on purpose: a reference book always ends
        ' with TypeLeader False, even though the facilitator branch above may have set it.
        If Button_Type_Reference.Checked = True Then
            eLearning = True
            TypeLeader = False
        Else
            eLearning = False
        End If
        strUI = LGPUserInterface & LGPTableFormat

        ' An empty name is replaced by the placeholder, which the Load handler later highlights so
        ' the user can type over it.
        If TextBox_ProgramName.Text = "" Then
            TextBox_ProgramName.Text = "Course Name"
        End If
        strProgName = TextBox_ProgramName.Text

        If uPrefIncCopyright = True Then
            strCopyrightInfo = uPrefCopyright
        Else
            strCopyrightInfo = Nothing
        End If

        If uPrefRevDate = True Then
            ' The stored revision label is joined to today's date with one space between them.
            strRevDate = uPrefRevision & " " & Today()
        Else
            strRevDate = Nothing
        End If

        ' The 2-sided option is stored inverted, as btnOneSided False.
        If Button_Print_2Sided.Checked = True Then
            btnOneSided = False
        Else
            btnOneSided = True
        End If

        ' The block count is kept as the string "2" or "3", not as a number.
        If Button_Column_Two.Checked = True Then
            docBlock = "2"
        Else
            docBlock = "3"
        End If
        'one column is deprecated--only two or three are allowed
        docLayout = "2"

        If TextBox_CourseID.Text = "" Then
            CourseID = ""
        ElseIf TextBox_CourseID.Text <> "" Then
            CourseID = TextBox_CourseID.Text
        End If

        'write numbers with tags?
        NoTag = False
        'custom collection?
        CustomExisting = False
        CustomColName = ""

        ' Express is only a tagging flag; custom takes the path below and can stop the dialog from
        ' closing.
        If Button_Collection_Express.Checked = True Then NoTag = True

        If Button_Collection_Custom.Checked = True Then
            ' Returns without setting DialogResult, so the dialog stays open and the user can pick
            ' a collection and press OK again.
            If ComboBox_CollName.Text = Nothing Then
                MsgText.Text = My.Resources.frmStartNewDoc_CustomSelectionMissing
                Beep()
                Refresh()
                MsgText.ForeColor = Color.Red
                Return
            End If
            ' The message box shows the full missing path as its text and the resource string as
            ' its title; the dialog stays open.
            If Not IO.Directory.Exists(LGPMasters & ComboBox_CollName.Text) Then
                MsgBox(LGPMasters & ComboBox_CollName.Text, MsgBoxStyle.Critical, My.Resources.frmStartNewDoc_CustomDirMissing)
                Return
            Else
                CustomColName = ComboBox_CollName.Text
                CustomExisting = True
            End If
        End If

        ' The folder is either the validated custom collection or the default collection from
        ' preferences.
        If CustomExisting = True Then
            strPathName = LGPMasters & CustomColName
        Else
            strPathName = LGPMasters & uPrefCollectionFile
        End If
        ' Ensures the trailing separator so the subfolder names join correctly, for example
        ' "...\Blue" becomes "...\Blue\" and then "...\Blue\UI\".
        If Not strPathName.EndsWith("\") Then
            strPathName = strPathName & "\"
        End If

        ' These shared paths are set here on every OK, so later code works against the collection
        ' chosen in this dialog.
        LGPUserInterface = strPathName & "UI\"
        LGPUserMYIcons = LGPUserInterface & "MY\"
        LGPUserTempDir = LGPUserInterface & "Temp\"

        If Not IO.Directory.Exists(LGPUserInterface) Then
            IO.Directory.CreateDirectory(LGPUserInterface)
        End If

        ' Each settings file is copied from the default master's UI folder only when it is absent.
        ' Files the user has already customised in this collection are never overwritten, and a
        ' new collection gets a full set.
        If Not IO.File.Exists(LGPUserInterface & LGPTableFormat_VC) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPTableFormat_VC, LGPUserInterface & LGPTableFormat_VC)
        End If

        If Not IO.File.Exists(LGPUserInterface & LGPTableFormat) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPTableFormat, LGPUserInterface & LGPTableFormat)
        End If

        If Not IO.File.Exists(LGPUserInterface & LGPTAGFormat) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPTAGFormat, LGPUserInterface & LGPTAGFormat)
        End If
        If Not IO.File.Exists(LGPUserInterface & LGPMYIcons) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPMYIcons, LGPUserInterface & LGPMYIcons)
        End If
        If Not IO.File.Exists(LGPUserInterface & LGPMYScriptIcons) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPMYScriptIcons, LGPUserInterface & LGPMYScriptIcons)
        End If
        ' CopyDirectory runs only when the MY folder is missing, so an existing folder keeps its
        ' contents even if it lacks some default icons.
        If Not IO.Directory.Exists(LGPUserInterface & "MY") Then
            My.Computer.FileSystem.CopyDirectory(zPfMstr & LGPDefault & "UI\MY", LGPUserInterface & "MY")
        End If

        If Not IO.Directory.Exists(LGPUserInterface & "Temp") Then
            IO.Directory.CreateDirectory(LGPUserInterface & "Temp")
        End If

        If Not IO.File.Exists(LGPUserInterface & LGPBlockColumn3TitleStyle) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPBlockColumn3TitleStyle, LGPUserInterface & LGPBlockColumn3TitleStyle)
        End If
        If Not IO.File.Exists(LGPUserInterface & LGPBlockColumn3TextStyle) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPBlockColumn3TextStyle, LGPUserInterface & LGPBlockColumn3TextStyle)
        End If

        ' VClassroom decides which table-format file supplies the column widths and the column 3
        ' border.
        If VClassroom = True Then
            strUI = LGPUserInterface & LGPTableFormat_VC
        Else
            strUI = LGPUserInterface & LGPTableFormat
        End If

        ' The error handler is armed only from here on. If a settings read fails, the handler
        ' shows the message and still closes with OK, and any width not yet read keeps its earlier
        ' value.
        On Error GoTo ErrHandler
        Select Case docLayout
            Case "1"
                Const lNum As Decimal = 6.33
                ' PrivateProfileString reads one entry from the settings file at strUI by section
                ' and key. When the entry is missing or not numeric, TryParse fails and the fixed
                ' fallback is used instead.
                If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 1", "Width"), Cell1Width) = False Then
                    Cell1Width = 0
                End If
                Cell2Width = lNum - Cell1Width
                Cell3Width = 0
            Case "3"

                If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 1", "Width"), Cell1Width) = False Then
                    Cell1Width = 1.2
                End If
                If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 2", "3ColL"), Cell2Width) = False Then
                    Cell2Width = 5.9
                End If
                If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 3", "3ColL"), Cell3Width) = False Then
                    Cell3Width = 2.7 'these are based upon the tables created in the master template
                End If
            Case Else
                ' docLayout is always "2" at this point, so this branch sets the widths. For
                ' example, a "Column 1" "Width" entry of "1.5" gives Cell1Width 1.5, and an empty
                ' entry gives 1.2.
                If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 1", "Width"), Cell1Width) = False Then
                    Cell1Width = 1.2
                End If
                ' Two blocks read the portrait two-column key and zero the third cell. Three
                ' blocks read both portrait three-column keys.
                If docBlock = "2" Then
                    If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 2", "2ColP"), Cell2Width) = False Then
                        Cell2Width = 6.1
                    End If
                    Cell3Width = 0
                Else
                    If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 2", "3ColP"), Cell2Width) = False Then
                        Cell2Width = 4
                    End If
                    If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 3", "3ColP"), Cell3Width) = False Then
                        Cell3Width = 2.1
                    End If
                End If
        End Select

        ' The border entry is stored as read, with no fallback, so a missing entry leaves whatever
        ' string the read returns.
        Cell3Separator = wApp.System.PrivateProfileString(strUI, "Column 3", "Border")
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Return
' Even after an error the dialog reports OK, so the caller goes on with whatever values were set
' before the failure.
ErrHandler:
        MsgBox("Err: StartNewBook" & vbCr & Err.Description, MsgBoxStyle.Exclamation, LGPVersion)
        Err.Clear()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Prepares the controls before the user sees them. For a conversion it prefills from the old
    ''' book's name and block count and blocks the participant type.
    ''' </summary>
    Private Sub frmStartNewBook2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim defaultCollection As String = Nothing
        Dim vDir As String
        Dim counter As Integer
        If RefreshConversion = True Then
            Me.TextBox_ProgramName.Text = oProgName
            If oDocBlocks = "2" Then
                Me.Button_Column_Two.Checked = True
            End If
            Button_Type_Participant.Enabled = False
            Me.Text = "Create New Guidebook from Old Book"
        End If

        ' Under this product name the heading boxes are cleared and disabled, and several options
        ' are turned off. Any other product fills the headings from preferences.
        If ThisAddIn.ProductName = "Elements Pro" Then
            WrittenHelpLogo.Image = My.Resources.LGP_Elements_Small
            CheckBox_ContentPart.Enabled = False
            'MyCollection
            Button_Collection_Express.Enabled = False
            Button_Print_1Sided.Enabled = False
            'Table Prefs
            Col2Heading.Text = ""
            Col2Heading.Enabled = False
            Col3Heading.Text = ""
            Col3Heading.Enabled = False
            MsgText.Text = "This is Elements Pro: All ""Elements"" options are enabled."
        Else
            MsgText.Text = My.Resources.cMsg_ForHelp
            Col2Heading.Text = uPrefCol2Hding
            Col3Heading.Text = uPrefCol3Hding
        End If

        ' Selects all 11 characters of the placeholder so the first keystroke replaces it.
        If Me.TextBox_ProgramName.Text = "Course Name" Then
            Me.TextBox_ProgramName.SelectionStart = 0
            Me.TextBox_ProgramName.SelectionLength = Len(("Course Name"))
            TextBox_ProgramName.Select()
        End If

        ' Resets the style flags on each load; btnOneSided is set again from the print option when
        ' OK is pressed.
        btnClassic = False
        btnElegant = False
        btnModern = False
        btnOneSided = False

        defaultCollection = uPrefCollectionFile

        For Each vDir In My.Computer.FileSystem.GetDirectories(LGPMasters, FileIO.SearchOption.SearchTopLevelOnly)
            ' InStrRev returns 0 when there is no separator, and then Mid from position 1 keeps
            ' the whole string.
            counter = InStrRev(vDir, IO.Path.DirectorySeparatorChar, , CompareMethod.Binary)
            ' The name is everything after the last separator, for example "C:\Masters\Blue" gives
            ' "Blue".
            Dim dirPart As String = Mid(vDir, counter + 1)
            ' The default collection is left out of the list because it already has its own radio
            ' button, which is labelled with its name below.
            If dirPart <> defaultCollection Then
                ComboBox_CollName.Items.Add(dirPart)
            End If
        Next
        Button_Collection_Default.Text = uPrefCollectionFile
        If Button_Collection_Custom.Checked = True Then
            ' When Custom is already selected, the earlier choice is restored from the active
            ' document's "CustomTemplate" variable.
            ComboBox_CollName.SelectedItem = getDocVar("CustomTemplate", (wApp.ActiveDocument))
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, which is why each handler tests Checked
    ''' before acting.
    ''' </summary>
    Private Sub Button_Type_Facilitator_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Type_Facilitator.CheckedChanged
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            ' For this product, choosing facilitator forces three columns and enables express
            ' tagging and the headings.
            If Button_Type_Facilitator.Checked = True Then
                Button_Column_Three.Checked = True
                Me.Button_Collection_Express.Enabled = True
                Me.Col2Heading.Enabled = True
                If Button_Column_Three.Checked = True Then
                    Me.Col3Heading.Enabled = True
                Else
                    Me.Col3Heading.Enabled = False
                End If
            End If
        Else
            If Button_Type_Facilitator.Checked = True Then
                Me.Button_Collection_Express.Enabled = False
                Me.Col2Heading.Enabled = False
                If Button_Column_Three.Checked = True Then
                    Me.Col3Heading.Enabled = False
                Else
                    Me.Col3Heading.Enabled = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A participant book is forced to two columns, and the express option and both heading boxes
    ''' are disabled.
    ''' </summary>
    Private Sub Button_Type_Participant_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Type_Participant.CheckedChanged
        If Button_Type_Participant.Checked = True Then
            Me.Button_Collection_Express.Enabled = False
            Me.Col2Heading.Enabled = False
            Me.Col3Heading.Enabled = False
            Button_Column_Two.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Switching to two columns turns off the third heading for facilitator books under this
    ''' product.
    ''' </summary>
    Private Sub Button_Column_Two_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Column_Two.CheckedChanged
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            If Button_Column_Two.Checked = True Then
                If Button_Type_Facilitator.Checked = True Then
                    Me.Col3Heading.Enabled = False
                End If
            End If
        End If
    End Sub

    Private Sub Button_Column_Three_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Column_Three.CheckedChanged
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            If Button_Column_Three.Checked = True Then
                If Button_Type_Facilitator.Checked = True Then
                    Me.Col3Heading.Enabled = True
                End If
            End If
        Else
            If Button_Column_Three.Checked = True Then
                If Button_Type_Facilitator.Checked = True Then
                    Me.Col3Heading.Enabled = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears any earlier validation message and disables the collection list, since the default
    ''' collection needs no selection.
    ''' </summary>
    Private Sub Button_Collection_Default_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Default.CheckedChanged
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        Me.ComboBox_CollName.Enabled = False

    End Sub


    Private Sub Button_Collection_Express_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Express.CheckedChanged
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Enabling the list lets the user pick the folder that the OK handler checks.
    ''' </summary>
    Private Sub Button_Collection_Custom_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Custom.CheckedChanged
        Me.ComboBox_CollName.Enabled = True
    End Sub

    Private Sub VideoHelpIcon_MouseHover(sender As Object, e As EventArgs)
    End Sub

    Private Sub VideoHelpIcon_MouseLeave(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The help window is opened modeless, so it can stay open beside this dialog.
    ''' </summary>
    Private Sub WrittenHelpLogo_Click(sender As Object, e As EventArgs) Handles WrittenHelpLogo.Click
        Dim RuleInstructions As New frmHelp
        RuleInstructions.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmStartNewBook_StartNewBook
        RuleInstructions.RichTextBox1.Text = My.Resources.frmStartNewDoc_Help
        RuleInstructions.Show()
    End Sub

    Private Sub WrittenHelpLogo_MouseHover(sender As Object, e As EventArgs) Handles WrittenHelpLogo.MouseHover
    End Sub

    Private Sub WrittenHelpLogo_MouseLeave(sender As Object, e As EventArgs) Handles WrittenHelpLogo.MouseLeave
    End Sub

    Private Sub Button_Preferences_Click(sender As Object, e As EventArgs) Handles Button_Preferences.Click
        ' Repaints after the preferences dialog returns.
        SetPreferences()
        Refresh()
    End Sub

    Private Sub Button_Type_Reference_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Type_Reference.CheckedChanged
        If Button_Type_Reference.Checked = True Then
            ' Checking Custom raises its own handler, which enables the list, and then the fixed
            ' reference collection is selected. If that folder is absent, the OK check reports it.
            Button_Collection_Custom.Checked = True
            ComboBox_CollName.SelectedItem = "Office365 Reference Collection"
        End If

    End Sub

    ''' <summary>
    ''' Opens the help video page with the system's default handler.
    ''' </summary>
    Private Sub VideoHelpIcon_Click(sender As Object, e As EventArgs) Handles VideoHelpIcon.Click
        Process.Start("https://videos.example/syvatec-pro-ribbon-help-videos/v/the-start-dialog-box")
    End Sub

End Class
