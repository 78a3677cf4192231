''' <summary>
''' Lets the user pick up to three paragraph styles in the active document, then delete, hide or
''' unhide every paragraph that uses them. Load keeps the document in a field and fills three
''' identical dropdowns. The OK handler reads the ticked rows, brackets its edits with TrkChgOff and
''' TrkChgReset, then closes.
''' </summary>
Public Class frmRemoveAnswers

    Dim doc As Microsoft.Office.Interop.Word.Document
    Dim sty As Microsoft.Office.Interop.Word.Style
    Dim rng As Microsoft.Office.Interop.Word.Range
    Dim StyName As String

    Public Sub New()
        InitializeComponent()
        ' OK_Button_Click has no Handles clause, so this handler is the only wiring to it.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub frmRemoveAnswers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MsgText.Text = My.Resources.cMsg_ForHelp

        ' The document is captured once here, so OK acts on it even if another document becomes
        ' active later.
        doc = Common.wApp.ActiveDocument

        ' "Select" is the placeholder, and OK skips any row still showing it.
        Style1_Name.Text = "Select"
        Style2_Name.Text = "Select"
        Style3_Name.Text = "Select"

        For Each sty In doc.Styles
            ' Only in-use paragraph styles not starting with zLGP are listed, the same names in
            ' all three boxes.
            If sty.InUse And Not sty.NameLocal.StartsWith("zLGP") Then
                Select Case sty.Type
                    Case Microsoft.Office.Interop.Word.WdStyleType.wdStyleTypeParagraph
                        Style1_Name.Items.Add(sty.NameLocal)
                        Style2_Name.Items.Add(sty.NameLocal)
                        Style3_Name.Items.Add(sty.NameLocal)
                End Select
            End If
        Next

        Style1_Name.SelectedItem = "LGP Number 3"
        Style1_Checked.Focus()
    End Sub

    ''' <summary>
    ''' Hides, removes or shows every paragraph in the ticked answer styles, as the action buttons
    ''' say. Paragraphs are visited from the end, so a removed one does not shift those still to
    ''' come.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim styNames As New List(Of String)

        ' A row counts only if it is ticked and a real style is chosen.
        If Style1_Checked.Checked And Style1_Name.Text <> "Select" Then styNames.Add(Style1_Name.Text)
        If Style2_Checked.Checked And Style2_Name.Text <> "Select" Then styNames.Add(Style2_Name.Text)
        If Style3_Checked.Checked And Style3_Name.Text <> "Select" Then styNames.Add(Style3_Name.Text)
        ' With no usable row, the form stays open and shows a message instead.
        If styNames.Count = 0 Then
            MsgText.Text = My.Resources.cMsg_InvalidSelection
            Beep()
            Exit Sub
        End If

        TrkChgOff(doc)
        ' Counting down means deleting paragraph 7 of 10 leaves 1 to 6 unchanged for the rest of
        ' the loop.
        For i As Integer = doc.Paragraphs.Count To 1 Step -1
            rng = doc.Paragraphs(i).Range
            ' Compared by local name, the same form stored in the dropdowns at load.
            StyName = CType(rng.Style, Microsoft.Office.Interop.Word.Style).NameLocal
            If styNames.Contains(StyName) Then
                ' Remove wins over Hide, and with neither checked the text is unhidden.
                If Remove_Content.Checked Then
                    rng.Delete()
                ElseIf Hide_Content.Checked Then
                    rng.Font.Hidden = True
                Else
                    rng.Font.Hidden = False
                End If
            End If
        Next
        TrkChgReset(doc)

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub WrittenHelpLogo_Click(sender As Object, e As EventArgs) Handles WrittenHelpLogo.Click
        Dim HelpForm As New frmHelp

        ' The title joins two resource strings with " ... ", and the window opens without blocking
        ' this form.
        HelpForm.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmRemoveAnswers_Image
        HelpForm.RichTextBox1.Text = My.Resources.frmRemoveAnswers_Help

        HelpForm.Show()

    End Sub


End Class
