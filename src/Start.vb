Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

Module Start

    Private sWrd As String = "<secret-key-placeholder>"
    Public StartPart As Boolean
    Public eLearning As Boolean
    Public TypeLeader As Boolean
    Public NoTag As Boolean
    Public docBlock As String
    Public docLayout As String
    Public Col2Label As String
    Public Col3Label As String
    Public VClassroom As Boolean
    Public CourseID As String
    Public RefreshConversion As Boolean
    Public oDoc As Word.Document
    Public oProgName As String
    Public oDocBlocks As String

    Public Cell1Width As Decimal           'Get from Dialog - Stored in Doc Level Variables
    Public Cell2Width As Decimal           'Get from Dialog - Stored in Doc Level Variables
    Public Cell3Width As Decimal           'Get from Dialog - Stored in Doc Level Variables
    Public Cell3Separator As Boolean = False    'Get from Dialog - Stored in Doc Level Variables
    Public btnOneSided As Boolean
    Public btnClassic As Boolean
    Public btnModern As Boolean
    Public btnElegant As Boolean
    Public ForceConversion As Boolean

    Private partName As String = Nothing
    ''' <summary>
    ''' Captured once when the module is first used, so every member works against the same Word
    ''' instance.
    ''' </summary>
    Private wApp As Word.Application = Globals.ThisAddIn.Application
    Private wrongSystem As Boolean = False

    Public dtFirstLoad As Boolean
    ''' <summary>
    ''' Bounds are inclusive, so each array holds 1500 rows of 6 columns.
    ''' </summary>
    Public dtOutline(1499, 5) As String
    Public dtObj(1499, 5) As String
    Public dtSelected As Integer
    Public dtMLCnt As Integer
    Public dtOBCnt As Integer
    Private Const NOfITSEntries As Integer = 20


    ''' <summary>
    ''' Closes the document without saving and then deletes its file from disk, so the document is
    ''' gone and not just its changes. The references are ByRef so that the caller's own variables
    ''' are cleared as well.
    ''' </summary>
    Public Sub CleanUp(ByRef mDoc As Word.Document, ByRef mRng As Word.Range)
        Dim noSaveAndFile As String
        ' The path is read first because the document object cannot be queried once it is closed.
        noSaveAndFile = mDoc.FullName
        mDoc.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
        mDoc = Nothing
        mRng = Nothing
        System.IO.File.Delete(noSaveAndFile)
        Utils.ScreenOn()
    End Sub
    
    ''' <summary>
    ''' Copies each page border side from section 1 of iDoc onto section secNbr of mDoc. A side that
    ''' has no line style in iDoc is left as it already is in mDoc.
    ''' </summary>
    Private Sub AddPageBorder(ByVal iDoc As Word.Document, ByVal mDoc As Word.Document, ByVal secNbr As Integer)
        Try
            With mDoc.Sections(secNbr)
                With .Borders(Word.WdBorderType.wdBorderLeft)
                    If iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderLeft).LineStyle <> Word.WdLineStyle.wdLineStyleNone Then
                    .LineStyle = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderLeft).LineStyle
                    .LineWidth = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderLeft).LineWidth
                    .Color = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderLeft).Color
                    End If
                End With
                With .Borders(Word.WdBorderType.wdBorderRight)
                    If iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderRight).LineStyle <> Word.WdLineStyle.wdLineStyleNone Then
                    .LineStyle = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderRight).LineStyle
                    .LineWidth = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderRight).LineWidth
                    .Color = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderRight).Color
                    End If
                End With
                With .Borders(Word.WdBorderType.wdBorderTop)
                    If iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderTop).LineStyle <> Word.WdLineStyle.wdLineStyleNone Then
                    .LineStyle = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderTop).LineStyle
                    .LineWidth = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderTop).LineWidth
                    .Color = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderTop).Color
                    End If
                End With
                With .Borders(Word.WdBorderType.wdBorderBottom)
                    If iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineStyle <> Word.WdLineStyle.wdLineStyleNone Then
                    .LineStyle = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineStyle
                    .LineWidth = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineWidth
                    .Color = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).Color
                    End If
                End With
                With .Borders
                    .DistanceFrom = Word.WdBorderDistanceFrom.wdBorderDistanceFromPageEdge
                    .AlwaysInFront = True
                    .SurroundHeader = True
                    .SurroundFooter = True
                    .JoinBorders = False
                    ' Distances are in points and measured from the page edge, so 24 puts the
                    ' border a third of an inch in from each edge.
                    .DistanceFromTop = 24
                    .DistanceFromLeft = 24
                    .DistanceFromBottom = 24
                    .DistanceFromRight = 24
                    .Shadow = False
                    .EnableFirstPageInSection = True
                    ' Section 1 gets its border on its first page only. Every other section gets
                    ' the border on all of its pages.
                    If secNbr = 1 Then
                        .EnableOtherPagesInSection = False
                    Else
                        .EnableOtherPagesInSection = True
                    End If
                End With
                ' This changes Word's application-wide default border to match the template's
                ' bottom border, so it affects later border commands in any document open in this
                ' session.
                With wApp.Options
                    If iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineStyle <> Word.WdLineStyle.wdLineStyleNone Then
                    .DefaultBorderLineStyle = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineStyle
                    .DefaultBorderLineWidth = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineWidth
                    .DefaultBorderColor = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).Color
                    End If
                End With
            End With
        Catch ex As Exception
            ' Errors are shown under code AP0001 and then swallowed, so the caller carries on with
            ' whatever borders were already set.
            MsgBox("AP0001:" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            Err.Clear()
        End Try
    End Sub

    Public Function ReplaceHeadersAndFooters(ByRef mDoc As Word.Document, ByRef mRng As Word.Range, ByVal LGuide As Boolean) As Boolean
        Dim docHF As Word.Document = Nothing
        ReplaceHeadersAndFooters = False
        'Open a temp doc to get the H&F elements:
        Try
            ' The headers are written through wApp.Selection, which belongs to the active
            ' document, so mDoc has to be active first.
            mDoc.Activate()
            If LGuide = True Then
                ' Layouts 1 and 2 use the portrait template and layouts 3 and 4 use the landscape
                ' one. A missing template file is reported, and the function returns False before
                ' the document is touched.
                Select Case docLayout
                    Case 1, 2
                        If File.Exists(Common.strPathName & ThisAddIn.LGP_Portrait_HF) Then
                            docHF = wApp.Documents.Open(Common.strPathName & ThisAddIn.LGP_Portrait_HF, AddToRecentFiles:=False, Visible:=False)
                        Else
                            MsgBox(Common.strPathName & ThisAddIn.LGP_Portrait_HF, MsgBoxStyle.Exclamation, My.Resources.cMsg_MissingFile)
                            Return False
                        End If
                    Case 3, 4
                        If File.Exists(Common.strPathName & ThisAddIn.LGP_Landscape_HF) Then
                            docHF = wApp.Documents.Open(Common.strPathName & ThisAddIn.LGP_Landscape_HF, AddToRecentFiles:=False, Visible:=False)
                        Else
                            MsgBox(Common.strPathName & ThisAddIn.LGP_Landscape_HF, MsgBoxStyle.Exclamation, My.Resources.cMsg_MissingFile)
                            Return False
                        End If
                    Case 4
                End Select
            Else
                Select Case docLayout
                    Case 1, 2
                        If File.Exists(Common.strPathName & ThisAddIn.PGP_Portrait_HF) Then
                            docHF = wApp.Documents.Open(Common.strPathName & ThisAddIn.PGP_Portrait_HF, AddToRecentFiles:=False, Visible:=False)
                        Else
                            MsgBox(Common.strPathName & ThisAddIn.PGP_Portrait_HF, MsgBoxStyle.Exclamation, My.Resources.cMsg_MissingFile)
                            Return False
                        End If
                    Case 3, 4
                        If File.Exists(Common.strPathName & ThisAddIn.PGP_Landscape_HF) Then
                            docHF = wApp.Documents.Open(Common.strPathName & ThisAddIn.PGP_Landscape_HF, AddToRecentFiles:=False, Visible:=False)
                        Else
                            MsgBox(Common.strPathName & ThisAddIn.PGP_Landscape_HF, MsgBoxStyle.Exclamation, My.Resources.cMsg_MissingFile)
                            Return False
                        End If
                    Case 4
                End Select
            End If
            Dim ii As Integer
            ' Index ii addresses the same section in both the template and the selection. An index
            ' that is missing on either side raises an error, which is caught below and gives
            ' False.
            For ii = 1 To 4
                ' Only primary and even-page headers and footers are copied, and first-page ones
                ' are left as they are.
                If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Exists Then
                    ' The link state is set before the text is copied. If it were set to True
                    ' afterwards, Word would replace the copied text with the previous section's
                    ' header.
                    If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True Then
                        wApp.Selection.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True
                    Else
                        wApp.Selection.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = False
                    End If
                    wApp.Selection.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText = docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText
                End If
                If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Exists Then
                    If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True Then
                        wApp.Selection.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True
                    Else
                        wApp.Selection.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = False
                    End If
                    wApp.Selection.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText = docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText
                End If
                If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Exists Then
                    If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True Then
                        wApp.Selection.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True
                    Else
                        wApp.Selection.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = False
                    End If
                    wApp.Selection.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText = docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText
                End If
                If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Exists Then
                    If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True Then
                        wApp.Selection.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True
                    Else
                        wApp.Selection.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = False
                    End If
                    wApp.Selection.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText = docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText
                End If
            Next
            docHF.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
            docHF = Nothing
            System.Windows.Forms.Application.DoEvents()
            ReplaceHeadersAndFooters = True
        Catch ex As Exception
            Err.Clear()
            If docHF IsNot Nothing Then
                docHF.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
            End If
            docHF = Nothing
            Return False
        End Try
    End Function

    Public Function AttachLGPro(ByVal FromOpen As Boolean) As Boolean
        ' iDoc is captured at entry, so the password and the save apply to the document that was
        ' active when this started.
        Dim iDoc As Word.Document = wApp.ActiveDocument
        ' In an unlicensed copy, answering No closes the active document without saving.
        If ThisAddIn.ProductIsLicensed = False Then
            Dim result As MsgBoxResult
            result = MsgBox(My.Resources.mod_Start_Important & vbCr & vbCr & _
                        My.Resources.mod_Start_DemoDocMessage & vbCr & vbCr & _
                        My.Resources.cMsg_WantToContinue, _
                        MsgBoxStyle.YesNo + MsgBoxStyle.Critical, My.Resources.mod_Custom_ATmessage & " " & wApp.UserName)
            If result = MsgBoxResult.No Then
                wApp.ActiveDocument.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
                Return False
            End If
        End If
        Dim frm As New frmAttachFormat()
        frm.Text = My.Resources.mod_Start_AttachSpecs
        frm.ShowDialog()
        If frm.DialogResult = DialogResult.Cancel Or _
            frm.DialogResult = DialogResult.Abort Then
            Return False
        End If
        If ThisAddIn.ProductIsLicensed = False Then
            ' Demo documents get a password and watermarks. The Save below is what writes the
            ' password to the file.
            iDoc.Password = GetLGPword()
            ' These run Word macros by name. A missing macro raises an error, and nothing here
            ' catches it.
            wApp.Run("RemoveWatermarks")
            wApp.Run("AddWatermarks")
        End If
        SetLGPEnvironment()
        iDoc.Save()
        ' Word 2007 reports version 12.0, and its ribbon interface has no ActivateTab.
        If wApp.Version <> "12.0" Then
            Ribbon1.MyRibbon.ActivateTab("LGPTab")
        End If
        ' When the add-in is attached while a document opens, the success message is not shown.
        If FromOpen = False Then
            MsgBox(My.Resources.cMsg_ActionSuccessful, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
        End If
        Return True
    End Function

    ''' <summary>
    ''' This only clears the three style flags. btnOneSided is not reset, and the function always
    ''' returns True.
    ''' </summary>
    Public Function InitPublicVars() As Boolean
        InitPublicVars = True
        btnClassic = False
        btnElegant = False
        btnModern = False
    End Function

    ''' <summary>
    ''' Works on whichever document is active, not on a passed one.
    ''' </summary>
    Public Sub SetLGPEnvironment()
        With wApp.ActiveDocument.ActiveWindow.View
            .Type = Word.WdViewType.wdPrintView
            .ShowBookmarks = True
            .ShowFieldCodes = False
            .ShowAll = True
            .FieldShading = Word.WdFieldShading.wdFieldShadingAlways
            .TableGridlines = True
        End With
        ' Revision tracking is switched off, so edits made afterwards are not recorded as
        ' revisions.
        wApp.ActiveDocument.TrackRevisions = False
        wApp.AutoCorrect.ReplaceText = True
        wApp.Browser.Target = Word.WdBrowseTarget.wdBrowsePage
    End Sub

    Public Function CkIfSectionsOk(ByRef doc As Word.Document, ByVal LGuide As Boolean) As Boolean
        ' With On Error Resume Next, a check that fails does not stop the remaining checks.
        On Error Resume Next
        Dim abort As Boolean
        ' A syvatec also needs at least three sections plus the two bookmarks below, unless
        ' its NoTag document variable is exactly the text "True".
        If LGuide = True Then
            If Common.getDocVar("NoTag", doc) <> "True" Then
                If doc.Sections.Count < 3 Then
                    abort = True
                End If
                If doc.Bookmarks.Exists("TrainingAtAGlance") = False Then
                    abort = True
                End If
                If doc.Bookmarks.Exists("IntroductionSection") = False Then
                    abort = True
                End If
            End If
        End If
        ' Every guide needs these two bookmarks.
        If doc.Bookmarks.Exists("ModuleSection") = False Then
            abort = True
        End If
        If doc.Bookmarks.Exists("zLGPEndOfStory") = False Then
            abort = True
        End If
        If abort = True Then
            CkIfSectionsOk = False
        Else
            CkIfSectionsOk = True
        End If
    End Function

    Public Function ConvertDoc(ByRef doc As Word.Document) As Boolean
        Try
            ' Convert moves the document to the current Word file format. A failure gives False
            ' and leaves the document as it was.
            doc.Convert()
            Return True
        Catch ex As Exception
            Err.Clear()
            Return False
        End Try
    End Function

    Public Function SetQuickStyles(ByRef doc As Word.Document) As Boolean
        Dim xPriority As Integer
        Try
            ' Only the five named styles stay in the Quick Styles gallery. Their priorities run 1
            ' to 5 in the order doc.Styles returns them, not in the order listed.
            For Each xStyle As Word.Style In doc.Styles
                If xStyle.Type = Word.WdStyleType.wdStyleTypeCharacter _
                    Or xStyle.Type = Word.WdStyleType.wdStyleTypeParagraph Then
                    ' NameLocal is compared, so a style only matches when it carries exactly one
                    ' of these names.
                    Select Case xStyle.NameLocal
                        Case "LGP Text", "LGP Title", "Normal", "LGP Bullet 1", "LGP Number 1"
                            xStyle.QuickStyle = True
                            xPriority += 1
                            xStyle.Priority = xPriority

                        Case Else
                            xStyle.QuickStyle = False
                    End Select
                End If
            Next
            Return True
        Catch ex As Exception
            Err.Clear()
            Return False
        End Try
    End Function

#Region "Set Custom Table Variables (4 Doc.Variables &  4 CC.Variables)"
    ''' <summary>
    ''' Stores the module's current width and separator values, so they must be set from the dialog
    ''' before this is called.
    ''' </summary>
    Public Function SetVarCustomCellData(ByRef doc As Word.Document) As Boolean
        setDocVar("Cell1Width", Cell1Width, doc)
        setDocVar("Cell2Width", Cell2Width, doc)
        setDocVar("Cell3Width", Cell3Width, doc)
        setDocVar("Cell3Separator", Cell3Separator, doc)
        Return True
    End Function
#End Region

#Region "Set Border Properties"
    ''' <summary>
    ''' Each True flag sets that side to a single 0.25 pt line in 50% gray. A False flag leaves that
    ''' side as it is rather than clearing it.
    ''' </summary>
    Public Function SetCellsBorders(ByRef sRng As Word.Range,
                                    ByRef top As Boolean, ByRef bot As Boolean,
                                    ByRef lft As Boolean, ByRef rgt As Boolean) As Boolean
        Try
            If top = True Then
                With sRng.Borders(Word.WdBorderType.wdBorderTop)
                    .LineStyle = Word.WdLineStyle.wdLineStyleSingle
                    .LineWidth = Word.WdLineWidth.wdLineWidth025pt
                    .ColorIndex = Word.WdColorIndex.wdGray50
                    .Visible = True
                End With
            End If
            If bot = True Then
                With sRng.Borders(Word.WdBorderType.wdBorderBottom)
                    .LineStyle = Word.WdLineStyle.wdLineStyleSingle
                    .LineWidth = Word.WdLineWidth.wdLineWidth025pt
                    .ColorIndex = Word.WdColorIndex.wdGray50
                    .Visible = True
                End With
            End If
            If lft = True Then
                With sRng.Borders(Word.WdBorderType.wdBorderLeft)
                    .LineStyle = Word.WdLineStyle.wdLineStyleSingle
                    .LineWidth = Word.WdLineWidth.wdLineWidth025pt
                    .ColorIndex = Word.WdColorIndex.wdGray50
                    .Visible = True
                End With
            End If
            If rgt = True Then
                With sRng.Borders(Word.WdBorderType.wdBorderRight)
                    .LineStyle = Word.WdLineStyle.wdLineStyleSingle
                    .LineWidth = Word.WdLineWidth.wdLineWidth025pt
                    .ColorIndex = Word.WdColorIndex.wdGray50
                    .Visible = True
                End With
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            Return False
        End Try
    End Function
#End Region

    ''' <summary>
    ''' The demo-document password is kept encrypted under value Q1 of the add-in's current-user
    ''' registry key and is decrypted here.
    ''' </summary>
    Private Function GetLGPword() As String
        Dim s0 As New Simple3Des("<document-key-placeholder>")
        Dim cipherText As String = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q1", Nothing)
        Dim plainText As String = s0.DecryptData(cipherText)
        cipherText = Nothing
        Return plainText
    End Function

End Module
