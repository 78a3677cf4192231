''' <summary>
''' Terms dialog that closes only when the checkbox matches the button pressed: OK needs it ticked
''' and sets RejectedTerms False, Cancel needs it unticked and sets it True, and a mismatch shows a
''' message and stays open.
''' </summary>
Public Class frmDemoMsg

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        If CheckBox1.Checked = False Then
            MsgBox(My.Resources.frmDemoMsg_InvalidResponse, , ThisAddIn.LGPVersion)
        Else
            ThisAddIn.RejectedTerms = False
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        If CheckBox1.Checked = True Then
            MsgBox(My.Resources.frmDemoMsg_InvalidResponse2, , ThisAddIn.LGPVersion)
        Else
            ThisAddIn.RejectedTerms = True
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub frmDemoMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The image is swapped only when ProductName is exactly this string; otherwise the
        ' designer image stays.
        If ThisAddIn.ProductName = "Elements Pro" Then
            PictureBox1.Image = My.Resources.LGP_Elements_Small
        End If
    End Sub

End Class
