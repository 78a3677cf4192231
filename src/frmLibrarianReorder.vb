' Lets the user move entries from ListBox1 into ListBox2 in a chosen order, keeping parallel
' string arrays that map positions between the two lists. Load reads document variables and fills
' ListBox1 through LoadListBox, closing the form if that returns False. Add appends the selected
' entries and records their indices both ways. Remove deletes entries and compacts the reverse map
' so it again lines up with ListBox2. Cancel clears the librarian bookmarks from the active
' document before closing.
Imports Microsoft.Office.Interop.Word

Partial Public Class frmLibrarianReorder
    Dim MyIndex As Integer
    ''' <summary>
    ''' The arrays have 1000 rows (0 to 999); column 2 of ListArray holds an entry's ListBox2
    ''' position, stored as text.
    ''' </summary>
    Dim ListArray(999, 2) As String
    ''' <summary>
    ''' Indexed by ListBox2 position, holding the ListBox1 index of that entry; an empty string
    ''' marks an unused slot.
    ''' </summary>
    Dim ListArray2(999) As String
    ''' <summary>
    ''' Scratch buffer used only while Remove compacts ListArray2; it is emptied again afterwards.
    ''' </summary>
    Dim ListArray3(999) As String
    Dim docType As String
    Dim docLayout As String
    Dim docBlock As String
    Dim doc As Document

    Public Sub New()
        InitializeComponent()
        ' OK_Button is wired here with AddHandler instead of a Handles clause.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Dim oDoc As Document

        oDoc = wApp.ActiveDocument

        ClearLibrarianBookmarks(oDoc)
        DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub frmModulesReorder_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim sFName As String

        doc = wApp.ActiveDocument
        sFName = wApp.ActiveDocument.FullName

        MsgText.Text = ""
        MsgText2.Text = My.Resources.cMsg_ForHelp

        ' LGProDoc takes precedence: "PGP" is chosen only when LGProDoc is not "1" and PGProDoc is
        ' "1"; otherwise the type falls back to "LGP".
        If getDocVar("LGProDoc", doc) = "1" Then
            docType = "LGP"
        ElseIf getDocVar("PGProDoc", doc) = "1" Then
            docType = "PGP"
        Else
            docType = "LGP"
        End If
        docLayout = getDocVar("docLayout", doc)
        docBlock = getDocVar("docBlock", doc)

        If Not LoadListBox(doc) Then
            Me.Close()
        End If

    End Sub

    Private Sub Button_Add_Click(sender As Object, e As EventArgs) Handles Button_Add.Click
        Dim i As Integer
        Dim imax As Integer

        Try
            i = ListBox1.Items.Count

            MsgText.Text = ""
            MsgText2.Text = My.Resources.cMsg_ForHelp
            Me.Refresh()
            '========================================
            ' check to see if ListBox1 Empty
            If ListBox1.Items.Count >= 1 Then
                ' Check if an item is selected in ListBox1.
                If ListBox1.SelectedIndex = -1 Then
                    MsgText.Text = My.Resources.frmLibrarianReorder_NothingSelected
                    Me.Refresh()
                    Exit Sub
                End If
            Else ' ListBox1 is empty
                MsgText.Text = My.Resources.frmLibrarianReorder_Empty
                Me.Refresh()
                Exit Sub
            End If
            '========================================
            imax = ListBox1.SelectedIndices.Count - 1
            i = 0
            ' For example, with ListBox2 holding 2 entries and ListBox1 indices 3 and 5 selected,
            ' they land at positions 2 and 3, so ListArray(3,2)="2", ListArray2(2)="3",
            ' ListArray(5,2)="3" and ListArray2(3)="5".
            Do While i <= imax
                MyIndex = ListBox1.SelectedIndices(i)
                ListBox2.Items.Add(ListBox1.Items(MyIndex))
                ListArray(MyIndex, 2) = ListBox2.Items.Count - 1
                ListArray2(ListBox2.Items.Count - 1) = MyIndex
                i += 1
            Loop
            ' Clearing the selection stops a second click from adding the same entries again.
            ListBox1.ClearSelected()
            OK_Button.Enabled = True
            MsgText.Text = My.Resources.frmLibrarianReorder_ClickRun

        Catch ex As Exception
            MsgBox("frmLibrarianReorder_ClickPictureBox1" & vbCr & ex.Message, vbCritical + vbOKOnly, ThisAddIn.LGPVersion)
        End Try
    End Sub

    Private Sub Button_Remove_Click(sender As Object, e As EventArgs) Handles Button_Remove.Click
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim ItemNumber As Integer

        k = 0
        j = ListBox2.Items.Count

        MsgText.Text = ""
        MsgText2.Text = My.Resources.cMsg_ForHelp
        Try
            ' check to see if ListBox2 Empty
            If ListBox2.Items.Count >= 1 Then
                ' Check if an item is selected in ListBox2.
                If ListBox2.SelectedIndex = -1 Then
                    MsgText.Text = My.Resources.frmLibrarianReorder_NotSelectedRemove
                    Exit Sub
                End If
            Else ' ListBox2 is empty
                MsgText.Text = My.Resources.frmLibrarianReorder_NothingSelected
                Me.Refresh()
                Exit Sub
            End If
            ' delete the selected items
            j = ListBox2.SelectedIndices.Count - 1
            ' Removing from the highest selected index down keeps the lower selected indices valid
            ' while items shift.
            Do While j >= 0
                ItemNumber = ListBox2.SelectedIndices(j)
                MyIndex = ListArray2(ItemNumber)
                ListArray(MyIndex, 2) = ""
                ListArray2(ItemNumber) = ""
                ListBox2.Items.Remove(ListBox2.Items(ItemNumber))
                j -= 1
            Loop
            k = 0
            j = 0
            ' Gaps left by the removals are squeezed out in order, e.g. "3","","5" becomes
            ' "3","5", so each slot again matches its ListBox2 position.
            Do While j <= 999
                If ListArray2(j) <> "" Then
                    ListArray3(k) = ListArray2(j)
                    k += 1
                End If
                j += 1
            Loop
            j = 0
            Do While j <= 999
                ListArray2(j) = ListArray3(j)
                j += 1
            Loop
            j = 0
            Do While j <= 999
                ListArray3(j) = ""
                j += 1
            Loop
        Catch ex As Exception
            MsgBox("frmLibrarianReorder_ClickPictureBox2" & vbCr & ex.Message, vbCritical + vbOKOnly, ThisAddIn.LGPVersion)
        End Try

    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim f As New frmHelp()
        f.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmLibrarianReorder_LibReorder
        f.RichTextBox1.Text = My.Resources.frmLibrarianReorder_Help
        f.Show()
    End Sub

    Private Function GetLGPword() As String
        Dim s3des As New Simple3Des("YOUR_KEY_HERE")
        ' The Q1 value is read from the current user's registry path and decrypted with Simple3Des
        ' before it is returned.
        Dim wrd As String = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q1", Nothing)

        GetLGPword = s3des.DecryptData(wrd)
        wrd = Nothing
    End Function

End Class
