''' <summary>
''' Progress dialog whose load step swaps in a product-specific icon when the add-in's product name
''' matches, and whose OK and Cancel handlers set the matching DialogResult and close the form.
''' </summary>
Public Class frmProgress

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmProgress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ThisAddIn.ProductName = "Elements Pro" Then
            Me.Icon = My.Resources.LGProElements
        End If
    End Sub
End Class
