Public Class frmAbout

    ''' <summary>
    ''' Product name, version and publisher come from ThisAddIn's shared fields; the version line
    ''' adds the add-in's own build version after the product version.
    ''' </summary>
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.rLbl_pDoc_About & " " & ThisAddIn.ProductName
        If ThisAddIn.ProductName = "Elements Pro" Then
            PictureBox1.Image = My.Resources.LGP_Elements_Small
        Else
            PictureBox1.Image = My.Resources.LGP_Plus_Small
        End If
        LabelProductName.Text = ThisAddIn.ProductName
        LabelVersion.Text = My.Resources.reg_SoftwareVersion & " " & ThisAddIn.ProductVersion & " (" & My.Application.Info.Version.ToString() & ")"
        LabelPublisher.Text = ThisAddIn.Publisher
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
