' A dialog that collects options for adding slides to the active Word document: image resolution,
' which slide and notes content to extract, and a bundle number from 0 to 6. Load sets defaults by
' writing PNG and 220 PPI to document variables and to the registry value ExportBitmapResolution,
' and it clears most extraction flags. OK copies the control states into shared flags and
' AddBundle, then closes with DialogResult.OK so the caller can read those shared values. The
' hover handlers show a tip in MsgText for each Bundle0N control.
Imports Microsoft.Office.Interop.Word

Public Class frmPPTAddAdvanced
    ''' <summary>
    ''' Captured once when the form is constructed, so every setDocVar call writes to the document
    ''' that was active then, even if another document becomes active later.
    ''' </summary>
    Private doc As Document = wApp.ActiveDocument

    Private Sub frmPPTAddAdvanced_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue

        ' These three values are set together so that they describe the same PNG output; only
        ' strFormat is stored in the document as SlideFormat.
        extFormat = 18
        extFormatName = ".png"
        strFormat = "PNG"

        Dim strVarName As String = "SlideFormat"
        setDocVar(strVarName, strFormat, doc)

        ' The registry and the SlidePPI document variable both get 220 so they agree from the
        ' start; OK overwrites both only when a resolution button is checked.
        My.Computer.Registry.SetValue(HKEY_CU_Office & OfficeAppNumber & HKEY_CU_PPT, "ExportBitmapResolution", 220, Microsoft.Win32.RegistryValueKind.DWord)
        strVarName = "SlidePPI"
        Dim strVal As String = "220"
        setDocVar(strVarName, strVal, doc)

        ' This only ever checks the box. When SlideOnlyExtract is False, SlidesOnly keeps whatever
        ' state the form designer gave it.
        If SlideOnlyExtract = True Then SlidesOnly.Checked = True

        ' These flags are reset on every load so choices from an earlier run do not carry over.
        ' SlideOnlyExtract is the exception: it is kept and shown through SlidesOnly instead.
        NotesOnlyExtract = False
        SlideNotesExtract = False
        SlideTextExtract = False
        PresenterOnlyNotes = False
        ParticipantOnlyNotes = False
        ProducerOnlyNotes = False

        AddBundle = 0
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' ImportOptions becomes True when any option below is chosen. Button220, which matches the
        ' load default, and SlideNotes leave it unchanged.
        ImportOptions = False

        ' The first checked button wins, tested in the order 96, 150, 220, 300. If none is
        ' checked, the 220 written at load stays in both places.
        If Button96.Checked Then
            ImportOptions = True
            My.Computer.Registry.SetValue(HKEY_CU_Office & OfficeAppNumber & HKEY_CU_PPT, "ExportBitmapResolution", 96, Microsoft.Win32.RegistryValueKind.DWord)
            Dim strVarName As String = "SlidePPI"
            Dim strVal As String = "96"
            setDocVar(strVarName, strVal, doc)
        ElseIf Button150.Checked Then
            ImportOptions = True
            My.Computer.Registry.SetValue(HKEY_CU_Office & OfficeAppNumber & HKEY_CU_PPT, "ExportBitmapResolution", 150, Microsoft.Win32.RegistryValueKind.DWord)
            Dim strVarName As String = "SlidePPI"
            Dim strVal As String = "150"
            setDocVar(strVarName, strVal, doc)
        ElseIf Button220.Checked Then
            My.Computer.Registry.SetValue(HKEY_CU_Office & OfficeAppNumber & HKEY_CU_PPT, "ExportBitmapResolution", 220, Microsoft.Win32.RegistryValueKind.DWord)
            Dim strVarName As String = "SlidePPI"
            Dim strVal As String = "220"
            setDocVar(strVarName, strVal, doc)
        ElseIf Button300.Checked Then
            ImportOptions = True
            My.Computer.Registry.SetValue(HKEY_CU_Office & OfficeAppNumber & HKEY_CU_PPT, "ExportBitmapResolution", 300, Microsoft.Win32.RegistryValueKind.DWord)
            Dim strVarName As String = "SlidePPI"
            Dim strVal As String = "300"
            setDocVar(strVarName, strVal, doc)
        End If

        ' SlidesOnly is the only option that is also cleared here when unchecked. The flags below
        ' are only ever set to True and rely on Load's reset.
        If SlidesOnly.Checked Then
            ImportOptions = True
            SlideOnlyExtract = True
        Else
            SlideOnlyExtract = False
        End If

        If NotesOnly.Checked Then
            ImportOptions = True
            NotesOnlyExtract = True
        End If

        If SlideNotes.Checked Then
            SlideNotesExtract = True
        End If

        If TextInSlide.Checked Then
            ImportOptions = True
            SlideTextExtract = True
        End If

        If PresenterOnly.Checked Then
            ImportOptions = True
            PresenterOnlyNotes = True
        End If
        If ParticipantOnly.Checked Then
            ImportOptions = True
            ParticipantOnlyNotes = True
        End If
        If ProducerOnly.Checked Then
            ImportOptions = True
            ProducerOnlyNotes = True
        End If

        ' For example, if Bundle3 is checked, AddBundle becomes 3 and the test after this block
        ' sets ImportOptions. With no bundle checked, AddBundle is 0.
        If Bundle1.Checked Then
            AddBundle = 1
        ElseIf Bundle2.Checked Then
            AddBundle = 2
        ElseIf Bundle3.Checked Then
            AddBundle = 3
        ElseIf Bundle4.Checked Then
            AddBundle = 4
        ElseIf Bundle5.Checked Then
            AddBundle = 5
        ElseIf Bundle6.Checked Then
            AddBundle = 6
        Else
            AddBundle = 0
        End If

        If AddBundle > 0 Then ImportOptions = True

        ' DialogResult is set before Close so that a caller using ShowDialog sees OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel does not undo what Load already did: the 220 registry write, the SlideFormat and
        ' SlidePPI variables, and the reset flags all remain.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Help_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Button.Click
        ''Displays the Help text in a non "modal" dialog box  - that is used by other applications at the same time
        With New frmHelp
            ' The title joins two resource strings with " ... " between them.
            .Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmPPTAddAdvanced_Name
            .RichTextBox1.Text = My.Resources.frmPPTAddAdvanced_Help
            .Show()
        End With
    End Sub

    Private Sub LGProLogo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LGProLogo.Click
        ''Displays the Help text in a non "modal" dialog box  - that is used by other applications at the same time
        With New frmHelp
            .Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmPPTAddAdvanced_Name
            .RichTextBox1.Text = My.Resources.frmPPTAddAdvanced_Help
            .Show()
        End With
    End Sub

#Region "Mouse Hover and Leave Sections"

    Private Sub Bundle01_MouseHover(sender As Object, e As EventArgs) Handles Bundle01.MouseHover
        ' The tip is read through wApp.System from section "Content Blocks". Each Bundle0N control
        ' uses key ClkBundleN with the same digit.
        MsgText.Text = wApp.System(LGPUserInterface & LGPRibbonIconTip, "Content Blocks", "ClkBundle1")
    End Sub
    Private Sub Bundle01_MouseLeave(sender As Object, e As EventArgs) Handles Bundle01.MouseLeave
        ' Clearing the text on leave means the tip shows only while the pointer is over that
        ' control.
        MsgText.Text = ""
    End Sub

    Private Sub Bundle02_MouseHover(sender As Object, e As EventArgs) Handles Bundle02.MouseHover
        MsgText.Text = wApp.System(LGPUserInterface & LGPRibbonIconTip, "Content Blocks", "ClkBundle2")
    End Sub

    Private Sub Bundle02_MouseLeave(sender As Object, e As EventArgs) Handles Bundle02.MouseLeave
        MsgText.Text = ""
    End Sub

    Private Sub Bundle03_MouseHover(sender As Object, e As EventArgs) Handles Bundle03.MouseHover
        MsgText.Text = wApp.System(LGPUserInterface & LGPRibbonIconTip, "Content Blocks", "ClkBundle3")
    End Sub

    Private Sub Bundle03_MouseLeave(sender As Object, e As EventArgs) Handles Bundle03.MouseLeave
        MsgText.Text = ""
    End Sub

    Private Sub Bundle04_MouseHover(sender As Object, e As EventArgs) Handles Bundle04.MouseHover
        MsgText.Text = wApp.System(LGPUserInterface & LGPRibbonIconTip, "Content Blocks", "ClkBundle4")
    End Sub

    Private Sub Bundle04_MouseLeave(sender As Object, e As EventArgs) Handles Bundle04.MouseLeave
        MsgText.Text = ""
    End Sub

    Private Sub Bundle05_MouseHover(sender As Object, e As EventArgs) Handles Bundle05.MouseHover
        MsgText.Text = wApp.System(LGPUserInterface & LGPRibbonIconTip, "Content Blocks", "ClkBundle5")
    End Sub

    Private Sub Bundle05_MouseLeave(sender As Object, e As EventArgs) Handles Bundle05.MouseLeave
        MsgText.Text = ""
    End Sub

    Private Sub Bundle06_MouseHover(sender As Object, e As EventArgs) Handles Bundle06.MouseHover
        MsgText.Text = wApp.System(LGPUserInterface & LGPRibbonIconTip, "Content Blocks", "ClkBundle6")
    End Sub

    Private Sub Bundle06_MouseLeave(sender As Object, e As EventArgs) Handles Bundle06.MouseLeave
        MsgText.Text = ""
    End Sub

#End Region
End Class
