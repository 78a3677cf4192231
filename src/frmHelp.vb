''' <summary>
''' The help window: callers set its title through Text and the help itself through RichTextBox1,
''' then show it modeless (Show) or modal (ShowDialog).
''' </summary>
Public Class frmHelp

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
