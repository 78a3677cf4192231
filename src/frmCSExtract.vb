' Dialog that copies the chosen extract options into shared Extracts flags and sets btnOKClicked,
' so the caller can tell OK from Cancel. Cancel resets all four option flags and btnOKClicked to
' False.
Imports System.Windows.Forms

Public Class frmCSExtract

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click

        ' Only ticked boxes set a flag. Unticked ones leave any True value from an earlier use
        ' unchanged.
        If extAssess.Checked = True Then
            Extracts.chkAssess = True
        End If
        If extCase.Checked = True Then
            Extracts.chkCase = True
        End If
        If extCustomSelect.Checked = True Then
            Extracts.chkCustomSelect = True
        End If
        If extHandouts.Checked = True Then
            Extracts.chkHandouts = True
        End If

        Extracts.btnOKClicked = True
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Extracts.chkAssess = False
        Extracts.chkCase = False
        Extracts.chkCustomSelect = False
        Extracts.chkHandouts = False
        Extracts.btnOKClicked = False
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
