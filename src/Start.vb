' Builds new guide documents in Word, attaches the add-in to an existing document or opens a
' guide, and holds the module-wide state that the dialogs fill and the other jobs read.
' NewGuidebook is the main path. After frmStartNewBook closes, it reads the public fields. It
' copies the collection's part masters in through InsertPart and EndRange, takes headers and
' footers from a layout template through ReplaceHeadersAndFooters, writes document variables and
' bookmarks, checks them with CkIfSectionsOk and saves to the local library. AttachLGPro and
' OpenGuidebook both end in SetLGPEnvironment, which styles whichever document is active, so the
' target document must be active first. Unlicensed use password-protects the document with the
' text from GetLGPword and reruns the watermark macros.
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

Module Start

    Private sWrd As String = "<secret-key-placeholder>"
    ''' <summary>
    ''' When True, NewGuidebook puts a first module page and a first lesson page into section 3.
    ''' </summary>
    Public StartPart As Boolean
    ''' <summary>
    ''' Picks the EGProDoc marker for a guide that is not a leader guide.
    ''' </summary>
    Public eLearning As Boolean
    ''' <summary>
    ''' Read by NewGuidebook as LGuide once the dialog has closed; it chooses the part list, the
    ''' header and footer template, the marker variable and the library folder.
    ''' </summary>
    Public TypeLeader As Boolean
    ''' <summary>
    ''' Stored through CStr as "True" or "False"; CkIfSectionsOk compares against exactly "True",
    ''' and NewGuidebook skips RepairTAG when it is set.
    ''' </summary>
    Public NoTag As Boolean
    ''' <summary>
    ''' "2" selects the 2-column wide library folder and the 2-column default widths; any other
    ''' value means 3 columns.
    ''' </summary>
    Public docBlock As String
    ''' <summary>
    ''' Kept as text: "1" regular, "3" landscape, "4" landscape A4; "2" and any other value fall to
    ''' the wide parts.
    ''' </summary>
    Public docLayout As String
    ''' <summary>
    ''' For leader guides, each label is written as a document variable only when it is not empty.
    ''' </summary>
    Public Col2Label As String
    Public Col3Label As String
    Public VClassroom As Boolean
    ''' <summary>
    ''' Written as the LGPCourseID variable only when not empty.
    ''' </summary>
    Public CourseID As String
    Public RefreshConversion As Boolean
    Public oDoc As Word.Document
    Public oProgName As String
    Public oDocBlocks As String

    ''' <summary>
    ''' The three widths go through setDocVar and come back through Decimal.TryParse in
    ''' LoadCellWidthVariables; an unreadable value there falls back to the layout default.
    ''' </summary>
    Public Cell1Width As Decimal           'Get from Dialog - Stored in Doc Level Variables
    Public Cell2Width As Decimal           'Get from Dialog - Stored in Doc Level Variables
    Public Cell3Width As Decimal           'Get from Dialog - Stored in Doc Level Variables
    ''' <summary>
    ''' Read back as True only when the stored text is exactly "True".
    ''' </summary>
    Public Cell3Separator As Boolean = False    'Get from Dialog - Stored in Doc Level Variables
    ''' <summary>
    ''' NewGuidebook sets OddAndEvenPagesHeaderFooter to the opposite of this flag.
    ''' </summary>
    Public btnOneSided As Boolean
    ''' <summary>
    ''' These three flags are reset to False by InitPublicVars before each new guide.
    ''' </summary>
    Public btnClassic As Boolean
    Public btnModern As Boolean
    Public btnElegant As Boolean
    Public ForceConversion As Boolean

    Private partName As String = Nothing
    ''' <summary>
    ''' Taken once when the module is first used; every Word call in this module goes through this
    ''' application object.
    ''' </summary>
    Private wApp As Word.Application = Globals.ThisAddIn.Application
    Private wrongSystem As Boolean = False

    Public dtFirstLoad As Boolean
    Public dtOutline(1499, 5) As String
    Public dtObj(1499, 5) As String
    Public dtSelected As Integer
    Public dtMLCnt As Integer
    Public dtOBCnt As Integer
    Private Const NOfITSEntries As Integer = 20


    ''' <summary>
    ''' Discards a document built in part: closes it unsaved, sets the caller's variables to Nothing
    ''' through ByRef, deletes the file at its former path and turns screen updating back on.
    ''' </summary>
    Public Sub CleanUp(ByRef mDoc As Word.Document, ByRef mRng As Word.Range)
        Dim noSaveAndFile As String
        ' The path is read before Close, because a closed document can no longer be asked for it.
        noSaveAndFile = mDoc.FullName
        mDoc.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
        mDoc = Nothing
        mRng = Nothing
        System.IO.File.Delete(noSaveAndFile)
        ' Pairs with the Utils.ScreenOff call that NewGuidebook makes before building.
        Utils.ScreenOn()
    End Sub
    
    ''' <summary>
    ''' Copies the page borders of the master's first section onto section secNbr of mDoc, then sets
    ''' fixed spacing and page scope. Errors are shown as AP0001 and swallowed, so InsertPart goes
    ''' on without the border.
    ''' </summary>
    Private Sub AddPageBorder(ByVal iDoc As Word.Document, ByVal mDoc As Word.Document, ByVal secNbr As Integer)
        Try
            With mDoc.Sections(secNbr)
                With .Borders(Word.WdBorderType.wdBorderLeft)
                    ' A side the master leaves at wdLineStyleNone is not touched in mDoc, so mDoc
                    ' keeps whatever it already had there.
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
                    ' Distances are in points, measured from the page edge as DistanceFrom sets
                    ' above.
                    .DistanceFromTop = 24
                    .DistanceFromLeft = 24
                    .DistanceFromBottom = 24
                    .DistanceFromRight = 24
                    .Shadow = False
                    .EnableFirstPageInSection = True
                    ' The cover (secNbr 1) gets its border on its first page only; sections 2 and
                    ' 4 get it on every page.
                    If secNbr = 1 Then
                        .EnableOtherPagesInSection = False
                    Else
                        .EnableOtherPagesInSection = True
                    End If
                End With
                ' These options belong to the application, not the document, so the master's
                ' bottom border becomes Word's default for borders drawn later in any document.
                With wApp.Options
                    If iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineStyle <> Word.WdLineStyle.wdLineStyleNone Then
                    .DefaultBorderLineStyle = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineStyle
                    .DefaultBorderLineWidth = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).LineWidth
                    .DefaultBorderColor = iDoc.Sections(1).Borders(Word.WdBorderType.wdBorderBottom).Color
                    End If
                End With
            End With
        Catch ex As Exception
            MsgBox("AP0001:" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the hidden header and footer template for the guide kind and layout, copies the
    ''' primary and even-page headers and footers of sections 1 to 4 into mDoc, and closes the
    ''' template. It returns False on a missing template, after a message, or on any error, without
    ''' one.
    ''' </summary>
    Public Function ReplaceHeadersAndFooters(ByRef mDoc As Word.Document, ByRef mRng As Word.Range, ByVal LGuide As Boolean) As Boolean
        Dim docHF As Word.Document = Nothing
        ReplaceHeadersAndFooters = False
        'Open a temp doc to get the H&F elements:
        Try
            ' mDoc is made active first, so it is the document shown once the headers are in.
            mDoc.Activate()
            ' Leader guides and others use different templates; layouts 1 and 2 take the portrait
            ' one and 3 and 4 the landscape one.
            If LGuide = True Then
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
                ' With any other docLayout nothing is opened and docHF stays Nothing. The first
                ' access in the loop then throws, and the handler returns False.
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
            ' Index ii addresses the same section in both the template and mDoc. An index that is
            ' missing on either side raises an error, which is caught below and gives False.
            For ii = 1 To 4
                ' Only kinds the template section has are copied; mDoc mirrors its LinkToPrevious
                ' flag and then takes its formatted content. First-page headers and footers are
                ' not copied.
                If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Exists Then
                    If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True Then
                        mDoc.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True
                    Else
                        mDoc.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = False
                    End If
                    mDoc.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText = docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText
                End If
                ' Even-page content shows only when OddAndEvenPagesHeaderFooter is on, which
                ' NewGuidebook sets after this call for two-sided printing.
                If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Exists Then
                    If docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True Then
                        mDoc.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True
                    Else
                        mDoc.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = False
                    End If
                    mDoc.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText = docHF.Sections(ii).Headers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText
                End If
                If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Exists Then
                    If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True Then
                        mDoc.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = True
                    Else
                        mDoc.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).LinkToPrevious = False
                    End If
                    mDoc.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText = docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterPrimary).Range.FormattedText
                End If
                If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Exists Then
                    If docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True Then
                        mDoc.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = True
                    Else
                        mDoc.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).LinkToPrevious = False
                    End If
                    mDoc.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText = docHF.Sections(ii).Footers(Word.WdHeaderFooterIndex.wdHeaderFooterEvenPages).Range.FormattedText
                End If
            Next
            docHF.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
            docHF = Nothing
            ' Gives Word's queued window messages a turn before the result is returned.
            System.Windows.Forms.Application.DoEvents()
            ReplaceHeadersAndFooters = True
        Catch ex As Exception
            ' No message here: NewGuidebook turns False into a FileNotFoundException, which its
            ' handler does not report.
            Err.Clear()
            If docHF IsNot Nothing Then
                docHF.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
            End If
            docHF = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Applies the add-in to the active document. The steps are a licence warning, the format
    ''' dialog, then demo protection, the view settings, a save and the ribbon tab. It returns False
    ''' if the user declines or cancels.
    ''' </summary>
    Public Function AttachLGPro(ByVal FromOpen As Boolean) As Boolean
        ' The document active on entry gets the password and the Save; SetLGPEnvironment and the
        ' watermark macros act on whatever is active when they run.
        Dim iDoc As Word.Document = wApp.ActiveDocument
        If ThisAddIn.ProductIsLicensed = False Then
            Dim result As MsgBoxResult
            result = MsgBox(My.Resources.mod_Start_Important & vbCr & vbCr & _
                        My.Resources.mod_Start_DemoDocMessage & vbCr & vbCr & _
                        My.Resources.cMsg_WantToContinue, _
                        MsgBoxStyle.YesNo + MsgBoxStyle.Critical, My.Resources.mod_Custom_ATmessage & " " & wApp.UserName)
            ' Declining the demo warning closes the document without saving.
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
            iDoc.Password = GetLGPword()
            wApp.Run("RemoveWatermarks")
            wApp.Run("AddWatermarks")
        End If
        SetLGPEnvironment()
        iDoc.Save()
        ' The ribbon's ActivateTab is not available in Word 2007, which reports version "12.0", so
        ' that version skips it.
        If wApp.Version <> "12.0" Then
            Ribbon1.MyRibbon.ActivateTab("LGPTab")
        End If
        ' Callers that pass True get no success message.
        If FromOpen = False Then
            MsgBox(My.Resources.cMsg_ActionSuccessful, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds a new guide from the choices made in frmStartNewBook: a document on the product
    ''' template with the collection's part masters in four sections (1 cover; 2 credits and, for a
    ''' leader guide, the introduction; 3 the modules; 4 the closing section), the headers and
    ''' footers of the layout, the bookmarks and variables the other jobs read, and a save into the
    ''' local library. A facilitator book is a leader guide (LG), a reference book an Elements
    ''' guide (EG), any other a participant guide (PG).
    ''' </summary>
    Public Function NewGuidebook() As Boolean
        Dim frm As New frmStartNewBook
        Dim mDoc As Word.Document = Nothing
        Dim mRng As Word.Range = Nothing
        Dim LGuide As Boolean
        Dim parts() As String
        Dim partStart As Integer
        Dim libFolder As String
        Dim fName As String

        frm.ShowDialog()
        ' Any result other than OK counts as a cancel, and nothing has been created yet.
        If frm.DialogResult <> DialogResult.OK Then
            MsgBox(My.Resources.mod_Start_UserCancelled, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
            Return False
        End If
        LGuide = TypeLeader
        InitPublicVars()
        ' Screen updating stays off until the success path or CleanUp turns it back on.
        Utils.ScreenOff()

        ' The parts of each section for the layout: Regular (1), Wide (2), Landscape (3) or
        ' Landscape A4 (4).
        If LGuide Then
            Select Case docLayout
                Case "1"
                    ' Part order: 0 cover, 1 credits, 2 to 5 the introduction pieces, last the
                    ' closing section. The landscape A4 list reuses the landscape credits and cue
                    ' parts.
                    parts = {ThisAddIn.LGCover, ThisAddIn.LGAckReg, ThisAddIn.LGGSReg, ThisAddIn.LGGCueWide, ThisAddIn.LGPIPReg, ThisAddIn.LGPrepReg, ThisAddIn.LGPSec4Reg}
                Case "3"
                    parts = {ThisAddIn.LGCoverLandscape, ThisAddIn.LGAckLandscape, ThisAddIn.LGGSLandscape, ThisAddIn.LGGCueLandscape, ThisAddIn.LGPIPLandscape, ThisAddIn.LGPrepLandscape, ThisAddIn.LGPSec4Landscape}
                Case "4"
                    parts = {ThisAddIn.LGCoverLandscapeA4, ThisAddIn.LGAckLandscape, ThisAddIn.LGGSLandscapeA4, ThisAddIn.LGGCueLandscape, ThisAddIn.LGPIPLandscapeA4, ThisAddIn.LGPrepLandscapeA4, ThisAddIn.LGPSec4LandscapeA4}
                Case Else
                    parts = {ThisAddIn.LGCover, ThisAddIn.LGAckReg, ThisAddIn.LGGSWide, ThisAddIn.LGGCueWide, ThisAddIn.LGPIPWide, ThisAddIn.LGPrepWide, ThisAddIn.LGPSec4Wide}
            End Select
        Else
            ' A participant or Elements guide has three parts. For layout "3" these are the
            ' landscape cover, credits and closing part; index 1 is the credits and index 2, the
            ' last, goes to section 4.
            Select Case docLayout
                Case "1"
                    parts = {ThisAddIn.PGCover, ThisAddIn.PGAckReg, ThisAddIn.PGPSec4Reg}
                Case "3"
                    parts = {ThisAddIn.PGCoverLandscape, ThisAddIn.PGAckLandscape, ThisAddIn.PGPSec4Landscape}
                Case "4"
                    parts = {ThisAddIn.PGCoverLandscapeA4, ThisAddIn.PGAckLandscape, ThisAddIn.PGPSec4LandscapeA4}
                Case Else
                    parts = {ThisAddIn.PGCover, ThisAddIn.PGAckReg, ThisAddIn.PGPSec4Wide}
            End Select
        End If

        Try
            SB(My.Resources.frmStartNewBook_CreateNewFile, False)
            ' The new guide is based on the product template in the user template folder; mRng
            ' covers its content only so that it can be passed to CleanUp and
            ' ReplaceHeadersAndFooters.
            mDoc = wApp.Documents.Add(Template:=ThisAddIn.UserTemplates & ThisAddIn.ProductTemplate)
            mRng = mDoc.Content

            ' Section 1: the cover. Section 2: the credits, then the introduction of a leader guide.
            If Not InsertPart(mDoc, parts(0), 1, True) Then Throw New FileNotFoundException(parts(0))
            ' Each next-page section break closes the current section, so the credits start
            ' section 2.
            EndRange(mDoc).InsertBreak(Word.WdBreakType.wdSectionBreakNextPage)
            If Not InsertPart(mDoc, parts(1), 2, True) Then Throw New FileNotFoundException(parts(1))
            If LGuide Then
                ' Parts 2 to 5 start on new pages inside section 2 (firstOfSection False), so
                ' section 2 keeps the border from the credits master.
                For ii As Integer = 2 To 5
                    If Not InsertPart(mDoc, parts(ii), 2, False, partStart) Then Throw New FileNotFoundException(parts(ii))
                    ' The introduction starts with the first paragraph of its master.
                    If ii = 2 Then mDoc.Bookmarks.Add("IntroductionSection", mDoc.Range(partStart, partStart))
                Next
            End If

            ' Section 3: the modules, with a first module and lesson when the content part was asked.
            EndRange(mDoc).InsertBreak(Word.WdBreakType.wdSectionBreakNextPage)
            If StartPart Then
                ' The page break between the module and lesson pages goes in at wApp.Selection, so
                ' the selection is put at the document's end first.
                EndRange(mDoc).Select()
                InsertModulePage(mDoc, My.Resources.cMsg_FirstModule)
                wApp.Selection.InsertBreak(Word.WdBreakType.wdPageBreak)
                InsertLessonPage(mDoc, My.Resources.cMsg_FirstLesson, "", "", "")
            End If
            ' An empty last paragraph: the modules put on it go between ModuleSection and zLGPEndOfStory.
            EndRange(mDoc).InsertParagraphAfter()

            ' Section 4: the closing part.
            EndRange(mDoc).InsertBreak(Word.WdBreakType.wdSectionBreakNextPage)
            ' The last part is index 6 for a leader guide (7 parts) and index 2 for the others (3
            ' parts).
            If Not InsertPart(mDoc, parts(parts.Length - 1), 4, True) Then Throw New FileNotFoundException(parts(parts.Length - 1))

            SB(My.Resources.frmStartNewBook_SetEnviron, False)
            ' Sections 1 to 4 must all exist by now, because ReplaceHeadersAndFooters copies into
            ' each of them.
            If Not ReplaceHeadersAndFooters(mDoc, mRng, LGuide) Then Throw New FileNotFoundException(ThisAddIn.LGP_Portrait_HF)
            ' A two-sided print shows the masters' even-page headers and footers on its even pages.
            mDoc.PageSetup.OddAndEvenPagesHeaderFooter = Not btnOneSided
            ' Only paragraphs in section 1, the cover, are filled in.
            SetCoverText(mDoc)

            ' The variables the other jobs read.
            If LGuide Then
                ' Only one marker is set, and a leader guide takes precedence over eLearning;
                ' OpenGuidebook accepts a document that carries any of the three.
                setDocVar("LGProDoc", "1", mDoc)
                If Col2Label <> "" Then setDocVar("Col2Label", Col2Label, mDoc)
                If Col3Label <> "" Then setDocVar("Col3Label", Col3Label, mDoc)
            ElseIf eLearning Then
                setDocVar("EGProDoc", "1", mDoc)
            Else
                setDocVar("PGProDoc", "1", mDoc)
            End If
            setDocVar("docLayout", docLayout, mDoc)
            setDocVar("docBlock", docBlock, mDoc)
            ' Records the section count at this point, normally 4.
            setDocVar("docSections", CStr(mDoc.Sections.Count), mDoc)
            ' CStr of a Boolean gives "True" or "False", the text CkIfSectionsOk tests for.
            setDocVar("NoTag", CStr(NoTag), mDoc)
            If CustomExisting Then setDocVar("CustomTemplate", CustomColName, mDoc)
            If CourseID <> "" Then setDocVar("LGPCourseID", CourseID, mDoc)
            SetVarCustomCellData(mDoc)

            ' The other bookmarks of the structure check: the Training at a Glance table of a leader
            ' guide that has one, and the bounds of the module section.
            If LGuide And Not NoTag Then RepairTAG(mDoc)
            RepairEOS(mDoc)
            RecordModuleLessonTimes(mDoc)
            Update_AllFields(mDoc)

            SetQuickStyles(mDoc)
            ' Acts on the active document; mDoc is active because InsertPart and
            ' ReplaceHeadersAndFooters activated it.
            SetLGPEnvironment()

            If ThisAddIn.ProductIsLicensed = False Then
                SB(My.Resources.frmStartNewBook_DemoMarks, False)
                If LGuide Then
                    setDocVar("LGPDemo", "1", mDoc)
                Else
                    setDocVar("PGPDemo", "1", mDoc)
                End If
                ' The open password is the text GetLGPword returns, as in AttachLGPro.
                mDoc.Password = GetLGPword()
                wApp.Run("RemoveWatermarks")
                wApp.Run("AddWatermarks")
                MsgBox(My.Resources.frmStartNewBook_DemoMode, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
            End If

            ' A failed check is reported, but the guide is still saved.
            If Not CkIfSectionsOk(mDoc, LGuide) Then
                MsgBox(My.Resources.mod_Common_ErrorFormatting, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            End If

            ' The guide is saved under its program name in the library folder of its kind and
            ' columns; a name taken already gets "Copy of " in front.
            SB(My.Resources.frmStartNewBook_Saving, False)
            If LGuide Then
                libFolder = ThisAddIn.LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\"
            Else
                libFolder = ThisAddIn.LGProLibLcl & My.Resources.folder_ParticipantGuides & "\"
            End If
            ' For example, a leader guide with docBlock "2" goes to the facilitator guides
            ' folder's 2-column wide subfolder.
            If docBlock = "2" Then
                libFolder = libFolder & My.Resources.folder_2_Column_Wide & "\"
            Else
                libFolder = libFolder & My.Resources.folder_3_Column & "\"
            End If
            ' If "Intro.docx" exists, the loop tries "Copy of Intro.docx", then "Copy of Copy of
            ' Intro.docx", and stops at the first free name.
            fName = strProgName & ".docx"
            Do While File.Exists(libFolder & fName)
                fName = My.Resources.mod_Start_CopyOf & fName
            Loop
            mDoc.SaveAs(libFolder & fName)

            ' The user goes on from the module section's empty last paragraph, where New Module
            ' puts the modules.
            Dim modulesEnd As Integer = mDoc.Bookmarks("zLGPEndOfStory").Range.Start - 1
            mDoc.Range(modulesEnd, modulesEnd).Select()
            ' The ribbon takes the labels of the guide's collection.
            Ribbon1.MyRibbon.Invalidate()
            If wApp.Version <> "12.0" Then
                Ribbon1.MyRibbon.ActivateTab("LGPTab")
            End If
            SB("", False)
            Utils.ScreenOn()
            Return True
        Catch ex As Exception
            ' A missing master has been reported already; the unfinished guide is closed and its
            ' file removed.
            If Not TypeOf ex Is FileNotFoundException Then
                ' Other errors are shown with their message before the cleanup.
                MsgBox("Err: NewGuidebook" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            End If
            Err.Clear()
            SB("", False)
            ' After SaveAs, FullName is the library path, so a failure late in the build also
            ' deletes the saved file.
            If mDoc IsNot Nothing Then CleanUp(mDoc, mRng)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the whole text of the part master partName of the collection (strPathName) to the
    ''' end of mDoc; partStart is where the copy starts. The first part of a section gives the
    ''' section its page border; a later part starts on a new page. A missing master is reported
    ''' and gives False.
    ''' </summary>
    Private Function InsertPart(ByRef mDoc As Word.Document, ByVal partName As String, ByVal secNbr As Integer, ByVal firstOfSection As Boolean,
                                Optional ByRef partStart As Integer = 0) As Boolean
        Dim iDoc As Word.Document
        ' Checked before opening, so a missing master gives a message and False instead of an
        ' exception.
        If Not File.Exists(Common.strPathName & partName) Then
            MsgBox(My.Resources.mod_Start_FileMissing & vbCr & Common.strPathName & partName, MsgBoxStyle.Exclamation, My.Resources.cMsg_MissingFile)
            Return False
        End If
        ' Opened hidden and kept out of the recent files list.
        iDoc = wApp.Documents.Open(Common.strPathName & partName, AddToRecentFiles:=False, Visible:=False)
        If Not firstOfSection Then EndRange(mDoc).InsertBreak(Word.WdBreakType.wdPageBreak)
        ' Read after any page break, so partStart is the first character of the copied part. For
        ' example, if the content ends at 121, a part inserted there starts at 120.
        partStart = EndRange(mDoc).Start
        ' Setting FormattedText on the collapsed end range inserts the master's content, with its
        ' formatting, before mDoc's final paragraph mark.
        EndRange(mDoc).FormattedText = iDoc.Content.FormattedText
        If firstOfSection Then AddPageBorder(iDoc, mDoc, secNbr)
        iDoc.Close(SaveChanges:=Word.WdSaveOptions.wdDoNotSaveChanges)
        ' Closing the hidden master can change the active document, and later steps act on the
        ' active one, so mDoc is made active again.
        mDoc.Activate()
        Return True
    End Function

    ''' <summary>
    ''' The insertion point before the final paragraph mark of mDoc.
    ''' </summary>
    Private Function EndRange(ByRef mDoc As Word.Document) As Word.Range
        ' Content always ends with a final paragraph mark, so End - 1 sits just before it and
        ' anything inserted there keeps that mark last. For example, an end of 120 gives the empty
        ' range 119 to 119.
        Return mDoc.Range(mDoc.Content.End - 1, mDoc.Content.End - 1)
    End Function

    ''' <summary>
    ''' Writes the program name, the copyright and the revision date of frmStartNewBook into their
    ''' paragraphs on the cover; a cover line the user does not want (Nothing) is removed.
    ''' </summary>
    Private Sub SetCoverText(ByRef mDoc As Word.Document)
        Dim pRng As Word.Range
        Dim pText As String
        For Each para As Word.Paragraph In mDoc.Sections(1).Range.Paragraphs
            ' Paragraphs are matched by local style name, so a cover whose styles are renamed is
            ' left as it is.
            Select Case CType(para.Style, Word.Style).NameLocal
                Case "LGP Program Name"
                    pText = strProgName
                Case "LGP Copyright"
                    pText = strCopyrightInfo
                Case "LGP Revision Date"
                    pText = strRevDate
                Case Else
                    Continue For
            End Select
            pRng = para.Range
            If pText Is Nothing Then
                pRng.Delete()
            Else
                ' The paragraph mark is left out of the range, so the paragraph and its style
                ' survive the new text.
                pRng.MoveEnd(Word.WdUnits.wdCharacter, -1)
                pRng.Text = pText
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens a guide that the user picks in the local library (the guides folder of its kind for
    ''' guideType "LG" or "PG", the library itself otherwise) and checks its structure, offering the
    ''' repairs CheckForProperFormatting holds.
    ''' </summary>
    Public Function OpenGuidebook(ByVal guideType As String) As Boolean
        Dim objFileDialog As Object
        Dim fName As String
        Dim doc As Word.Document

        ' The dialog is late bound as Object, so its members are resolved at run time.
        objFileDialog = wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)
        Select Case guideType
            Case "LG"
                objFileDialog.Title = My.Resources.mod_Start_OpenTitleLG
                objFileDialog.InitialFileName = ThisAddIn.LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\"
            Case "PG"
                objFileDialog.Title = My.Resources.mod_Start_OpenTitlePG
                objFileDialog.InitialFileName = ThisAddIn.LGProLibLcl & My.Resources.folder_ParticipantGuides & "\"
            ' Elements guides and any other type start in the library root.
            Case "EG"
                objFileDialog.Title = My.Resources.mod_Start_OpenTitleEG
                objFileDialog.InitialFileName = ThisAddIn.LGProLibLcl
            Case Else
                objFileDialog.Title = My.Resources.rLbl_pDoc_ClkOpenDoc
                objFileDialog.InitialFileName = ThisAddIn.LGProLibLcl
        End Select
        objFileDialog.AllowMultiSelect = False
        objFileDialog.Filters.Clear()
        objFileDialog.Filters.Add(My.Resources.cMsg_AllWordFiles, "*.docx; *.docm; *.doc", 1)
        ' Show returns 0 when the user cancels, the only case that returns False.
        If objFileDialog.Show = 0 Then
            objFileDialog.Filters.Clear()
            Return False
        End If
        ' SelectedItems is 1-based.
        fName = objFileDialog.SelectedItems.Item(1)
        objFileDialog.Filters.Clear()

        doc = wApp.Documents.Open(fName)
        doc.Activate()
        ' A document without any of the three markers stays open, with no view settings and no
        ' checks, and the call still reports True.
        If getDocVar("LGProDoc", doc) <> "1" And getDocVar("PGProDoc", doc) <> "1" And getDocVar("EGProDoc", doc) <> "1" Then
            MsgBox(My.Resources.cMsg_NotAnLGProDocument, MsgBoxStyle.Information, ThisAddIn.LGPVersion)
            Return True
        End If
        SetLGPEnvironment()
        ' A failed check is reported, but the guide stays open and the result is True.
        If Not CheckForProperFormatting(doc) Then
            MsgBox(My.Resources.mod_Common_ErrorFormatting, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Clears the three style choices and always returns True.
    ''' </summary>
    Public Function InitPublicVars() As Boolean
        InitPublicVars = True
        btnClassic = False
        btnElegant = False
        btnModern = False
    End Function

    ''' <summary>
    ''' Print view with bookmarks, all formatting marks, field shading and table gridlines on the
    ''' active document's window. Track changes is turned off for that document; the AutoCorrect and
    ''' browse-target settings apply to the whole application.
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
        wApp.ActiveDocument.TrackRevisions = False
        wApp.AutoCorrect.ReplaceText = True
        wApp.Browser.Target = Word.WdBrowseTarget.wdBrowsePage
    End Sub

    Public Function CkIfSectionsOk(ByRef doc As Word.Document, ByVal LGuide As Boolean) As Boolean
        ' An error in any check skips that statement, leaving abort as it was.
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
        ' Every guide kind needs both bounds of the module section.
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

    ''' <summary>
    ''' Converts doc to the running Word's file format; any error gives False.
    ''' </summary>
    Public Function ConvertDoc(ByRef doc As Word.Document) As Boolean
        Try
            doc.Convert()
            Return True
        Catch ex As Exception
            Err.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Puts five LGP and Normal styles in the Quick Style gallery and removes every other character
    ''' and paragraph style from it; table and list styles are untouched.
    ''' </summary>
    Public Function SetQuickStyles(ByRef doc As Word.Document) As Boolean
        Dim xPriority As Integer
        Try
            For Each xStyle As Word.Style In doc.Styles
                If xStyle.Type = Word.WdStyleType.wdStyleTypeCharacter _
                    Or xStyle.Type = Word.WdStyleType.wdStyleTypeParagraph Then
                    Select Case xStyle.NameLocal
                        Case "LGP Text", "LGP Title", "Normal", "LGP Bullet 1", "LGP Number 1"
                            xStyle.QuickStyle = True
                            ' Priorities follow the order in which doc.Styles yields the five, not
                            ' the order in the Case list. If "Normal" comes first, it gets 1.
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
    ''' Writes the cell fields under the four names that LoadCellWidthVariables reads back; always
    ''' returns True.
    ''' </summary>
    Public Function SetVarCustomCellData(ByRef doc As Word.Document) As Boolean
        setDocVar("Cell1Width", Cell1Width, doc)
        setDocVar("Cell2Width", Cell2Width, doc)
        setDocVar("Cell3Width", Cell3Width, doc)
        setDocVar("Cell3Separator", Cell3Separator, doc)
        Return True
    End Function

    ''' <summary>
    ''' Reads back into the Cell fields what SetVarCustomCellData stored in the active document.
    ''' docLayout and docBlock must be loaded first: a missing or unreadable width takes the
    ''' default of that layout, as the librarian uses them.
    ''' </summary>
    Public Sub LoadCellWidthVariables()
        Dim doc As Word.Document = Common.wApp.ActiveDocument
        Dim defaults() As Decimal
        Dim widths(2) As Decimal

        ' Defaults per layout: for example, "3" gives 1.2, 5.9 and 2.7, and a wide 2-column guide
        ' has no third column (0).
        Select Case docLayout
            Case "1"
                defaults = {1.2D, 5.13D, 0D}
            Case "3"
                defaults = {1.2D, 5.9D, 2.7D}
            Case "4"
                defaults = {1.2D, 5.9D, 3.4D}
            Case Else
                If docBlock = "2" Then
                    defaults = {1.2D, 6.1D, 0D}
                Else
                    defaults = {1.2D, 4D, 2.1D}
                End If
        End Select
        For i As Integer = 0 To 2
            ' Reads Cell1Width to Cell3Width. A stored "5.5" gives 5.5; under layout "1", a
            ' missing or non-numeric second width gives 5.13.
            If Not Decimal.TryParse(getDocVar("Cell" & (i + 1) & "Width", doc), widths(i)) Then
                widths(i) = defaults(i)
            End If
        Next
        Cell1Width = widths(0)
        Cell2Width = widths(1)
        Cell3Width = widths(2)
        Cell3Separator = (getDocVar("Cell3Separator", doc) = "True")
    End Sub
#End Region

#Region "Set Border Properties"
    ''' <summary>
    ''' Each side whose flag is True gets a single 0.25 pt line in gray 50%; sides whose flag is
    ''' False keep their current border. The flags are not changed, and any error is shown and gives
    ''' False.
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
    ''' Reads the registry value Q1 under HKEY_CU_Path and returns it decrypted through Simple3Des;
    ''' AttachLGPro and NewGuidebook use the result as the document password.
    ''' </summary>
    Private Function GetLGPword() As String
        Dim s0 As New Simple3Des("<document-key-placeholder>")
        Dim cipherText As String = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q1", Nothing)
        Dim plainText As String = s0.DecryptData(cipherText)
        cipherText = Nothing
        Return plainText
    End Function

End Module
