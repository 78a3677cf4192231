Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Public Class frmAttachFormat

    Private doc As Word.Document
    Private rng As Word.Range
    Private LGuide As Boolean
    Private PGuide As Boolean
    Private leGuide As Boolean

    Private bConvertedTime As Boolean

    Public Sub New()
        InitializeComponent()
        ' Load and OK are wired here rather than with Handles. Adding Handles as well would run
        ' them twice.
        AddHandler Me.Load, AddressOf frmAttachFormat_Load
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' LoadStyleArray only calls Add on this list. A new list must be assigned before the next
        ' load, or every Add fails into its error message.
        Extracts.StyleArray = Nothing
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button_Column_Two_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Column_Two.CheckedChanged
        ' 2 column friendly Product is SyvaTec Pro
        If Not (ThisAddIn.ProductName = "SyvaTec Pro") Then
            ' Two columns is offered only in portrait under either product name. Choosing it
            ' forces portrait and locks landscape.
            If Button_Column_Two.Checked Then
                Button_Orient_Portrait.Checked = True
                Button_Orient_Landscape.Enabled = False
            End If
        Else
            If Button_Column_Two.Checked Then
                Button_Orient_Portrait.Checked = True
                Button_Orient_Landscape.Enabled = False
            End If
        End If

    End Sub

    Private Sub Button_Column_Three_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Column_Three.CheckedChanged
        If Button_Column_Three.Checked Then
            ' Three columns is the only choice shown that unlocks landscape again.
            Button_Orient_Landscape.Enabled = True
        End If
    End Sub


    Private Sub Button_Orient_Portrait_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Orient_Portrait.CheckedChanged
        '2 column optimized formats are LG and LG Pro
        If Not (ThisAddIn.ProductName = "SyvaTec Pro") Then
            If Button_Orient_Portrait.Checked Then
                If (Button_Column_Two.Checked) Then
                    Button_Column_Two.Enabled = True
                Else
                    Button_Column_Two.Enabled = True
                    Button_Column_Three.Enabled = True
                End If
            End If
        Else
            If Button_Orient_Portrait.Checked Then
                If (Button_Column_Two.Checked) Then
                    Button_Column_Two.Enabled = True
                Else
                    Button_Column_Two.Enabled = True
                    Button_Column_Three.Enabled = True
                End If
            End If
        End If


    End Sub

    Private Sub Button_Orient_Landscape_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Orient_Landscape.CheckedChanged
        If (Button_Orient_Landscape.Checked) Then
            ' Landscape implies three columns, so two is locked while landscape is checked.
            Button_Column_Three.Checked = True
            Button_Column_Two.Enabled = False
        End If
    End Sub


    Private Sub Button_Collection_Default_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Default.CheckedChanged
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        ComboBox_CollName.Enabled = False

    End Sub

    Private Sub Button_Collection_Custom_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Custom.CheckedChanged
        ComboBox_CollName.Enabled = True

    End Sub

    Private Sub VideoHelpIcon_Click(sender As Object, e As EventArgs) Handles VideoHelpIcon.Click
        Process.Start("https://www.vendor-help.example/syvatec-pro-ribbon-help-videos/v/the-attach-button")
    End Sub

    Private Sub CheckBox_Virtual_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Virtual.CheckedChanged
        If CheckBox_Virtual.Checked = True Then
            ' Virtual guides are facilitator-style and three-column only.
            Button_Type_Participant.Enabled = False

            Button_Column_Three.Checked = True
            Button_Column_Two.Enabled = False

        Else
            ' Three columns stays checked; only the other choices are unlocked.
            Button_Type_Participant.Enabled = True
            Button_Column_Two.Enabled = True

        End If
    End Sub

    Private Function TransferAuditRecords(ByRef doc As Word.Document, newDoc As Word.Document) As Boolean
        ' Any variable that fails to copy is skipped silently, and the result is always True.
        On Error Resume Next
        Dim rtn As Boolean = False
        Dim oldvar As Word.Variable
        For Each oldvar In doc.Variables
            ' Each prefix matches anywhere in the name, while LDTCourseID must match exactly.
            If InStr(1, oldvar.Name, "AUDIT") > 0 Or
                oldvar.Name = "LDTCourseID" Or
                InStr(1, oldvar.Name, "IGST_Date_") > 0 Or
                InStr(1, oldvar.Name, "LDT_Date_") > 0 Or
                InStr(1, oldvar.Name, "LGP_Date_") > 0 Or
                InStr(1, oldvar.Name, "PPT_Date_") > 0 Or
                    InStr(1, oldvar.Name, "Import_") > 0 Then

                setDocVar(oldvar.Name, oldvar.Value, newDoc)
            End If
        Next oldvar
        rtn = True
        Return rtn
    End Function

End Class
