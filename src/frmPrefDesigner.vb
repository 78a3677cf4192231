''' <summary>
''' Preferences dialog for six on/off settings held in shared ThisAddIn fields. On load, each field
''' sets its matching checkbox. On OK, each checkbox is copied back into its field and saved as text
''' under the "Pref" section of one key through Common.wApp.System. Cancel closes without changing
''' any field or saved value. Clicking the logo opens a separate help form.
''' </summary>
Public Class frmPrefDesigner

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        ' The key joins three ThisAddIn values, and all six writes below use it.
        Dim uKey As String = ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile

        ' The field is set before it is saved, so the stored text is CStr of a Boolean, "True" or
        ' "False".
        If AllowNav.Checked = True Then ThisAddIn.uPrefNavPane = True Else ThisAddIn.uPrefNavPane = False
        Common.wApp.System(uKey, "Pref", "NavAuto") = CStr(ThisAddIn.uPrefNavPane)

        If AllowICues.Checked = True Then ThisAddIn.uPrefScriptPane = True Else ThisAddIn.uPrefScriptPane = False
        Common.wApp.System(uKey, "Pref", "ScriptAuto") = CStr(ThisAddIn.uPrefScriptPane)

        If AllowGDT.Checked = True Then ThisAddIn.uPrefOutliner = True Else ThisAddIn.uPrefOutliner = False
        Common.wApp.System(uKey, "Pref", "Outliner") = CStr(ThisAddIn.uPrefOutliner)

        If AllowMLAssist.Checked = True Then ThisAddIn.uPrefMLAssist = True Else ThisAddIn.uPrefMLAssist = False
        Common.wApp.System(uKey, "Pref", "MLAssist") = CStr(ThisAddIn.uPrefMLAssist)

        If AllowPrompts.Checked = True Then ThisAddIn.uPrefPrompts = True Else ThisAddIn.uPrefPrompts = False
        Common.wApp.System(uKey, "Pref", "Prompts") = CStr(ThisAddIn.uPrefPrompts)

        If AllowICuePrompts.Checked = True Then ThisAddIn.uPrefPromptsICue = True Else ThisAddIn.uPrefPromptsICue = False
        Common.wApp.System(uKey, "Pref", "PromptsICue") = CStr(ThisAddIn.uPrefPromptsICue)

        ' Setting DialogResult lets a caller that used ShowDialog tell OK from Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub frmPrefDesigner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.ForHelp
        ' A box is only ever checked here, so when a field is False the box keeps its designer
        ' state.
        If ThisAddIn.uPrefNavPane Then AllowNav.Checked = True
        If ThisAddIn.uPrefScriptPane Then AllowICues.Checked = True
        If ThisAddIn.uPrefOutliner Then AllowGDT.Checked = True
        If ThisAddIn.uPrefMLAssist Then AllowMLAssist.Checked = True
        If ThisAddIn.uPrefPrompts Then AllowPrompts.Checked = True
        If ThisAddIn.uPrefPromptsICue Then AllowICuePrompts.Checked = True
    End Sub

    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        Dim newHelp = New frmHelp With {
           .Text = My.Resources.Help_WithPreferences
        }
        newHelp.RichTextBox1.Text = My.Resources.frmPreferences_Help
        ' Show does not block, so the help form stays open alongside the dialog.
        newHelp.Show()
    End Sub
End Class
