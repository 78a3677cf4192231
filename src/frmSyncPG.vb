Imports Microsoft.Office.Interop.Word

Partial Public Class frmSyncPG
    ''' <summary>
    ''' Starts with one slot, which the first open document fills.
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
        On Error Resume Next

        OK_Button.Enabled = False

        MsgText.Text = My.Resources.frmSync_SourceDest

        'ListBox1 will list the names of all open documents
        For Each Doc As Document In Common.wApp.Documents
            ListBox1.Items.Add(Doc.Name)
            ' ReDim Preserve can only resize the last dimension, so paths grow along columns, and
            ' column i holds the full path of ListBox1 item i.
            ReDim Preserve fileArray(0, ListBox1.Items.Count - 1)
            fileArray(0, ListBox1.Items.Count - 1) = Doc.FullName
        Next

    End Sub
End Class
