''' <summary>
''' Lets the user pick which part of a named collection to modify, opens the matching master
''' document from the collection folder, passes it to the add-in's CustomPartsModify routine, runs
''' ConvertDoc and saves it. The Load handler presets the audience, orientation, margin and part
''' controls by reading the active document's name. It also reads show flags from an ini-style file
''' in that document's folder, and Button_Close_Click writes them back. Choosing an entry in
''' PartsToModify sets the private Boolean mode fields or opens a modal dialog, and
''' Button_Open_Click and the audience handlers read those fields. Load builds paths from
''' TextBox_CollectionName.Text, so that box must already hold the collection name when the form
''' loads.
''' </summary>
Public Class CustomPartsModify
    ''' <summary>
    ''' File name only: it is always joined to the active document's folder at the moment of use.
    ''' Its section SH holds the keys Ack, Get, Gra, Per and Pre.
    ''' </summary>
    Private ShowCtrl As String = "zLGP_SH_Ctrl.ini"
    ''' <summary>
    ''' Each flag becomes True only when its stored value is exactly the string "True". Any other
    ''' value leaves it False. A flag only matters when Load detects the matching part in the
    ''' document name.
    ''' </summary>
    Private bAck, bGet, bGra, bPer, bPre As Boolean
    ''' <summary>
    ''' These mode fields are separate from the controls' own state. They are set by the *_Selected
    ''' methods and cleared on every PartsToModify change. After any *_Selected call, at most one of
    ''' the three style-guide fields is True.
    ''' </summary>
    Private Button_Blocks As Boolean
    Private Button_TAG As Boolean
    Private Button_NamingConventions As Boolean
    Private Button_Parts As Boolean
    Private Button_StyleGuide As Boolean
    Private Button_HF_StyleGuide As Boolean
    Private Button_StyleGuide2 As Boolean
    Public Shared CustPGStyle As Integer = 0

    ''' <summary>
    ''' Control changes made here fire the CheckedChanged and SelectedIndexChanged handlers below.
    ''' The final state therefore depends on the order of these steps, not only on the values set.
    ''' </summary>
    Private Sub CustomPartsModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The three shared paths are rebuilt from the collection name every time the form
            ' loads. Load and Close use LGPUserInterface to locate LGPro_RI_Vis.ini.
            ThisAddIn.LGPUserInterface = ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\UI\"
            ThisAddIn.LGPUserMYIcons = ThisAddIn.LGPUserInterface & "MY\"
            ThisAddIn.LGPUserTempDir = ThisAddIn.LGPUserInterface & "Temp\"

            If wApp.Version <> "12.0" Then
                Ribbon1.MyRibbon.ActivateTab("LGPTab")
            End If

            ' The five reads below all use the current active document's folder. Close writes to
            ' the active document's folder as it is at close time.
            If wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Ack") = "True" Then
                bAck = True
            End If

            If wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Get") = "True" Then
                bGet = True
            End If

            If wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Gra") = "True" Then
                bGra = True
            End If

            If wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Per") = "True" Then
                bPer = True
            End If

            If wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Pre") = "True" Then
                bPre = True
            End If

            ' Only when the show-control file is absent do all five boxes start checked. Otherwise
            ' they keep their designer state, and at most the detected part's box is set from its
            ' flag further down.
            If Not (System.IO.File.Exists(wApp.ActiveDocument.Path & "\" & ShowCtrl)) Then
                CheckBox_Acknowledgment.Checked = True
                CheckBox_GettingStarted.Checked = True
                CheckBox_GraphicCues.Checked = True
                CheckBox_Perspective.Checked = True
                CheckBox_Preparation.Checked = True
            End If

            ' Checking an audience radio fires its handler. For example, a name starting with
            ' "DPPG" checks Participant, which unchecks and disables the Getting Started, Graphic
            ' Cues, Perspective and Preparation buttons.
            If wApp.ActiveDocument.Name.StartsWith("DPLG") Then
                Button_Facilitator.Checked = True
            ElseIf wApp.ActiveDocument.Name.StartsWith("DPPG") Then
                Button_Participant.Checked = True
            End If

            ' Index 0 means vertical, 1 horizontal and 2 A4, matching the branches in
            ' Button_Open_Click. The tests run in order, so a name containing both "Vertical" and
            ' "A4" gets index 0. A name with none of the three words also defaults to 0.
            If wApp.ActiveDocument.Name.Contains("Vertical") Then
                ComboBox_Orientation.SelectedIndex = "0"
            ElseIf wApp.ActiveDocument.Name.Contains("A4") Then
                ComboBox_Orientation.SelectedIndex = "2"
            ElseIf wApp.ActiveDocument.Name.Contains("Horizontal") Then
                ComboBox_Orientation.SelectedIndex = "1"
            Else
                ComboBox_Orientation.SelectedIndex = "0"
            End If

            ' The combo handlers interact here. A "Horizontal" name first sets orientation 1,
            ' which forces margin 0. If the name also contains the regular resource text, margin
            ' becomes 1, and the margin handler then pulls orientation back to 0.
            If wApp.ActiveDocument.Name.Contains(My.Resources.frmStartNewDoc_OrientationRegular) Then
                ComboBox_Margin.SelectedIndex = "1"
            ElseIf wApp.ActiveDocument.Name.Contains(My.Resources.frmStartNewDoc_OrientationWide) Then
                ComboBox_Margin.SelectedIndex = "0"
            Else
                ComboBox_Margin.SelectedIndex = "0"
            End If

            ' Only the first matching part name wins. For the five parts after the cover page,
            ' only that part's checkbox is enabled, and it is checked when its stored flag is
            ' True.
            If wApp.ActiveDocument.Name.Contains(My.Resources.pane_Custom_Cover) Then
                Button_Part_CoverPage.Checked = True

            ElseIf wApp.ActiveDocument.Name.Contains(My.Resources.pane_Custom_Credits) Then
                Button_Part_Acknowledgment.Checked = True
                CheckBox_Acknowledgment.Enabled = True
                If bAck = True Then
                    CheckBox_Acknowledgment.Checked = True
                End If

            ElseIf wApp.ActiveDocument.Name.Contains(My.Resources.pane_Custom_Intro) Then
                Button_Part_GettingStarted.Checked = True
                CheckBox_GettingStarted.Enabled = True
                If bGet = True Then
                    CheckBox_GettingStarted.Checked = True
                End If

            ElseIf wApp.ActiveDocument.Name.Contains(My.Resources.pane_Custom_Graphics) Then
                Button_Part_GraphicCues.Checked = True
                CheckBox_GraphicCues.Enabled = True
                If bGra = True Then
                    CheckBox_GraphicCues.Checked = True
                End If
                ' Sets five Content Blocks keys to "True" and invalidates the ribbon so it
                ' re-queries its state. Close resets the same keys to "False" while gCues is still
                ' True.
                Ribbon1.gCues = True
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleGoal") = "True"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleTime") = "True"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleProcess") = "True"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleMaterials") = "True"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleBreak") = "True"
                Ribbon1.MyRibbon.Invalidate()

            ElseIf wApp.ActiveDocument.Name.Contains(My.Resources.pane_Custom_Perspective) Then
                Button_Part_Perspective.Checked = True
                CheckBox_Perspective.Enabled = True
                If bPer = True Then
                    CheckBox_Perspective.Checked = True
                End If

            ElseIf wApp.ActiveDocument.Name.Contains(My.Resources.pane_Custom_Preparation) Then
                Button_Part_Preparation.Checked = True
                CheckBox_Preparation.Enabled = True
                If bPre = True Then
                    CheckBox_Preparation.Checked = True
                End If

            ElseIf wApp.ActiveDocument.Name.Contains("zAgenda_Audit") Then
                Button_Audit.Checked = True
            ElseIf wApp.ActiveDocument.Name.Contains("zAgenda_Planner") Then
                Button_Agenda.Checked = True
            End If
        Catch exc As Exception
            MsgBox(exc.Message, vbExclamation, ThisAddIn.LGPVersion)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Icons, MyIcons, Bundles, Blocks, TAG and NamingConventions all follow the same pattern. Each
    ''' clears the style-guide modes, disables GroupBox2, GroupBox3 and Open, and unchecks both
    ''' audience radios. It then shows a dialog that blocks until the user closes it.
    ''' </summary>
    Private Sub Button_Icons_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = False
        ' Unchecking the radios fires both audience handlers with Checked False. With every
        ' style-guide field already False, those handlers change nothing.
        Button_Facilitator.Checked = False
        Button_Participant.Checked = False
        Dim newRI As FrmRibbonIcons3
        newRI = New FrmRibbonIcons3
        newRI.ShowDialog()
    End Sub

    Private Sub Button_Blocks_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = False
        Button_Facilitator.Checked = False
        Button_Participant.Checked = False
        Dim NewFrmLessonBlocks As frmLessonBlocks
        NewFrmLessonBlocks = New frmLessonBlocks
        NewFrmLessonBlocks.ShowDialog()
        Button_Blocks = False
    End Sub

    Private Sub Button_TAG_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = False
        Button_Facilitator.Checked = False
        Button_Participant.Checked = False
        Dim newTAG As frmTAGtableFormat
        newTAG = New frmTAGtableFormat
        newTAG.ShowDialog()
        Button_TAG = False
    End Sub

    Private Sub Button_MyIcons_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = False
        Button_Facilitator.Checked = False
        Button_Participant.Checked = False
        Dim fNewICue As frmICues
        fNewICue = New frmICues
        fNewICue.ShowDialog()
    End Sub

    Private Sub Button_Bundles_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = False
        Button_Facilitator.Checked = False
        Button_Participant.Checked = False
        Dim newICueLib As frmBundles
        newICueLib = New frmBundles
        newICueLib.ShowDialog()
    End Sub

    Private Sub Button_NamingConventions_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = False
        Button_Facilitator.Checked = False
        Button_Participant.Checked = False
        Dim newFile As frmNamingConventions
        newFile = New frmNamingConventions
        newFile.ShowDialog()
        Button_NamingConventions = False
    End Sub

    ''' <summary>
    ''' Parts mode is the only mode that enables GroupBox3 and both combos. If neither audience is
    ''' chosen, it defaults to Facilitator, and that handler then re-enables the part buttons.
    ''' </summary>
    Private Sub Button_Parts_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = True
        ComboBox_Margin.Enabled = True
        ComboBox_Orientation.Enabled = True
        GroupBox3.Enabled = True
        Button_Open.Enabled = True
        If Button_Facilitator.Checked = False And Button_Participant.Checked = False Then
            Button_Facilitator.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Both style-guide modes disable the orientation and margin combos and GroupBox3. In these
    ''' modes the file Button_Open_Click opens depends only on the audience.
    ''' </summary>
    Private Sub Button_StyleGuide_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = True
        Button_StyleGuide2 = False
        GroupBox2.Enabled = True
        ComboBox_Margin.Enabled = False
        ComboBox_Orientation.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = True
        If Button_Facilitator.Checked = False And Button_Participant.Checked = False Then
            Button_Facilitator.Checked = True
        End If
    End Sub

    Private Sub Button_StyleGuide2_Selected()
        Button_HF_StyleGuide = False
        Button_StyleGuide = False
        Button_StyleGuide2 = True
        GroupBox2.Enabled = True
        ComboBox_Margin.Enabled = False
        ComboBox_Orientation.Enabled = False
        GroupBox3.Enabled = False
        Button_Open.Enabled = True
        If Button_Facilitator.Checked = False And Button_Participant.Checked = False Then
            Button_Facilitator.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Orientation stays enabled because Button_Open_Click picks the portrait master for index 0
    ''' and the landscape master for any other index.
    ''' </summary>
    Private Sub Button_HF_StyleGuide_Selected()
        Button_HF_StyleGuide = True
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        GroupBox2.Enabled = True
        ComboBox_Margin.Enabled = False
        ComboBox_Orientation.Enabled = True
        GroupBox3.Enabled = False
        Button_Open.Enabled = True
        If Button_Facilitator.Checked = False And Button_Participant.Checked = False Then
            Button_Facilitator.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' When checked, this restores the four part buttons that the Participant handler disables and
    ''' clears Agenda and Audit. The second block runs on both check and uncheck.
    ''' </summary>
    Private Sub Button_Facilitator_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Facilitator.CheckedChanged
        If Button_Facilitator.Checked = True Then
            Button_Part_GettingStarted.Enabled = True
            Button_Part_GraphicCues.Enabled = True
            Button_Part_Perspective.Enabled = True
            Button_Part_Preparation.Enabled = True
            Button_Agenda.Checked = False
            Button_Audit.Checked = False
        End If

        ' In a style-guide mode, this disables GroupBox3 and keeps only the first True field in
        ' the order HF, StyleGuide, StyleGuide2. For example, if HF and StyleGuide2 were both
        ' True, only HF stays True.
        If Button_HF_StyleGuide = True Or Button_StyleGuide = True Or Button_StyleGuide2 = True Then
            GroupBox3.Enabled = False
            If Button_HF_StyleGuide = True Then
                Button_StyleGuide = False
                Button_StyleGuide2 = False
            ElseIf Button_StyleGuide = True Then
                Button_HF_StyleGuide = False
                Button_StyleGuide2 = False
            Else
                Button_HF_StyleGuide = False
                Button_StyleGuide = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' Leaves the participant with only Cover Page and Acknowledgment to choose among the part
    ''' buttons. Agenda and Audit are cleared too.
    ''' </summary>
    Private Sub Button_Participant_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Participant.CheckedChanged
        If Button_Participant.Checked = True Then
            Button_Part_GettingStarted.Checked = False
            Button_Part_GettingStarted.Enabled = False
            CheckBox_GettingStarted.Enabled = False
            Button_Part_GraphicCues.Checked = False
            Button_Part_GraphicCues.Enabled = False
            CheckBox_GraphicCues.Enabled = False
            Button_Part_Perspective.Checked = False
            Button_Part_Perspective.Enabled = False
            CheckBox_Perspective.Enabled = False
            Button_Part_Preparation.Checked = False
            Button_Part_Preparation.Enabled = False
            CheckBox_Preparation.Enabled = False
            Button_Audit.Checked = False
            Button_Agenda.Checked = False
        End If

        ' This block is entered only when HF or StyleGuide is True. With StyleGuide2 alone,
        ' GroupBox3 keeps its current state.
        If Button_HF_StyleGuide = True Or Button_StyleGuide = True Then
            GroupBox3.Enabled = False
            If Button_HF_StyleGuide = True Or Button_StyleGuide = True Or Button_StyleGuide2 = True Then
                GroupBox3.Enabled = False
                If Button_HF_StyleGuide = True Then
                    Button_StyleGuide = False
                    Button_StyleGuide2 = False
                ElseIf Button_StyleGuide = True Then
                    Button_HF_StyleGuide = False
                    Button_StyleGuide2 = False
                Else
                    Button_HF_StyleGuide = False
                    Button_StyleGuide = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The checks run as a cascade, and each branch exits after handling. The order is Agenda,
    ''' Audit, audience required, HF style guide, style guides, orientation/margin required,
    ''' participant parts, facilitator parts. Because Agenda and Audit come first, they work with no
    ''' audience chosen.
    ''' </summary>
    Private Sub Button_Open_Click(sender As Object, e As EventArgs) Handles Button_Open.Click
        If Button_Agenda.Checked = True Then
            wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\zAgenda_Planner.docx")
            ' Relies on Documents.Open making the opened master the active document. Every branch
            ' does the same three steps: modify, convert, save.
            Globals.ThisAddIn.CustomPartsModify(TextBox_CollectionName.Text, wApp.ActiveDocument, PartsToModify.SelectedIndex, Button_Parts, Button_HF_StyleGuide, Button_StyleGuide, Button_Facilitator.Checked, Button_Participant.Checked, ComboBox_Orientation.SelectedValue, ComboBox_Margin.SelectedValue, False)
            Call ConvertDoc(wApp.ActiveDocument)
            wApp.ActiveDocument.Save()
            Exit Sub
        End If

        If Button_Audit.Checked = True Then
            wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\zAgenda_Audit.docx")
            Globals.ThisAddIn.CustomPartsModify(TextBox_CollectionName.Text, wApp.ActiveDocument, PartsToModify.SelectedIndex, Button_Parts, Button_HF_StyleGuide, Button_StyleGuide, Button_Facilitator.Checked, Button_Participant.Checked, ComboBox_Orientation.SelectedValue, ComboBox_Margin.SelectedValue, False)
            Call ConvertDoc(wApp.ActiveDocument)
            wApp.ActiveDocument.Save()
            Exit Sub
        End If

        If Button_Facilitator.Checked = False And Button_Participant.Checked = False Then
            MsgBox(My.Resources.frmAttachFormat_TypeSetting, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        ' Orientation index 0 opens the portrait header/footer master. Indexes 1 and 2 both open
        ' the landscape one.
        If Button_HF_StyleGuide = True Then
            If Button_Facilitator.Checked = True Then
                If ComboBox_Orientation.SelectedIndex = 0 Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGP_Portrait_HF)
                Else
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGP_Landscape_HF)
                End If
            Else
                If ComboBox_Orientation.SelectedIndex = 0 Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGP_Portrait_HF)
                Else
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGP_Landscape_HF)
                End If
            End If
            Globals.ThisAddIn.CustomPartsModify(TextBox_CollectionName.Text, wApp.ActiveDocument, PartsToModify.SelectedIndex, Button_Parts, Button_HF_StyleGuide, Button_StyleGuide, Button_Facilitator.Checked, Button_Participant.Checked, ComboBox_Orientation.SelectedValue, ComboBox_Margin.SelectedValue, False)
            Call ConvertDoc(wApp.ActiveDocument)
            wApp.ActiveDocument.Save()
            Exit Sub
        End If

        If Button_StyleGuide = True Or Button_StyleGuide2 = True Then
            ' StyleChoice carries whichever style-guide field chose the file. This way
            ' CustomPartsModify gets True in its style-guide argument for either variant, while
            ' Button_StyleGuide alone would be False for StyleGuide2.
            Dim StyleChoice As Boolean
            If Button_Facilitator.Checked = True Then
                If Button_StyleGuide = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & My.Resources.fileName_Styles_Facilitator_Guidebook)
                    StyleChoice = Button_StyleGuide
                Else
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & My.Resources.fileName_Styles2_Facilitator_Guidebook)
                    StyleChoice = Button_StyleGuide2
                End If
            Else
                If Button_StyleGuide = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & My.Resources.fileName_Styles_Participant_Guidebook)
                    StyleChoice = Button_StyleGuide
                Else
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & My.Resources.fileName_Styles2_Participant_Guidebook)
                    StyleChoice = Button_StyleGuide2
                End If
            End If
            Globals.ThisAddIn.CustomPartsModify(TextBox_CollectionName.Text, wApp.ActiveDocument, PartsToModify.SelectedIndex, Button_Parts, Button_HF_StyleGuide, StyleChoice, Button_Facilitator.Checked, Button_Participant.Checked, ComboBox_Orientation.SelectedValue, ComboBox_Margin.SelectedValue, False)
            Call ConvertDoc(wApp.ActiveDocument)
            wApp.ActiveDocument.Save()
            Exit Sub
        End If

        ' The message appears only when both combos have no selection.
        If ComboBox_Orientation.SelectedIndex = -1 And ComboBox_Margin.SelectedIndex = -1 Then
            MsgBox(My.Resources.frmAttachFormat_Orientation, vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        ' Participant branch. The cover page follows orientation 0/1/2. With the four other parts
        ' unchecked and disabled for participants, the else branch opens an acknowledgment master:
        ' regular for index 0, landscape otherwise.
        If Button_Participant.Checked = True Then
            If Button_Part_CoverPage.Checked = True Then
                If ComboBox_Orientation.SelectedIndex = 0 Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGCover)
                ElseIf ComboBox_Orientation.SelectedIndex = 1 Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGCoverLandscape)
                ElseIf ComboBox_Orientation.SelectedIndex = 2 Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGCoverLandscapeA4)
                End If

            Else
                If ComboBox_Orientation.SelectedIndex = 0 Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGAckReg)
                Else
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.PGAckLandscape)
                End If

            End If
            Globals.ThisAddIn.CustomPartsModify(TextBox_CollectionName.Text, wApp.ActiveDocument, PartsToModify.SelectedIndex, Button_Parts, Button_HF_StyleGuide, Button_StyleGuide, Button_Facilitator.Checked, Button_Participant.Checked, ComboBox_Orientation.SelectedValue, ComboBox_Margin.SelectedValue, False)
            Call ConvertDoc(wApp.ActiveDocument)
            wApp.ActiveDocument.Save()
            Button_Parts = False
            Exit Sub
        End If

        ' Facilitator portrait. Margin 0 picks the Wide masters for Getting Started, Perspective
        ' and Preparation, and margin 1 picks the Reg ones. Cover, Acknowledgment and Graphic Cues
        ' open the same file for either margin.
        If ComboBox_Orientation.SelectedIndex = 0 Then
            If ComboBox_Margin.SelectedIndex = 0 Then
                If Button_Part_CoverPage.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGCover)
                ElseIf Button_Part_Acknowledgment.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGAckReg)
                ElseIf Button_Part_GettingStarted.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGSWide)
                ElseIf Button_Part_GraphicCues.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGCueWide)
                ElseIf Button_Part_Perspective.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPIPWide)
                ElseIf Button_Part_Preparation.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPrepWide)
                End If

            Else
                If Button_Part_CoverPage.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGCover)
                ElseIf Button_Part_Acknowledgment.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGAckReg)
                ElseIf Button_Part_GettingStarted.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGSReg)
                ElseIf Button_Part_GraphicCues.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGCueWide)
                ElseIf Button_Part_Perspective.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPIPReg)
                ElseIf Button_Part_Preparation.Checked = True Then
                    wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPrepReg)
                End If
            End If
        End If

        ' Index 1 uses the landscape masters. Index 2 uses A4 masters for cover, Getting Started,
        ' Perspective and Preparation, but shares the landscape Acknowledgment and Graphic Cues
        ' masters.
        If ComboBox_Orientation.SelectedIndex = 1 Then
            If Button_Part_CoverPage.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGCoverLandscape)
            ElseIf Button_Part_Acknowledgment.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGAckLandscape)
            ElseIf Button_Part_GettingStarted.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGSLandscape)
            ElseIf Button_Part_GraphicCues.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGCueLandscape)
            ElseIf Button_Part_Perspective.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPIPLandscape)
            ElseIf Button_Part_Preparation.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPrepLandscape)
            End If
        ElseIf ComboBox_Orientation.SelectedIndex = 2 Then
            If Button_Part_CoverPage.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGCoverLandscapeA4)
            ElseIf Button_Part_Acknowledgment.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGAckLandscape)
            ElseIf Button_Part_GettingStarted.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGSLandscapeA4)
            ElseIf Button_Part_GraphicCues.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGGCueLandscape)
            ElseIf Button_Part_Perspective.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPIPLandscapeA4)
            ElseIf Button_Part_Preparation.Checked = True Then
                wApp.Documents.Open(ThisAddIn.LGPMasters & TextBox_CollectionName.Text & "\" & ThisAddIn.LGPrepLandscapeA4)
            End If
        End If

        ' This step is shared by every facilitator part and acts on whatever document is active
        ' after the opens above.
        Globals.ThisAddIn.CustomPartsModify(TextBox_CollectionName.Text, wApp.ActiveDocument, PartsToModify.SelectedIndex, Button_Parts, Button_HF_StyleGuide, Button_StyleGuide, Button_Facilitator.Checked, Button_Participant.Checked, ComboBox_Orientation.SelectedValue, ComboBox_Margin.SelectedValue, False)
        Call ConvertDoc(wApp.ActiveDocument)
        wApp.ActiveDocument.Save()
        Button_Parts = False
    End Sub

    ''' <summary>
    ''' When the active document is "zMod.docx", every settings write is skipped. In all cases the
    ''' active document is then closed and the add-in's RemoveCustomPartsModify is called.
    ''' </summary>
    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        If wApp.ActiveDocument.Name <> "zMod.docx" Then
            ' This undoes what Load did for Graphic Cues, using the gCues flag to know whether the
            ' five ribbon keys were turned on.
            If Ribbon1.gCues = True Then
                Ribbon1.gCues = False
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleGoal") = "False"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleTime") = "False"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleProcess") = "False"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleMaterials") = "False"
                wApp.System(ThisAddIn.LGPUserInterface & "LGPro_RI_Vis.ini", "Content Blocks", "ClkModuleBreak") = "False"
                Ribbon1.MyRibbon.Invalidate()
            End If

            ' Each part writes its key only when that part is checked, so stored values for other
            ' parts stay as they were. The file lives in the folder of the document active now,
            ' normally the opened master.
            If Button_Part_Acknowledgment.Checked = True Then
                If CheckBox_Acknowledgment.Checked = True Then
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Ack") = "True"
                Else
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Ack") = "False"
                End If
            End If

            If Button_Part_GettingStarted.Checked = True Then
                If CheckBox_GettingStarted.Checked = True Then
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Get") = "True"
                Else
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Get") = "False"
                End If
            End If

            If Button_Part_GraphicCues.Checked = True Then
                If CheckBox_GraphicCues.Checked = True Then
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Gra") = "True"
                Else
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Gra") = "False"
                End If
            End If

            If Button_Part_Perspective.Checked = True Then
                If CheckBox_Perspective.Checked = True Then
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Per") = "True"
                Else
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Per") = "False"
                End If
            End If

            If Button_Part_Preparation.Checked = True Then
                If CheckBox_Preparation.Checked = True Then
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Pre") = "True"
                Else
                    wApp.System(wApp.ActiveDocument.Path & "\" & ShowCtrl, "SH", "Pre") = "False"
                End If
            End If

            ' Answering Yes records the active document's name under the Facilitator or
            ' Participant section, key File, in zLGPstyle.ini in that same folder.
            If Button_StyleGuide = True Or Button_StyleGuide2 = True Then
                Dim iMessage As MsgBoxResult
                iMessage = MsgBox("Do you want to set this style guide as your preferred style guide for this collection named " & TextBox_CollectionName.Text & "?", vbYesNo, ThisAddIn.LGPVersion)
                If iMessage = vbYes Then
                    If Button_Facilitator.Checked = True Then
                        wApp.System(wApp.ActiveDocument.Path & "\zLGPstyle.ini", "Facilitator", "File") = wApp.ActiveDocument.Name
                    Else
                        wApp.System(wApp.ActiveDocument.Path & "\zLGPstyle.ini", "Participant", "File") = wApp.ActiveDocument.Name
                    End If
                End If
            End If
        End If
        wApp.ActiveDocument.Close()
        Globals.ThisAddIn.RemoveCustomPartsModify()
        ' When the closed document was the last one open, the whole application is quit.
        If wApp.Documents.Count = 0 Then
            wApp.Quit()
        End If
    End Sub

    ''' <summary>
    ''' Resetting every mode field and checking Cover Page first means each mode starts from a known
    ''' part. Indexes 0 to 9 map to the modes. Any other index, such as -1 when the selection is
    ''' cleared, only resets.
    ''' </summary>
    Private Sub PartsToModify_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PartsToModify.SelectedIndexChanged
        Button_Blocks = False
        Button_HF_StyleGuide = False
        Button_NamingConventions = False
        Button_Parts = False
        Button_StyleGuide = False
        Button_StyleGuide2 = False
        Button_TAG = False
        Button_Part_CoverPage.Checked = True

        Select Case PartsToModify.SelectedIndex
            Case 0
                Call Button_Icons_Selected()
            Case 1
                Call Button_MyIcons_Selected()
            Case 2
                Call Button_Bundles_Selected()
            Case 3
                Call Button_Blocks_Selected()
            Case 4
                Call Button_TAG_Selected()
            Case 5
                Call Button_Parts_Selected()
            Case 6
                Call Button_HF_StyleGuide_Selected()
            Case 7
                Call Button_StyleGuide_Selected()
            Case 8
                Call Button_StyleGuide2_Selected()
            Case 9
                Call Button_NamingConventions_Selected()
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Together with the margin handler below, this keeps margin 1 paired with portrait only.
    ''' Choosing index 2 while margin is 1 sets margin to 0. The margin handler then sees 0 and does
    ''' nothing, so the two handlers never loop.
    ''' </summary>
    Private Sub ComboBox_Orientation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Orientation.SelectedIndexChanged
        If ComboBox_Orientation.SelectedIndex = 1 Or ComboBox_Orientation.SelectedIndex = 2 Then
            ComboBox_Margin.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' A regular margin (index 1) forces portrait. Orientation 0 does not change the margin back.
    ''' </summary>
    Private Sub ComboBox_Margin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Margin.SelectedIndexChanged
        If ComboBox_Margin.SelectedIndex = 1 Then
            ComboBox_Orientation.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Opens the help video from the local support folder when local help is preferred, or the web
    ''' page otherwise. Process.Start hands either one to the system's default handler.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If ThisAddIn.uPrefLocalHelp = True Then
            Call Process.Start(ThisAddIn.LGPSupport & "Block-Ribbon Icons.mp4")
        Else
            Call Process.Start("https://www.guide-videos.example/video-block-ribbon-icons-modify-syvatec-pro/")
        End If
    End Sub

    ''' <summary>
    ''' This uses the same local-or-web choice as PictureBox3, for the guidebook parts video.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If ThisAddIn.uPrefLocalHelp = True Then
            Call Process.Start(ThisAddIn.LGPSupport & "1-Guidebook-Parts.mp4")
        Else
            Call Process.Start("https://www.guide-videos.example/video-guidebook-parts-modify-syvatec-pro/")
        End If
    End Sub
End Class
