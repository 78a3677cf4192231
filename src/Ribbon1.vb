Imports System.Reflection
Imports System.IO

Imports Office = Microsoft.Office.Core
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop

<System.Runtime.InteropServices.ComVisible(True)> _
Public Class Ribbon1
    Implements Office.IRibbonExtensibility

    Public Shared ClkControlLabel As String
    Public Shared MyRibbon As Office.IRibbonUI

    Private ribbon As Office.IRibbonUI
    Public Shared addinRegisteredOk As Boolean = False
    Public Shared FirstTimeRibbonClick As Boolean = False
    Public Shared gCues As Boolean = False

    Public Function GetShowImage(control As IRibbonControl) As Boolean
        Return True
    End Function

    Public Function GetEnabled(control As IRibbonControl) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The count is fixed at 4 and must match the eL AutoText entries that InsertIcon inserts.
    ''' </summary>
    Public Function GetItemCount(control As IRibbonControl) As Integer
        Return 4
    End Function

    Private Shared Function GetResourceText(ByVal resourceName As String) As String
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        Dim resourceNames() As String = asm.GetManifestResourceNames()
        For i As Integer = 0 To resourceNames.Length - 1
            ' Resource names match without regard to case. If none matches, the result is Nothing.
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
    ''' Callbacks and click handlers use the shared MyRibbon. Any Invalidate before this runs throws
    ''' on Nothing.
    ''' </summary>
    Public Sub Ribbon_Load(ByVal ribbonUI As Office.IRibbonUI)
        Me.ribbon = ribbonUI
        MyRibbon = ribbonUI
    End Sub

    Public Sub Ribbon_Reload()
        ' GoToArray must be cleared before Invalidate, or the label callbacks append every GoTo id
        ' a second time.
        GoToArray = Nothing
        MyRibbon.Invalidate()

    End Sub

    Public Sub RibbonControl_Reload(ByVal control As String)
        'If you can't reload the ribbon use this to reload concrete controls from all those stacked rows
        MyRibbon.InvalidateControl(control)
    End Sub


    Public Function GetItemIcon(ByVal imageName As String) As System.Drawing.Bitmap
        Try
            Return My.Resources.Resources.ResourceManager.GetObject(imageName)
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetObject(imageName)
        End Try
    End Function

    Public Function GetAppImage(control As IRibbonControl) As System.Drawing.Bitmap
        ' Only the exact product name selects the Plus icon, and every other name gets the
        ' Elements icon.
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            Return My.Resources.Resources.ResourceManager.GetObject("LGP_Plus_Icon")
        Else
            Return My.Resources.Resources.ResourceManager.GetObject("LGP_Elements_Icon")
        End If
    End Function

    Public Function GetUserImage(control As IRibbonControl) As System.Drawing.Bitmap
        Dim imagename, sControl As String
        Dim LGPControl As String
        If control.Id.StartsWith("ClkNext") Then
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage
        Else
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage
        End If

        ' These menus use the icon of the command they belong to, and all MyUserS controls share
        ' the ClkUserStyle icon.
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

        ' A .png value loads from the CR folder when that file exists. Otherwise the value is used
        ' as a resource name.
        If imagename.EndsWith(".png") Then
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "CR\" & imagename) Then
                ' A Bitmap built from a path keeps that file open until the bitmap is disposed.
                Dim i As New System.Drawing.Bitmap(ThisAddIn.LGPUserInterface & "CR\" & imagename)
                Return i
            End If
        End If
        Return My.Resources.Resources.ResourceManager.GetObject(imagename)
    End Function

    Public Function GetUserCBimage(ByVal control As IRibbonControl) As System.Drawing.Bitmap
        Dim imagename, sControl, sControl_CBname As String
        sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage
        sControl_CBname = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq
        ' Same two-step lookup as the labels: the Resq file gives the block name, and its icon is
        ' read under that name.
        sControl_CBname = wApp.System(sControl_CBname, "Content Blocks", control.Id)
        imagename = wApp.System(sControl, "Content Blocks", sControl_CBname)

        If imagename.EndsWith(".png") Then
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "CR\" & imagename) Then
                Dim i As New System.Drawing.Bitmap(ThisAddIn.LGPUserInterface & "CR\" & imagename)
                Return i
            End If
        End If
        Return My.Resources.Resources.ResourceManager.GetObject(imagename)
    End Function

    Public Function GetUserLabel(ByVal control As Office.IRibbonControl) As String
        Try
            Dim sBlockControl As String
            Dim label, sControl As String
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName
            If control.Id.StartsWith("ClkNext") Then
                ' The GoTo label is read under the id with every "Next" removed, so "ClkNextTAG"
                ' uses the "ClkTAG" entry.
                sBlockControl = Replace(control.Id, "Next", "")
                ' GoToArray collects the ids of the ClkNext controls as their labels are fetched.
                ' Ribbon_Reload clears it before Invalidate, so the next round of label callbacks
                ' rebuilds it, e.g. "ClkNextA,ClkNextB".
                If GoToArray = Nothing Then
                    GoToArray = control.Id
                Else
                    GoToArray = GoToArray & "," & control.Id
                End If
            ElseIf control.Id.StartsWith("ClkCB") Or control.Id.StartsWith("ClkvILT") Then
                ' Content block ids resolve in two steps: the Resq file maps the control id to a
                ' block name, and that name is the key in the Name file.
                Dim sControl_CBname As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq
                sBlockControl = wApp.System(sControl_CBname, "Content Blocks", control.Id)
            Else
                sBlockControl = control.Id
            End If
            label = wApp.System(sControl, "Content Blocks", sBlockControl)
            ' When no label is set, the built-in resource is used, e.g. "rLbl_pDoc_ClkSync" for
            ' ClkSync.
            If label = "" Then
                Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id)
            End If
            ' Only a label found in the settings gets the Next prefix and a space. The resource
            ' fallback above returns unprefixed.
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

    Public Function GetUserStyleLabel(control As IRibbonControl) As String
        Try
            Dim sControl As String
            sControl = ThisAddIn.LGPUserInterface & ThisAddIn.LGPUserStyleName
            ' Style labels come from the Style Names section, with no built-in fallback except on
            ' failure.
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
            ' ClkNewBreak shares the tooltip of ClkModuleBreak.
            If control.Id = "ClkNewBreak" Then
                sBlockId = "ClkModuleBreak"
            ElseIf control.Id.StartsWith("ClkCB") Or control.Id.StartsWith("ClkvILT") Then
                Dim sControl_CBname As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq
                sBlockId = wApp.System(sControl_CBname, "Content Blocks", control.Id)
            Else
                sBlockId = control.Id
            End If
            scnt = wApp.System(sControl, "Content Blocks", sBlockId)
            ' The fallback resource name ends in "ST", e.g. "rLbl_pDoc_ClkSyncST".
            If scnt = "" Then
                Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_" & control.Id.ToString & "ST")
            Else
                Return scnt
            End If
        Catch ex As Exception
            Return My.Resources.Resources.ResourceManager.GetString("rLbl_pDoc_Unknown")
        End Try
    End Function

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
            ' An empty setting keeps the default "True". Any other value that does not equal
            ' "True" hides the control.
            If scnt = "True" Or scnt = "" Then
                output = "True"
            Else
                output = "False"
            End If
        End If
        Return output
    End Function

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

    Public Function GetUserSize(control As IRibbonControl) As String
        Dim output As String = "Normal"
        Dim scnt As String
        Dim sControl As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconSize
        scnt = ""
        scnt = wApp.System(sControl, "Controls", control.Id)
        If Not scnt = "" Then
            ' An empty setting returns "Normal", "normal" returns "0", and any other non-empty
            ' value returns "1".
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
        ' Always returns False, which the String return type turns into "False".
        Return False
    End Function

    Private WithEvents taskPaneValue As Microsoft.Office.Tools.CustomTaskPane

    Public Sub ClkSave(control As IRibbonControl, ByRef cancelDefault As Boolean)
        If ThisAddIn.ProductIsLicensed = False Then
            ThisAddIn.ClkedSave = True
            MsgBox("Clicked SAVE")
        End If

        MyRibbon.Invalidate()
        ' False lets Word run its own command after this handler.
        cancelDefault = False
    End Sub

    Public Sub InsertIcon(ByVal control As IRibbonControl, ByVal selectedId As String, ByVal index As Integer)
        'Get Access to Application
        Dim wordApp As Word.Application = Globals.ThisAddIn.Application
        ' Gallery indexes start at 0, so with four items the AutoText entries are eL0 to eL3 in
        ' the attached template.
        Dim pDocName As String = "eL" & index.ToString
        wApp.ActiveDocument.AttachedTemplate.AutoTextEntries(pDocName).Insert(Where:=wApp.Selection.Range, RichText:=True)
    End Sub

    Public Sub ClkHeader(ByVal control As IRibbonControl, ByRef cancelDefault As Boolean)
        ' In demo mode this returns before cancelDefault is set.
        If DemoMode Then
            MsgBox("Not Allowed")
            Exit Sub
        End If


        MyRibbon.Invalidate()
        cancelDefault = False
    End Sub

    Public Sub ClkReplaceDialog(ByVal control As IRibbonControl, ByRef cancelDefault As Boolean)
        If DemoMode Then
            MsgBox("Not Allowed")
            Exit Sub
        End If
        MyRibbon.Invalidate()
        cancelDefault = False
    End Sub

    Public Sub ClkDocTemplate(ByVal control As IRibbonControl, ByRef cancelDefault As Boolean)
        ' Licensed installs skip this check. Otherwise a document flagged LGPDemo or PGPDemo as
        ' "1" blocks the command.
        If ThisAddIn.ProductIsLicensed = False Then
            If (Globals.ThisAddIn.GetDocVar2(wApp.ActiveDocument, "LGPDemo") = "1") Or (Globals.ThisAddIn.GetDocVar2(wApp.ActiveDocument, "PGPDemo") = "1") Then
                MsgBox("While editing a demo document, this function is disabled.", vbExclamation, ThisAddIn.LGPVersion)
                Exit Sub
            End If
        End If
        MyRibbon.Invalidate()
        cancelDefault = False
    End Sub

#Region "IRibbonExtensibility Members"

    Public Function GetCustomUI(ByVal ribbonID As String) As String Implements Office.IRibbonExtensibility.GetCustomUI

        ' The ribbon XML comes from this embedded resource, so renaming it leaves GetCustomUI
        ' returning Nothing.
        Return GetResourceText("DrateVel.Ribbon1.xml")
    End Function

#End Region
End Class
