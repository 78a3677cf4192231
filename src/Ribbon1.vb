' Serves the Word ribbon for the add-in. GetCustomUI hands Office the ribbon XML embedded in the
' assembly, and the Get callbacks supply labels, tips, images, visibility and sizes for each
' control id. Most of these values are read from keys in settings files under the user interface
' folder, with resource strings and bitmaps as the fallback. Ribbon_Load keeps the IRibbonUI in
' the shared MyRibbon, so Ribbon_Reload and RibbonControl_Reload can invalidate controls and make
' Office call the getters again after settings change. Each command callback calls CkFirstClick
' first, then calls a routine, opens a dialog or toggles a task pane whose open flag lives on
' ThisAddIn.
Imports System.Reflection
Imports System.IO

Imports Office = Microsoft.Office.Core
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop

<System.Runtime.InteropServices.ComVisible(True)> _
Public Class Ribbon1
    Implements Office.IRibbonExtensibility

    Public Shared ClkControlLabel As String
    ''' <summary>
    ''' Shared copy of the ribbon that Ribbon_Load receives. Ribbon_Reload and RibbonControl_Reload
    ''' invalidate through it, so it has to be set before either of them is called.
    ''' </summary>
    Public Shared MyRibbon As Office.IRibbonUI

    Private ribbon As Office.IRibbonUI
    Public Shared addinRegisteredOk As Boolean = False
    ''' <summary>
    ''' Checked and cleared by CkFirstClick, which runs ProductInit only while this is True. It
    ''' starts out False here.
    ''' </summary>
    Public Shared FirstTimeRibbonClick As Boolean = False
    Public Shared gCues As Boolean = False

    Public Function GetShowImage(control As IRibbonControl) As Boolean
        Return True
    End Function

    Public Function GetEnabled(control As IRibbonControl) As Boolean
        Return True
    End Function

    Public Function GetItemCount(control As IRibbonControl) As Integer
        ' The eL gallery has four items, indexes 0 to 3, which InsertIcon turns into the AutoText
        ' names eL0 to eL3.
        Return 4
    End Function

    ''' <summary>
    ''' Every item of the eL gallery shows the eLearning icon; the item index picks the AutoText
    ''' entry in InsertIcon.
    ''' </summary>
    Public Function GetItemImage(control As IRibbonControl, index As Integer) As System.Drawing.Bitmap
        Return GetItemIcon("LGPro_eLearning")
    End Function

    ''' <summary>
    ''' Finds an embedded resource by comparing the name, ordinal and case-insensitive, with each
    ''' manifest resource name, and returns that resource's whole text. It returns Nothing when no
    ''' name matches. GetCustomUI uses it to load the ribbon XML.
    ''' </summary>
    Private Shared Function GetResourceText(ByVal resourceName As String) As String
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        Dim resourceNames() As String = asm.GetManifestResourceNames()
        For i As Integer = 0 To resourceNames.Length - 1
            If [String].Compare(resourceName, resourceNames(i), StringComparison.OrdinalIgnoreCase) = 0 Then
                Using resourceReader As StreamReader = New StreamReader(asm.GetManifestResourceStream(resourceNames(i)))
                    If resourceReader IsNot Nothing Then
                        Return resourceReader.ReadToEnd()
                    End If
                End Using
            End If
        Next
        Return Nothing
    End Function

    Public Sub NullCall()

    End Sub

    ''' <summary>
    ''' Office calls this once the ribbon XML is loaded. Both the instance copy and the shared copy
    ''' of the IRibbonUI are kept.
    ''' </summary>
    Public Sub Ribbon_Load(ByVal ribbonUI As Office.IRibbonUI)
        Me.ribbon = ribbonUI
        MyRibbon = ribbonUI
    End Sub

    Public Sub Ribbon_Reload()
        ' GoToArray is emptied first because invalidating makes Office call GetUserLabel again for
        ' each ClkNext control, and each of those calls appends its id. Without the reset the list
        ' would collect duplicates on every reload.
        GoToArray = Nothing
        MyRibbon.Invalidate()

    End Sub

    Public Sub RibbonControl_Reload(ByVal control As String)
        'If you can't reload the ribbon use this to reload concrete controls from all those stacked rows
        MyRibbon.InvalidateControl(control)
    End Sub


    ''' <summary>
    ''' Returns the bitmap resource of that name. ResourceManager.GetObject yields Nothing for an
    ''' unknown name rather than throwing.
    ''' </summary>
    Public Function GetItemIcon(ByVal imageName As String) As System.Drawing.Bitmap
        Try
            Return My.Resources.Resources.ResourceManager.GetObject(imageName)
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetObject(imageName)
        End Try
    End Function

    Public Function GetAppImage(control As IRibbonControl) As System.Drawing.Bitmap
        ' Picks the application icon by edition: the product name compared here gets
        ' LGP_Plus_Icon, and any other name gets LGP_Elements_Icon.
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            Return My.Resources.Resources.ResourceManager.GetObject("LGP_Plus_Icon")
        Else
            Return My.Resources.Resources.ResourceManager.GetObject("LGP_Elements_Icon")
        End If
    End Function

    ''' <summary>
    ''' Resolves a control's image in two steps. A key chosen from the control id is looked up in an
    ''' image settings file. The value found is either a .png file name in the CR folder under the
    ''' user interface path, which is loaded from disk, or the name of a bitmap resource.
    ''' </summary>
    Public Function GetUserImage(control As IRibbonControl) As System.Drawing.Bitmap
        Dim imagename, sControl As String
        Dim LGPControl As String
        ' ClkNext controls read the GoTo image file; all other controls read the general icon
        ' image file.
        If control.Id.StartsWith("ClkNext") Then
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage
        Else
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage
        End If

        ' The three menus and every MyUserS button borrow the image of a shared key. For example,
        ' HandoutMenu is looked up as ClkHandouts and MyUserS7 as ClkUserStyle.
        If control.Id = "AssessmentMenu" Then
            LGPControl = "ClkEvaluation"
        ElseIf control.Id = "CaseStudyMenu" Then
            LGPControl = "ClkCaseStudy"
        ElseIf control.Id = "HandoutMenu" Then
            LGPControl = "ClkHandouts"
        ElseIf control.Id.StartsWith("MyUserS") Then
            LGPControl = "ClkUserStyle"
        Else
            LGPControl = control.Id
        End If

        imagename = wApp.System(sControl, "Content Blocks", LGPControl)

        ' A .png value whose file is absent falls through to the resource lookup below, using the
        ' same value as the name.
        If imagename.EndsWith(".png") Then
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "CR\" & imagename) Then
                ' The bitmap keeps that file open.
                Dim i As System.Drawing.Bitmap = LoadPicture(ThisAddIn.LGPUserInterface & "CR\" & imagename)
                Return i
            End If
        End If
        Return My.Resources.Resources.ResourceManager.GetObject(imagename)
    End Function

    ''' <summary>
    ''' Used by the resequenced buttons. The Reseq file first maps the control id to the Clik the
    ''' button now carries. That Clik, not the control id, is then the key read from the image file,
    ''' so a button shows the image of the block it inserts. The .png and resource handling match
    ''' GetUserImage.
    ''' </summary>
    Public Function GetUserCBimage(ByVal control As IRibbonControl) As System.Drawing.Bitmap
        Dim imagename, sControl, sControl_CBname As String
        sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage
        sControl_CBname = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq
        sControl_CBname = wApp.System(sControl_CBname, "Content Blocks", control.Id)
        imagename = wApp.System(sControl, "Content Blocks", sControl_CBname)

        If imagename.EndsWith(".png") Then
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "CR\" & imagename) Then
                Dim i As System.Drawing.Bitmap = LoadPicture(ThisAddIn.LGPUserInterface & "CR\" & imagename)
                Return i
            End If
        End If
        Return My.Resources.Resources.ResourceManager.GetObject(imagename)
    End Function

    ''' <summary>
    ''' Builds a control's label from the icon name settings. When the file has no entry, the
    ''' resource string rLbl_pDoc_ plus the id is used, and any exception yields the Unknown label.
    ''' </summary>
    Public Function GetUserLabel(ByVal control As Office.IRibbonControl) As String
        Try
            Dim sBlockControl As String
            Dim label, sControl As String
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName
            If control.Id.StartsWith("ClkNext") Then
                ' A GoTo button shares its block's name, so ClkNextHandouts is looked up as
                ' ClkHandouts. The id is also appended to the comma-separated GoToArray, so after
                ' a reload the list holds each ClkNext control whose label Office requested.
                sBlockControl = Replace(control.Id, "Next", "")
                If GoToArray = Nothing Then
                    GoToArray = control.Id
                Else
                    GoToArray = GoToArray & "," & control.Id
                End If
            ElseIf control.Id.StartsWith("ClkCB") Or control.Id.StartsWith("ClkvILT") Then
                ' Resequenced buttons take the label of the Clik that the Reseq file assigns to
                ' them, as in GetUserCBimage.
                Dim sControl_CBname As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq
                sBlockControl = wApp.System(sControl_CBname, "Content Blocks", control.Id)
            Else
                sBlockControl = control.Id
            End If
            label = wApp.System(sControl, "Content Blocks", sBlockControl)
            ' The resource fallback is keyed by the control id, not by the block key that was
            ' looked up.
            If label = "" Then
                Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id)
            End If
            ' GoTo labels get the localized Next text and a space in front of the block's name.
            If control.Id.StartsWith("ClkNext") Then
                sControl = My.Resources.Resources.cMsg_Next & " " & label
                Return sControl
            Else
                Return label
            End If
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_Unknown")
        End Try
    End Function

    ''' <summary>
    ''' Same lookup as GetUserLabel but without the ClkNext, ClkCB and ClkvILT remapping: the
    ''' control id is the key directly.
    ''' </summary>
    Public Function GetItemLabel(control As IRibbonControl) As String
        Try
            Dim sControl, label As String
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName
            label = wApp.System(sControl, "Content Blocks", control.Id)
            If label = "" Then
                Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id)
            Else
                Return label
            End If
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_Unknown")
        End Try
    End Function

    ''' <summary>
    ''' Returns the style name stored for a MyUserS id under Style Names. MyUserS applies this same
    ''' text as the selection's style, so the label shown and the style applied come from one
    ''' lookup.
    ''' </summary>
    Public Function GetUserStyleLabel(control As IRibbonControl) As String
        Try
            Dim sControl As String
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPUserStyleName
            Return wApp.System(sControl, "Style Names", control.Id)
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_Unknown")
        End Try
    End Function

    Public Function GetUserSuperTip(control As IRibbonControl) As String
        'This is for the UserStyles and the ContentBlocks 
        Try
            Dim sBlockId As String
            Dim scnt As String
            Dim sControl As String
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip
            ' ClkNewBreak shows the tip of ClkModuleBreak.
            If control.Id = "ClkNewBreak" Then
                sBlockId = "ClkModuleBreak"
            ElseIf control.Id.StartsWith("ClkCB") Or control.Id.StartsWith("ClkvILT") Then
                Dim sControl_CBname As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq
                sBlockId = wApp.System(sControl_CBname, "Content Blocks", control.Id)
            Else
                sBlockId = control.Id
            End If
            scnt = wApp.System(sControl, "Content Blocks", sBlockId)
            ' The fallback resource name appends ST to the id, for example
            ' rLbl_pDoc_ClkHandoutsST.
            If scnt = "" Then
                Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id.ToString & "ST")
            Else
                Return scnt
            End If
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_Unknown")
        End Try
    End Function

    ''' <summary>
    ''' Tips for gallery items come only from resources, using the same rLbl_pDoc_ plus id plus ST
    ''' naming.
    ''' </summary>
    Public Function GetItemSuperTip(control As IRibbonControl) As String
        Try
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id.ToString & "ST")
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_Unknown")
        End Try
    End Function

    Public Function GetLGPLabel(control As IRibbonControl) As String
        Return "SyvaTec Pro"
    End Function

    Public Function GetShowHideLabel(control As IRibbonControl) As String
        Return My.Resources.Resources.frmShowHide_ShowHide
    End Function

    ''' <summary>
    ''' Chooses the settings source by id prefix: GoTo visibility for ClkNext, the Style Names
    ''' Visible section for MyUserS, and general icon visibility otherwise. A missing or empty value
    ''' leaves the control visible. Only a non-empty value other than the text True hides it, so a
    ''' stored False gives False.
    ''' </summary>
    Public Function GetVisibleIcon(control As IRibbonControl) As String
        Dim output As String = "True"
        Dim scnt As String = ""
        Dim sControl As String
        If control.Id.StartsWith("ClkNext") Then
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible
            scnt = wApp.System(sControl, "Content Blocks", control.Id)
        ElseIf control.Id.StartsWith("MyUserS") Then
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPUserStyleName
            scnt = wApp.System(sControl, "Style Names Visible", control.Id)
        Else
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible
            scnt = wApp.System(sControl, "Content Blocks", control.Id)
        End If
        If Not scnt = "" Then
            If scnt = "True" Or scnt = "" Then
                output = "True"
            Else
                output = "False"
            End If
        End If
        Return output
    End Function

    ''' <summary>
    ''' Reads the Controls section of the show-label file. An empty value keeps the label shown, and
    ''' any stored value except True returns False.
    ''' </summary>
    Public Function GetShowLabel(control As IRibbonControl) As String
        Dim output As String = "True"
        Dim scnt As String
        Dim sControl As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonShowLabel
        scnt = ""
        scnt = wApp.System(sControl, "Controls", control.Id)
        If Not scnt = "" Then
            If scnt = "True" Or scnt = "" Then
                output = "True"
            Else
                output = "False"
            End If
        End If
        Return output
    End Function

    ''' <summary>
    ''' An absent setting returns Normal. A stored normal maps to 0, and any other stored text maps
    ''' to 1.
    ''' </summary>
    Public Function GetUserSize(control As IRibbonControl) As String
        Dim output As String = "Normal"
        Dim scnt As String
        Dim sControl As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconSize
        scnt = ""
        scnt = wApp.System(sControl, "Controls", control.Id)
        If Not scnt = "" Then
            If scnt = "normal" Or scnt = "" Then
                output = "0"
            Else
                output = "1"
            End If
        End If
        Return output
    End Function

    Public Function ShowTab(control As IRibbonControl) As String
        Dim output As String = "True"
        Return output
    End Function

    ''' <summary>
    ''' For the product name compared here, only ClkBlankLinesElement2 is hidden. For every other
    ''' edition, each id in the list below is hidden and all the rest are shown.
    ''' </summary>
    Public Function GetItemVisible(ByVal control As IRibbonControl) As String
        'Here we control the content of the Authoring entries. For specific versions, not all controls should be visible.
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            Select Case control.Id
                Case "ClkBlankLinesElement2"
                    Return False
                Case Else
                    Return True
            End Select
        Else
            Select Case control.Id
                Case "ClkNewBreak", "Librarian", "ClkNextTAG", "ClkEL", "Group5a", "ClkSpecialTaskPane", "ElementsMenu", "CustomBlocks", "ClkHandoutsText", "ClkCaseText", "ClkLabel4", "ClkLabel6", "ClkLabel7", "ClkExtractGuide", "ClkCasesHandouts", "ClkMarkBlocks", "ClkMarkBrackets", "ClkUnmarkBlocks", "ClkSync", "ClkLGPLocations", "ClkLibrMetaTags", "ClkAgendaTiming", "ExtractMenu"
                    Return "False"
                Case Else
                    Return "True"
            End Select
        End If
    End Function

    Public Function ShowUpdate(control As IRibbonControl) As String
        Return False
    End Function

    Private WithEvents taskPaneValue As Microsoft.Office.Tools.CustomTaskPane

    ''' <summary>
    ''' Setting cancelDefault to False lets Word's own Save command run after this handler. For an
    ''' unlicensed product, ClkedSave is recorded first.
    ''' </summary>
    Public Sub ClkSave(control As IRibbonControl, ByRef cancelDefault As Boolean)
        CkFirstClick()
        If ThisAddIn.ProductIsLicensed = False Then
            ThisAddIn.ClkedSave = True
            MsgBox("Clicked SAVE")
        End If

        Ribbon_Reload()
        cancelDefault = False
    End Sub

    ''' <summary>
    ''' The selected gallery index names the AutoText entry; for example, index 2 gives eL2. That
    ''' entry is taken from the active document's attached template and inserted with its formatting
    ''' at the current selection.
    ''' </summary>
    Public Sub InsertIcon(ByVal control As IRibbonControl, ByVal selectedId As String, ByVal index As Integer)
        CkFirstClick()
        'Get Access to Application
        Dim wordApp As Word.Application = Globals.ThisAddIn.Application
        Dim pDocName As String = "eL" & index.ToString
        wApp.ActiveDocument.AttachedTemplate.AutoTextEntries(pDocName).Insert(Where:=wApp.Selection.Range, RichText:=True)
    End Sub

    Public Sub ClkHeader(ByVal control As IRibbonControl, ByRef cancelDefault As Boolean)
        CkFirstClick()
        ' In demo mode the handler returns before cancelDefault is set to False and before the
        ' ribbon reload.
        If DemoMode Then
            MsgBox("Not Allowed")
            Exit Sub
        End If


        Ribbon_Reload()
        cancelDefault = False
    End Sub

    Public Sub ClkReplaceDialog(ByVal control As IRibbonControl, ByRef cancelDefault As Boolean)
        CkFirstClick()
        If DemoMode Then
            MsgBox("Not Allowed")
            Exit Sub
        End If
        Ribbon_Reload()
        cancelDefault = False
    End Sub

    Public Sub ClkDocTemplate(ByVal control As IRibbonControl, ByRef cancelDefault As Boolean)
        CkFirstClick()
        If ThisAddIn.ProductIsLicensed = False Then
            ' Only unlicensed installs check the active document. A demo document is recognized by
            ' either document variable LGPDemo or PGPDemo being 1, and the handler then stops with
            ' a message before cancelDefault is set.
            If (Globals.ThisAddIn.GetDocVar2(wApp.ActiveDocument, "LGPDemo") = "1") Or (Globals.ThisAddIn.GetDocVar2(wApp.ActiveDocument, "PGPDemo") = "1") Then
                MsgBox("While editing a demo document, this function is disabled.", vbExclamation, ThisAddIn.LGPVersion)
                Exit Sub
            End If
        End If
        Ribbon_Reload()
        cancelDefault = False
    End Sub

#Region "Ribbon Commands"

    ''' <summary>
    ''' The first ribbon click after start-up runs the licence check once. ProductInit sets
    ''' ProductIsLicensed, DemoMode and addinRegisteredOk from the registry and the wizard.
    ''' </summary>
    Private Sub CkFirstClick()
        If FirstTimeRibbonClick Then
            FirstTimeRibbonClick = False
            ProductInit()
        End If
    End Sub

    ''' <summary>
    ''' Deact_Button uses this too: the wizard both registers and deactivates.
    ''' </summary>
    Public Sub Register_Button(control As IRibbonControl)
        CkFirstClick()
        LaunchLicenseWizard()
        ' Reloading after the wizard closes makes every getter run again.
        Ribbon_Reload()
    End Sub

    Public Sub About(control As IRibbonControl)
        CkFirstClick()
        Globals.ThisAddIn.About()
    End Sub

    Public Sub ClkRefresh(control As IRibbonControl)
        CkFirstClick()
        ' Invalidating the whole ribbon makes the getters read the settings files again, so edited
        ' settings take effect.
        Ribbon_Reload()
    End Sub

    Public Sub ClkPreferences(control As IRibbonControl)
        CkFirstClick()
        SetPreferences()
    End Sub

    Public Sub ClkLGPLocations(control As IRibbonControl)
        CkFirstClick()
        ChangeFileLocations()
    End Sub

    Public Sub ClkSepHelpLocal(control As IRibbonControl)
        CkFirstClick()
        UseLocalHelpVideos()
    End Sub

    ''' <summary>
    ''' The block buttons: the collection's LGPro_CB.ini names, in one of its groups, the slot whose
    ''' Clik is this control's id, and that slot's Style is the block inserted.
    ''' </summary>
    Public Sub ClkBlock(control As IRibbonControl)
        CkFirstClick()
        InsertRibbonBlock(control.Id)
    End Sub

    ''' <summary>
    ''' The resequenced ClkCB and ClkvILT buttons carry the Clik that LGPro_RI_Reseq_Img.ini names
    ''' for them, and act on it as the block panes do: the picture Cliks insert pictures, any other
    ''' inserts its block.
    ''' </summary>
    Public Sub ClkCB(control As IRibbonControl)
        CkFirstClick()
        ' The picture Cliks are handled here, before any block search, because InsertRibbonBlock
        ' only inserts blocks by style.
        Dim sClik As String = wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq, "Content Blocks", control.Id)
        Select Case sClik
            Case "ClkPicture", "ClkPicBlock" : InsertPics()
            Case "ClkPicWide" : InsertPicsInContainer()
            Case Else : InsertRibbonBlock(sClik)
        End Select
    End Sub

    ''' <summary>
    ''' Searches the seven groups of the content blocks file, in the order listed, for the first
    ''' slot whose Clik equals sClik, and inserts the block named by that slot's Style. The first
    ''' match ends the whole search, so the same Clik in a later slot or group is never reached. A
    ''' Clik found nowhere inserts nothing.
    ''' </summary>
    Private Sub InsertRibbonBlock(ByVal sClik As String)
        Dim sColl As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        Dim x As String
        ' Slots are read from Pic01 on until a group has no more Clik keys.
        For Each sGroup As String In {"ILT Blocks", "VILT Blocks", "Custom Blocks", "Other Blocks", "Numbered Blocks", "Data Table Blocks", "Module Page Blocks"}
            Dim i As Integer = 1
            ' Keys use two digits: i = 3 gives Pic03Clik and Pic03Style. From 100 on, Format gives
            ' three digits.
            x = Format(i, "00")
            Do While wApp.System(sColl, sGroup, "Pic" & x & "Clik") <> ""
                If wApp.System(sColl, sGroup, "Pic" & x & "Clik") = sClik Then
                    ' A Style of Nothing marks a slot that matches but inserts nothing, and it
                    ' still ends the search.
                    If wApp.System(sColl, sGroup, "Pic" & x & "Style") <> "Nothing" Then
                        InsertBlock(wApp.System(sColl, sGroup, "Pic" & x & "Style"), 1)
                    End If
                    Exit Sub
                End If
                i += 1
                x = Format(i, "00")
            Loop
        Next
    End Sub

    Public Sub ClkGoToILTBlocks(control As IRibbonControl)
        CkFirstClick()
        ' The flag decides between closing and opening the pane. Only the opening branch sets it
        ' here; while it stays True, the next click takes the remove branch.
        If ThisAddIn.ILTBlocksOpen Then
            Globals.ThisAddIn.RemoveContentBlockTaskPane()
        Else
            Globals.ThisAddIn.ShowContentBlockTaskPane()
            ThisAddIn.ILTBlocksOpen = True
        End If
    End Sub

    Public Sub ClkGoToVILTBlock(control As IRibbonControl)
        CkFirstClick()
        ' Same toggle as ClkGoToILTBlocks, driven by VILTBlocksOpen.
        If ThisAddIn.VILTBlocksOpen Then
            Globals.ThisAddIn.RemoveContentVILTTaskPane()
        Else
            Globals.ThisAddIn.ShowContentVILTTaskPane()
            ThisAddIn.VILTBlocksOpen = True
        End If
    End Sub

    Public Sub ClkGoToCustom(control As IRibbonControl)
        CkFirstClick()
        ' Same toggle as ClkGoToILTBlocks, driven by CustBlocksOpen.
        If ThisAddIn.CustBlocksOpen Then
            Globals.ThisAddIn.RemoveCustomTaskPane()
        Else
            Globals.ThisAddIn.ShowCustomTaskPane()
            ThisAddIn.CustBlocksOpen = True
        End If
    End Sub

    ''' <summary>
    ''' The instructional cues pane is the script pane, so ClkSpecialTaskPane toggles it too.
    ''' </summary>
    Public Sub ClkICuesDialog(control As IRibbonControl)
        CkFirstClick()
        ' Toggled by ScriptPaneOpen, in the same way as the block panes.
        If ThisAddIn.ScriptPaneOpen Then
            Globals.ThisAddIn.RemoveICuePane()
        Else
            Globals.ThisAddIn.ShowICuePane()
            ThisAddIn.ScriptPaneOpen = True
        End If
    End Sub

    ''' <summary>
    ''' The navigation pane has no open flag of its own, so it is looked up by its title.
    ''' </summary>
    Public Sub ClkNavPane(control As IRibbonControl)
        CkFirstClick()
        ' Each pane's title is compared with the localized navigation title. The first pane
        ' carrying that title counts as open and is removed; if none is found, the pane is shown.
        For Each ctp As Microsoft.Office.Tools.CustomTaskPane In Globals.ThisAddIn.CustomTaskPanes
            If ctp.Title = My.Resources.thisaddin_Navigation Then
                Globals.ThisAddIn.RemoveNavPane()
                Exit Sub
            End If
        Next
        Globals.ThisAddIn.ShowNavPane()
    End Sub

    Public Sub Clk2Column(control As IRibbonControl)
        CkFirstClick()
        TableTwoColumn()
    End Sub

    Public Sub Clk3Column(control As IRibbonControl)
        CkFirstClick()
        TableThreeColumn()
    End Sub

    Public Sub Clk4Column(control As IRibbonControl)
        CkFirstClick()
        TableFourColumn()
    End Sub

    Public Sub ClkInsertTblRow(control As IRibbonControl)
        CkFirstClick()
        InsertTblRow()
    End Sub

    Public Sub ClkDeleteRow(control As IRibbonControl)
        CkFirstClick()
        DeleteTblRow()
    End Sub

    ''' <summary>
    ''' ClkBundle1 to ClkBundle6 carry the bundle number that InsertCBlkBundle reads its keys by.
    ''' </summary>
    Public Sub ClkBundle(control As IRibbonControl)
        CkFirstClick()
        ' ClkBundle4, for example, passes 4.
        InsertCBlkBundle(control.Id.Replace("ClkBundle", ""))
    End Sub

    Public Sub ClkPicBlock(control As IRibbonControl)
        CkFirstClick()
        InsertPics()
    End Sub

    Public Sub ClkPicWide(control As IRibbonControl)
        CkFirstClick()
        InsertPicsInContainer()
    End Sub

    ''' <summary>
    ''' Each ClkNext control jumps to the style that LGPro_RI_GoTo_Style.ini names for its id.
    ''' </summary>
    Public Sub ClkNext(control As IRibbonControl)
        CkFirstClick()
        ' The style name is looked up on each click, so edits to the GoTo style file apply without
        ' a reload.
        GoToNext(wApp.System(ThisAddIn.LGPUserInterface & ThisAddIn.LGPGOTOStyle, "Content Blocks", control.Id))
    End Sub

    Public Sub ClkNextModule(control As IRibbonControl)
        CkFirstClick()
        GoToNextModule()
    End Sub

    Public Sub ClkNextTAG(control As IRibbonControl)
        CkFirstClick()
        GoToTAG()
    End Sub

    Public Sub ClkNextTOC(control As IRibbonControl)
        CkFirstClick()
        GoToTOC()
    End Sub

    Public Sub ClkNextRepeat(control As IRibbonControl)
        CkFirstClick()
        RepeatGoToNext()
    End Sub

    ''' <summary>
    ''' MyUserS1 to MyUserS12 apply the style their label names.
    ''' </summary>
    Public Sub MyUserS(control As IRibbonControl)
        CkFirstClick()
        wApp.Selection.Style = GetUserStyleLabel(control)
    End Sub

    Public Sub ClkUStyles(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmUStyles
        frm.ShowDialog()
        ' Reloading after the dialog makes Office read the MyUserS labels and visibility again.
        Ribbon_Reload()
    End Sub

    Public Sub ClkCustParts(control As IRibbonControl)
        CkFirstClick()
        Globals.ThisAddIn.CustomPartsTaskPane(wApp.ActiveDocument)
    End Sub

    Public Sub ClkNewDoc(control As IRibbonControl)
        CkFirstClick()
        NewGuidebook()
    End Sub

    ''' <summary>
    ''' ClkOpenLG, ClkOpenPG and ClkOpenEG open the library of their kind of guide.
    ''' </summary>
    Public Sub ClkOpenDoc(control As IRibbonControl)
        CkFirstClick()
        ' ClkOpenPG, for example, passes PG.
        OpenGuidebook(control.Id.Replace("ClkOpen", ""))
    End Sub

    Public Sub ClkAttachDoc(control As IRibbonControl)
        CkFirstClick()
        AttachLGPro(False)
    End Sub

    Public Sub ClkNewModule(control As IRibbonControl)
        CkFirstClick()
        NewModule()
    End Sub

    Public Sub ClkNewLesson(control As IRibbonControl)
        CkFirstClick()
        NewLesson()
    End Sub

    Public Sub ClkNewBreak(control As IRibbonControl)
        CkFirstClick()
        NewBreak()
    End Sub

    Public Sub ClkBreakTable(control As IRibbonControl)
        CkFirstClick()
        BreakTable()
    End Sub

    Public Sub ClkPGPHideIcons(control As IRibbonControl)
        CkFirstClick()
        HideIcons()
    End Sub

    Public Sub ClkPGPShowIcons(control As IRibbonControl)
        CkFirstClick()
        ShowIcons()
    End Sub

    Public Sub ClkUnlink(control As IRibbonControl)
        CkFirstClick()
        Compress()
    End Sub

    Public Sub ClkInstTerm(control As IRibbonControl)
        CkFirstClick()
        ToggleAutoCorrect()
    End Sub

    Public Sub ClkPastSpecial(control As IRibbonControl)
        CkFirstClick()
        InsertUnformatted()
    End Sub

    Public Sub ClkDocVariables(control As IRibbonControl)
        CkFirstClick()
        BuildDocVariableINI()
    End Sub

    Public Sub ClkFlowTable(control As IRibbonControl)
        CkFirstClick()
        FlowTable()
    End Sub

    Public Sub ClkRestartNbrs(control As IRibbonControl)
        CkFirstClick()
        LGPRestartNbrs()
    End Sub

    Public Sub ClkLGPCustConv(control As IRibbonControl)
        CkFirstClick()
        PerformLGPStyleConversion(wApp.ActiveDocument)
    End Sub

    Public Sub ClkLGPCustConvPG(control As IRibbonControl)
        CkFirstClick()
        PerformPGPStyleConversion(wApp.ActiveDocument)
    End Sub

    Public Sub ClkSepConversion(control As IRibbonControl)
        CkFirstClick()
        PerformElementsConversion(wApp.ActiveDocument)
    End Sub

    Public Sub ClkUpdateAllFields(control As IRibbonControl)
        CkFirstClick()
        Update_AllFields()
    End Sub

    Public Sub ClkAgendaTiming(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmTiming
        frm.ShowDialog()
    End Sub

    Public Sub ClkRemove(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmRemoveAnswers
        frm.ShowDialog()
    End Sub

    Public Sub ClkSync(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmSync
        frm.ShowDialog()
    End Sub

    Public Sub ClkConversion(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmConvert
        frm.ShowDialog()
    End Sub

    Public Sub ClkSwap(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmConvertSwap
        frm.ShowDialog()
    End Sub

    Public Sub ClkArticulate(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmArticulate
        frm.ShowDialog()
    End Sub

    Public Sub ClkShowHide(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmShowHide
        frm.ShowDialog()
    End Sub

    Public Sub ClkMarkBlocks(control As IRibbonControl)
        CkFirstClick()
        MarkBlocks()
    End Sub

    Public Sub ClkMarkBrackets(control As IRibbonControl)
        CkFirstClick()
        MarkBrackets()
    End Sub

    Public Sub ClkUnmarkBlocks(control As IRibbonControl)
        CkFirstClick()
        CleanupDocument(wApp.ActiveDocument)
    End Sub

    Public Sub ClkCasesHandouts(control As IRibbonControl)
        CkFirstClick()
        ExtractCasesHandouts()
    End Sub

    ''' <summary>
    ''' The ExtractMenu items carry the direction of the extract in the Common flags.
    ''' </summary>
    Public Sub ClkExtractGuide(control As IRibbonControl)
        CkFirstClick()
        ' Each flag is True only for its own id, so exactly one flag is set for the four extract
        ' ids, and all four are cleared for any other id. The flags are set before frmExtract is
        ' shown.
        LGtoLGextract = (control.Id = "ClkExtractLGtoLG")
        LGtoPGextract = (control.Id = "ClkExtractLGtoPG")
        PGtoLGextract = (control.Id = "ClkExtractPGtoLG")
        PGtoPGextract = (control.Id = "ClkExtractPGtoPG")
        Dim frm As New frmExtract
        frm.ShowDialog()
    End Sub

    Public Sub ClkImportSlides(control As IRibbonControl)
        CkFirstClick()
        AddSlides()
    End Sub

    Public Sub ClkReplaceSlides(control As IRibbonControl)
        CkFirstClick()
        ReplaceSlides()
    End Sub

    Public Sub ClkImportPics(control As IRibbonControl)
        CkFirstClick()
        InsertPic(slideLocation)
    End Sub

    Public Sub ClkInsertPics(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmInsertImages
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' ClkUnmarkImages opens the same dialog, whose Remove button takes the image marks off.
    ''' </summary>
    Public Sub ClkResizeSlides(control As IRibbonControl)
        CkFirstClick()
        ResizePics()
    End Sub

    Public Sub ClkMarkImages(control As IRibbonControl)
        CkFirstClick()
        MarkImages()
    End Sub

    Public Sub ClkDesign(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmDesignGuide
        frm.ShowDialog()
    End Sub

    Public Sub ClkArchiveML(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmLibrarianArchive
        frm.ShowDialog()
    End Sub

    Public Sub ClkReorder(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmLibrarianReorder
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The registry selection dialog takes its mode from its title: the labels of ClkCreateMaster,
    ''' ClkUpdateMaster and ClkRemoveMaster say Add, Update or Remove, and ClkAssocDoc's says none,
    ''' which means associate.
    ''' </summary>
    Public Sub ClkCreateMaster(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmLibrarianRegistrySelection
        ' The title comes from rLbl_pDoc_ plus the id, for example rLbl_pDoc_ClkUpdateMaster. It
        ' is set before ShowDialog because the dialog reads its mode from the title.
        frm.Text = My.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id)
        frm.ShowDialog()
    End Sub

    Public Sub ClkLibrMetaTags(control As IRibbonControl)
        CkFirstClick()
        Dim frm As New frmMetaTags
        frm.ShowDialog()
    End Sub

#End Region

#Region "IRibbonExtensibility Members"

    ''' <summary>
    ''' Returns the same embedded XML for any ribbonID, or Nothing if no manifest resource matches
    ''' the name.
    ''' </summary>
    Public Function GetCustomUI(ByVal ribbonID As String) As String Implements Office.IRibbonExtensibility.GetCustomUI

        Return GetResourceText("DrateVel.Ribbon1.xml")
    End Function

#End Region
End Class
