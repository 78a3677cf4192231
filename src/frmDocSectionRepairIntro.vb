Imports Microsoft.Office.Interop

''' <summary>
''' Opened by Common.RepairIntroSection when a guide that should have an introduction lacks the
''' IntroductionSection bookmark: the user picks the section the introduction starts with, which
''' gets the bookmark, or says the guide has none (document variable NoIntro).
''' </summary>
Public Class frmDocSectionRepairIntro

    Dim doc As Word.Document

    Private Sub frmDocSectionRepairIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim secText As String
        doc = wApp.ActiveDocument
        ' Each section is offered by its number and the start of its first paragraph.
        For idx As Integer = 1 To doc.Sections.Count
            secText = CStr(doc.Sections(idx).Range.Paragraphs(1).Range.Text).Trim()
            If secText.Length > 60 Then secText = secText.Substring(0, 60)
            ListBox1.Items.Add(My.Resources.cMsg_Section & " " & idx & ": " & secText)
        Next
        ' The introduction is section 2 of a guide built with its cover.
        If doc.Sections.Count >= 2 Then ListBox1.SelectedIndex = 1
        MsgText.Text = My.Resources.frmDocSections_ClickOk
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim bRng As Word.Range
        If CheckBox_NoIntro.Checked Then
            setDocVar("NoIntro", "True", doc)
        ElseIf ListBox1.SelectedIndex < 0 Then
            MsgText.Text = My.Resources.frmDocSections_Error4
            Beep()
            Exit Sub
        Else
            bRng = doc.Sections(ListBox1.SelectedIndex + 1).Range
            bRng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
            doc.Bookmarks.Add("IntroductionSection", bRng)
            MsgText.Text = My.Resources.frmDocSectionRepairIntro_BookmarkSet
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
