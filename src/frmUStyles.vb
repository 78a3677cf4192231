' Lets the user pick up to twelve character or paragraph styles from the active Word document and
' keep them, each with a visible flag, in a private profile file. Load fills the style list and
' reads each slot's name and flag from the file named by CurrentCollection. While it does this,
' bOnLoad is raised so the change handlers ignore those assignments. Picking a style in the list
' writes it into the first empty slot, and that slot's TextChanged handler then ticks its visible
' box and sets ChgMade. Save writes all twelve pairs back and clears ChgMade, and Close offers to
' save when ChgMade is still set.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word

Public Class frmUStyles
    ''' <summary>
    ''' Loop variable for the style scan in Load, kept as a field but not used anywhere else on this
    ''' form.
    ''' </summary>
    Dim aStyle As Word.Style
    ''' <summary>
    ''' True only while Load copies profile values into the controls, so the TextChanged,
    ''' CheckedChanged and list handlers return at once instead of rewriting slots or marking
    ''' changes.
    ''' </summary>
    Dim bOnLoad As Boolean
    ''' <summary>
    ''' Set by any user edit to a slot or its check box and cleared by Save; Close reads it to
    ''' decide whether to ask about unsaved changes.
    ''' </summary>
    Dim ChgMade As Boolean
    ''' <summary>
    ''' Profile file name, built once when the form is created from two ThisAddIn values. Every read
    ''' in Load and every write in Save passes it as the file argument of PrivateProfileString, with
    ''' "Style Names" or "Style Names Visible" as the section and MYUserS1 to MYUserS12 as the keys.
    ''' </summary>
    Dim CurrentCollection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPUserStyleName

    ''' <summary>
    ''' Runs before the form is shown: it fills ListBox1 from the active document, then restores the
    ''' twelve saved slots.
    ''' </summary>
    Private Sub frmUStyles_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue
        ' From here to the end of Load, an error moves on to the next statement instead of
        ' stopping the form from loading, for example a flag string that cannot become a Boolean.
        On Error Resume Next

        For Each aStyle In wApp.ActiveDocument.Styles                   'build styles list
            ' Only character and paragraph styles are offered; table and list styles are left out
            ' of the list.
            If aStyle.Type = WdStyleType.wdStyleTypeCharacter _
        Or aStyle.Type = WdStyleType.wdStyleTypeParagraph Then
                ' NameLocal is the style name in Word's current language, so that is the form a
                ' picked slot holds and Save stores.
                ListBox1.Items.Add(aStyle.NameLocal)
            End If
        Next aStyle

        '   load the current user-defined styles 
        bOnLoad = True                  ' keeps the _TextChanged events from being triggerred
        ' Each slot reads its name from the Style Names section and its visible flag from Style
        ' Names Visible, both under the same key. The flag is held as the text True or False; an
        ' empty value from a missing key does not convert to a Boolean, and On Error Resume Next
        ' then leaves that box as it was designed.
        MYUSERS1.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS1")
        CK1.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS1")
        MYUSERS2.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS2")
        CK2.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS2")
        MYUSERS3.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS3")
        CK3.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS3")
        MYUSERS4.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS4")
        CK4.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS4")
        MYUSERS5.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS5")
        CK5.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS5")
        MYUSERS6.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS6")
        CK6.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS6")
        MYUSERS7.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS7")
        CK7.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS7")
        MYUSERS8.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS8")
        CK8.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS8")
        MYUSERS9.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS9")
        CK9.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS9")
        MYUSERS10.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS10")
        CK10.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS10")
        MYUSERS11.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS11")
        CK11.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS11")
        MYUSERS12.Text = wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS12")
        CK12.Checked = wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS12")
        ' From here on, changes come from the user and are tracked by the handlers below.
        bOnLoad = False

    End Sub

    ''' <summary>
    ''' Writes every slot, filled or empty, so a cleared slot overwrites its old name in the file.
    ''' Checked is written in its text form, True or False, which Load converts back.
    ''' </summary>
    Private Sub Save_Button_Click(sender As Object, e As EventArgs) Handles Save_Button.Click

        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS1") = MYUSERS1.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS1") = CK1.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS2") = MYUSERS2.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS2") = CK2.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS3") = MYUSERS3.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS3") = CK3.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS4") = MYUSERS4.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS4") = CK4.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS5") = MYUSERS5.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS5") = CK5.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS6") = MYUSERS6.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS6") = CK6.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS7") = MYUSERS7.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS7") = CK7.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS8") = MYUSERS8.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS8") = CK8.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS9") = MYUSERS9.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS9") = CK9.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS10") = MYUSERS10.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS10") = CK10.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS11") = MYUSERS11.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS11") = CK11.Checked
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names", "MYUserS12") = MYUSERS12.Text
        wApp.System.PrivateProfileString(CurrentCollection, "Style Names Visible", "MYUserS12") = CK12.Checked

        ' Clearing ChgMade after the writes means a Close that follows will not ask again.
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
        MsgText.ForeColor = Color.Blue
        ChgMade = False
    End Sub

    Private Sub Close_Button_Click(sender As Object, e As EventArgs) Handles Close_Button.Click
        'use the existing profile file values. No change

        If ChgMade Then
            Dim Response As Integer
            ' Yes saves then closes, No closes and drops the edits, and Cancel keeps the form open
            ' with ChgMade still set.
            Response = MsgBox("Changes were made but not saved." & vbCr & "Do you want to save them?",
                            MsgBoxStyle.YesNoCancel, "Save User Style Changes?")
            If Response = vbCancel Then Exit Sub

            ' PerformClick runs Save_Button_Click, which writes the file and clears ChgMade,
            ' before the form closes.
            If Response = vbYes Then Save_Button.PerformClick()
        End If

        Me.Close()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        ' Opens the help window modelessly so it can stay beside this form; its title joins two
        ' resource strings with an ellipsis.
        Dim helpForm = New frmHelp With {.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.rLbl_pDoc_ClkUStyles}
        helpForm.RichTextBox1.Text = My.Resources.frmUStyles_Help
        helpForm.Show()
    End Sub

    Private Sub MYUSERS1_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS1.TextChanged
        'save the value and the corresponding Visible check box value
        If bOnLoad Then Exit Sub
        ' Any change to the slot, including one made by ListBox1_SelectedIndexChanged, replaces
        ' the text with the list's current selection, so typed text is not kept. With no
        ' selection, the slot is assigned Nothing. The slot is then marked visible and the change
        ' is recorded.
        MYUSERS1.Text = ListBox1.SelectedItem
        CK1.Checked = True
        ChgMade = True
    End Sub

    ''' <summary>
    ''' Same rule as slot 1: the text becomes the list selection, the visible box is ticked and the
    ''' change is flagged; slots 3 to 12 below repeat it.
    ''' </summary>
    Private Sub MYUSERS2_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS2.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS2.Text = ListBox1.SelectedItem
        CK2.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS3_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS3.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS3.Text = ListBox1.SelectedItem
        CK3.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS4_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS4.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS4.Text = ListBox1.SelectedItem
        CK4.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS5_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS5.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS5.Text = ListBox1.SelectedItem
        CK5.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS6_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS6.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS6.Text = ListBox1.SelectedItem
        CK6.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS7_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS7.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS7.Text = ListBox1.SelectedItem
        CK7.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS8_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS8.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS8.Text = ListBox1.SelectedItem
        CK8.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS9_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS9.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS9.Text = ListBox1.SelectedItem
        CK9.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS10_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS10.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS10.Text = ListBox1.SelectedItem
        CK10.Checked = True
        ChgMade = True
    End Sub

    Private Sub MYUSERS11_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS11.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS11.Text = ListBox1.SelectedItem
        CK11.Checked = True
        ChgMade = True
    End Sub

    ''' <summary>
    ''' Slot 12 is the last one the list handler can fill. Once it and the eleven before it hold
    ''' text, further picks in the list change no slot.
    ''' </summary>
    Private Sub MYUSERS12_TextChanged(sender As Object, e As EventArgs) Handles MYUSERS12.TextChanged
        If bOnLoad Then Exit Sub
        MYUSERS12.Text = ListBox1.SelectedItem
        CK12.Checked = True
        ChgMade = True
    End Sub

    ''' <summary>
    ''' Ticking or unticking a visible box outside Load counts as an unsaved change; the slot's text
    ''' is left as it is.
    ''' </summary>
    Private Sub CK1_CheckedChanged(sender As Object, e As EventArgs) Handles CK1.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK2_CheckedChanged(sender As Object, e As EventArgs) Handles CK2.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK3_CheckedChanged(sender As Object, e As EventArgs) Handles CK3.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK4_CheckedChanged(sender As Object, e As EventArgs) Handles CK4.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK5_CheckedChanged(sender As Object, e As EventArgs) Handles CK5.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK6_CheckedChanged(sender As Object, e As EventArgs) Handles CK6.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK7_CheckedChanged(sender As Object, e As EventArgs) Handles CK7.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK8_CheckedChanged(sender As Object, e As EventArgs) Handles CK8.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK9_CheckedChanged(sender As Object, e As EventArgs) Handles CK9.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK10_CheckedChanged(sender As Object, e As EventArgs) Handles CK10.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub CK11_CheckedChanged(sender As Object, e As EventArgs) Handles CK11.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    ''' <summary>
    ''' Unticking only hides the style by its stored flag; the name stays in the slot and is still
    ''' written by Save.
    ''' </summary>
    Private Sub CK12_CheckedChanged(sender As Object, e As EventArgs) Handles CK12.CheckedChanged
        If bOnLoad Then Exit Sub
        ChgMade = True
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        'add selected style to next open spot on the form.
        If bOnLoad Then Exit Sub
        ' Slots are scanned in order from 1 to 12 and only the first empty one is filled. For
        ' example, with slots 1 to 3 holding names, a pick goes into MYUSERS4, whose TextChanged
        ' handler then ticks CK4 and sets ChgMade. Nothing checks for duplicates, so a style
        ' already in one slot can be placed in another.
        If String.IsNullOrEmpty(MYUSERS1.Text) Then
            MYUSERS1.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS2.Text) Then
            MYUSERS2.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS3.Text) Then
            MYUSERS3.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS4.Text) Then
            MYUSERS4.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS5.Text) Then
            MYUSERS5.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS6.Text) Then
            MYUSERS6.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS7.Text) Then
            MYUSERS7.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS8.Text) Then
            MYUSERS8.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS9.Text) Then
            MYUSERS9.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS10.Text) Then
            MYUSERS10.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS11.Text) Then
            MYUSERS11.Text = ListBox1.SelectedItem
        ElseIf String.IsNullOrEmpty(MYUSERS12.Text) Then
            MYUSERS12.Text = ListBox1.SelectedItem
        End If
    End Sub

End Class
