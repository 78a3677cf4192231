' A dialog that lists the open Word documents, plus any file the user browses to, and lets the
' user pick a source and a destination for a sync. Each list entry's full path is kept at the same
' index in fileArray. The source and destination text boxes hold only the displayed names, so OK
' looks each name up in the list to recover its path. The chosen paths and guide-type check boxes
' are passed to the shared Extracts fields.
Imports Microsoft.Office.Interop.Word

Partial Public Class frmSyncPG
    ''' <summary>
    ''' Row 0 is the only row, and column i holds the full path of ListBox1 item i; the index is the
    ''' last dimension because ReDim Preserve can only grow that one.
    ''' </summary>
    Dim fileArray(,) As String = New String(0, 0) {}

    Public Sub New()
        InitializeComponent()
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
        AddHandler Browse.Click, AddressOf Browse_Click
        AddHandler SelectSource.Click, AddressOf SelectSource_Click
        AddHandler SelectDest.Click, AddressOf SelectDest_Click
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub frmSyncPG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An error in any statement, such as reading a document, is skipped and the next statement
        ' runs.
        On Error Resume Next

        OK_Button.Enabled = False

        MsgText.Text = My.Resources.frmSync_SourceDest

        'ListBox1 will list the names of all open documents
        For Each Doc As Document In Common.wApp.Documents
            ListBox1.Items.Add(Doc.Name)
            ' The array grows after Add, so Count - 1 is the new entry's index; for example, the
            ' third document gives bounds (0, 2) and its path goes in column 2.
            ReDim Preserve fileArray(0, ListBox1.Items.Count - 1)
            fileArray(0, ListBox1.Items.Count - 1) = Doc.FullName
        Next

    End Sub

    Private Sub Browse_Click(sender As Object, e As EventArgs)
        Dim fDialog As Microsoft.Office.Core.FileDialog = Common.wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)
        fDialog.Title = My.Resources.frmPGWrkBkPg_SelectFile
        fDialog.AllowMultiSelect = False
        ' Show returns 0 when the user cancels, and then nothing is opened or listed.
        If fDialog.Show = 0 Then Exit Sub

        ' The chosen guide is opened, so every entry of the list is an open document.
        Dim bDoc As Document = Common.wApp.Documents.Open(fDialog.SelectedItems.Item(1))
        ListBox1.Items.Add(bDoc.Name)
        ReDim Preserve fileArray(0, ListBox1.Items.Count - 1)
        fileArray(0, ListBox1.Items.Count - 1) = bDoc.FullName
        ' Selecting the new entry lets Source or Destination take it with one click.
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1
    End Sub

    Private Sub SelectSource_Click(sender As Object, e As EventArgs)
        SelectGuide(Textbox_Source, CheckBox_SrceLG, CheckBox_SrcePG, TextBox_Destination)
    End Sub

    Private Sub SelectDest_Click(sender As Object, e As EventArgs)
        SelectGuide(TextBox_Destination, CheckBox_DestLG, CheckBox_DestPG, Textbox_Source)
    End Sub

    ''' <summary>
    ''' The listed document chosen becomes the source or the destination (box), with its guide types
    ''' in lgBox and pgBox; OK is enabled once otherBox is filled too.
    ''' </summary>
    Private Sub SelectGuide(box As System.Windows.Forms.TextBox, lgBox As System.Windows.Forms.CheckBox, pgBox As System.Windows.Forms.CheckBox, otherBox As System.Windows.Forms.TextBox)
        If ListBox1.SelectedIndex < 0 Then
            Beep()
            Exit Sub
        End If
        Dim lDoc As Document = ListedDocument(ListBox1.SelectedIndex)
        box.Text = ListBox1.SelectedItem
        ' A box is ticked only when the document variable reads exactly "1".
        lgBox.Checked = (getDocVar("LGProDoc", lDoc) = "1")
        pgBox.Checked = (getDocVar("PGProDoc", lDoc) = "1")
        ' The box was just filled, so OK depends only on the other one.
        OK_Button.Enabled = (otherBox.Text <> "")
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs)
        ' IndexOf finds the first list entry whose name equals the text, and that entry's path is
        ' used.
        Dim srcePath As String = fileArray(0, ListBox1.Items.IndexOf(Textbox_Source.Text))
        Dim destPath As String = fileArray(0, ListBox1.Items.IndexOf(TextBox_Destination.Text))
        ' If both paths are the same, the dialog stays open and shows a red message.
        If srcePath = destPath Then
            Beep()
            MsgText.ForeColor = Color.Red
            MsgText.Text = My.Resources.frmSync_SourceDestSame
            Exit Sub
        End If

        ' These shared fields carry the choice to the caller, which sees DialogResult.OK.
        Extracts.srDoc = srcePath
        Extracts.dsDoc = destPath
        Extracts.srceLGuide = CheckBox_SrceLG.Checked
        Extracts.srcePGuide = CheckBox_SrcePG.Checked
        Extracts.destLGuide = CheckBox_DestLG.Checked
        Extracts.destPGuide = CheckBox_DestPG.Checked

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' The open document whose full path is entry idx of fileArray.
    ''' </summary>
    Private Function ListedDocument(ByVal idx As Integer) As Document
        For Each lDoc As Document In Common.wApp.Documents
            If lDoc.FullName = fileArray(0, idx) Then Return lDoc
        Next
        ' This is reached when no open document still has that path.
        Return Nothing
    End Function
End Class
