' Windows form for editing each content block's settings: its ribbon icon and block icon, ribbon
' label and screen tip, show or hide state, column-3 shading, title and text styles, and cell 2
' and cell 3 headlines. Every setting is stored as an INI entry under ThisAddIn.LGPUserInterface,
' read and written through Word's System.PrivateProfileString. On load the form restores any
' missing UI file from the default set. It then builds Extracts.StyleArray from the content-block
' INI groups and fills the block list and the style lists. Choosing a block splits its StyleArray
' row into lStr, and change events raise flags that the Update buttons consume. On OK the user may
' rebuild the graphic-cue document from StyleArray.
Imports Microsoft.Office.Interop
Imports System.IO
Imports Microsoft.Office.Core

''' <summary>
''' The handlers share their state through the fields below, and most of them read lStr. They
''' therefore assume that ComboBox1_SelectedIndexChanged has already loaded a block.
''' </summary>
Public Class FrmRibbonIcons3
    ''' <summary>
    ''' Holds the ribbon icon chosen in the pickers that has not been written yet. The update
    ''' handlers compare it with Nothing, so both Nothing and an empty string mean no pending ribbon
    ''' image.
    ''' </summary>
    Private NewRibbonIconImage As String
    ''' <summary>
    ''' Raised by the label box's TextChanged handler and cleared each time a block is loaded.
    ''' Button_Assign_Click writes the label only while this is set.
    ''' </summary>
    Private NewRibbonIconLabel As Boolean
    ''' <summary>
    ''' Block-icon counterpart of NewRibbonIconImage. When written, it is keyed by the block's
    ''' style, lStr(1), rather than by its click name.
    ''' </summary>
    Private NewBlockIconImage As String
    Private NewRibbonIconTip As Boolean
    ''' <summary>
    ''' The OLE color, as a decimal string, that the next column-3 shading write stores. The color
    ''' dialog fills it, or ButtonCol3All_CheckedChanged copies it from ARGBcolor.
    ''' </summary>
    Private NewBlockColor As String
    ''' <summary>
    ''' Pending-change flags. Each one is raised by a control event and checked by an Update button
    ''' or by Button_Assign_Click. ComboBox1_SelectedIndexChanged clears them after reloading a
    ''' block.
    ''' </summary>
    Private BlockColorChanged As Boolean
    Private ShowHideChanged As Boolean
    Private NewStyle As Boolean
    Private NewStyleAndColorAll As Boolean
    ''' <summary>
    ''' The style names last loaded or chosen. The style combo handlers compare the selection with
    ''' these to decide whether anything really changed.
    ''' </summary>
    Private CurrentTitleStyle As String
    Private CurrentTextStyle As String
    Private Headline2Changed As Boolean
    Private Headline3Changed As Boolean
    ''' <summary>
    ''' Raised when a block image or a ribbon label is written. Together with AChangeWasMade it
    ''' makes OK offer to rebuild the graphic-cue document.
    ''' </summary>
    Private UpdatedAnImage As Boolean
    ''' <summary>
    ''' The entry currently shown for each icon, either a file name or a resource name. The Use
    ''' handlers reload the previews from these when an icon change is abandoned.
    ''' </summary>
    Private strRibbonImage As String
    Private strBlockImage As String
    Private ButtonBackground As Integer
    ''' <summary>
    ''' True while an icon change has been started with a Change option. It tells the Use handlers
    ''' to put the previews back.
    ''' </summary>
    Private clkChg As Boolean = False
    ''' <summary>
    ''' Raised only by Button_Update_Icons_Click, Button_Assign_Click and Button_Reset_Click. OK
    ''' offers its follow-up dialogs only when this is set.
    ''' </summary>
    Private AChangeWasMade As Boolean = False
    ''' <summary>
    ''' Class-level counter used only by LoadAndSortCues. The other loops in this class declare
    ''' their own local i.
    ''' </summary>
    Private i As Integer = 0
    Private iViewIndex As Integer = 0
    ''' <summary>
    ''' The folder one level above the UI folder, derived at load. It holds zLGPstyle.ini, the style
    ''' documents and the graphic-cue document.
    ''' </summary>
    Private CurrentCollection As String
    ''' <summary>
    ''' Holds the block's shading as an OLE color, converted with ColorTranslator.FromOle and ToOle,
    ''' exactly as it is stored in the column-3 shading INI file.
    ''' </summary>
    Private ARGBcolor As Integer
    ''' <summary>
    ''' Declared with upper bound 44, so it has 45 slots, indexes 0 to 44, all filled by
    ''' LoadAndSortCues.
    ''' </summary>
    Private CuesArray(44) As String
    ''' <summary>
    ''' The fields of the selected StyleArray row: 0 block name, 1 style, 2 image file, 3 click
    ''' name, 4 INI group. For example, "A,zS,f.tif,ClkA,Other Blocks" gives lStr(1) = "zS", lStr(3)
    ''' = "ClkA" and lStr(4) = "Other Blocks".
    ''' </summary>
    Private lStr() As String
    ''' <summary>
    ''' Values read just before Button_Assign_Click overwrites them, kept so Button_Reset_Click can
    ''' write them back. Nothing means the last assign did not change that item.
    ''' </summary>
    Private PriorRImg As String, PriorBImg As String, PriorNme As String, PriorVis As String
    Private PriorTextSty As String, PriorTitleSty As String, PriorTip As String, PriorClr As String
    ''' <summary>
    ''' Offers the cue rebuild only when something was written and an image or label was updated. It
    ''' then offers the preferences dialog whenever something was written.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If AChangeWasMade = True And UpdatedAnImage = True Then
            If MsgBoxResult.Yes = MsgBox(My.Resources.frmRibbonIcons_Cues, MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) Then
                Call UpdateGraphicCuesContentPart()
            End If
        End If
        If AChangeWasMade = True Then
            ' The form is hidden first so that only the preferences dialog stays on screen while
            ' it runs modally.
            Me.Hide()
            If MsgBoxResult.Yes = MsgBox(My.Resources.frmRibbonIcons_Preferred, MsgBoxStyle.YesNo, ThisAddIn.LGPVersion) Then
                Dim PrefForm As New frmPreferences
                PrefForm.ShowDialog()
            End If

        End If
        ' Set after the optional dialogs, so callers receive OK whether or not anything was
        ' changed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closing with Cancel undoes nothing: every Update button has already written its INI entries
    ''' when it was pressed.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Order matters here. StyleArray and ComboBox1 are filled first, and SelectedIndex 0 then
    ''' loads the first block through ComboBox1_SelectedIndexChanged. The title and text style lists
    ''' are filled only after that, which is why the stored style names are applied again near the
    ''' end.
    ''' </summary>
    Private Sub FrmRibbonIcons_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SrcDoc As Word.Document = Nothing
        Dim StyleLi As Word.Styles
        Dim Stl As Word.Style
        Dim Line As String, ArrayInfo() As String  'Used to import data from array for styles

        Try

            MsgText.Text = My.Resources.cMsg_ForHelp
            ' Keeps the shading swatch's design-time color as an ARGB integer.
            ButtonBackground = ShadeColumn3.BackColor.ToArgb

            'If the user interface is missing any files, it is because there are no changes.
            'Copy any missing files to the user interface from the default files.
            'This may happen if a file is deleted by accident or if a version of LGPro is installed
            'to an existing data directory that lacks files due to not having any changes to the file.
            'Checking this here allows for a more stable program later.

            CurrentCollection = Replace(ThisAddIn.LGPUserInterface, "\UI\", "\")
            ' CurrentCollection, set just above, is LGPUserInterface with "\UI\" replaced by "\",
            ' so "...\Coll\UI\" becomes "...\Coll\". Each copy runs only when the user file is
            ' absent, so an existing user file is left as it is. The source is the UI folder of
            ' the default set under zPfMstr and LGPDefault.
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPBlockIconImage, ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPContentBlocks, ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPCBHeadlines) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPCBHeadlines, ThisAddIn.LGPUserInterface & ThisAddIn.LGPCBHeadlines)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPBlockColumn3Shading, ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPBlockColumn3TitleStyle, ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPBlockColumn3TextStyle, ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPGraphicCues) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPGraphicCues, ThisAddIn.LGPUserInterface & ThisAddIn.LGPGraphicCues)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYIcons) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPMYIcons, ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYIcons)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYScriptIcons) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPMYScriptIcons, ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYScriptIcons)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPUserStyleName) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPUserStyleName, ThisAddIn.LGPUserInterface & ThisAddIn.LGPUserStyleName)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPNamingConventions) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPNamingConventions, ThisAddIn.LGPUserInterface & ThisAddIn.LGPNamingConventions)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconGoToImage, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPGOTOStyle) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPGOTOStyle, ThisAddIn.LGPUserInterface & ThisAddIn.LGPGOTOStyle)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconGoToVisible, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconImage, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconName, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconResq, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconResq)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonShowLabel) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonShowLabel, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonShowLabel)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconSize) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconSize, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconSize)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconTip, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPRibbonIconVisible, ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPTableFormat, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat_VC) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPTableFormat_VC, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTableFormat_VC)
            If Not IO.File.Exists(ThisAddIn.LGPUserInterface & ThisAddIn.LGPTAGFormat) Then IO.File.Copy(ThisAddIn.zPfMstr & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPTAGFormat, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTAGFormat)

            '********************* Load Style options ****************************************************************************
            Dim Collection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
            ' StyleArray is rebuilt from an empty list, so reopening the form does not duplicate
            ' rows. The groups load in this order, which decides which group's row survives the
            ' de-duplication of numbered and table styles in LoadStyleArray.
            Extracts.StyleArray = New Generic.List(Of String)
            Call LoadStyleArray(Collection, "ILT Blocks")
            Call LoadStyleArray(Collection, "VILT Blocks")
            Call LoadStyleArray(Collection, "Data Table Blocks")
            Call LoadStyleArray(Collection, "Numbered Blocks")
            Call LoadStyleArray(Collection, "Other Blocks")
            Call LoadStyleArray(Collection, "Module Page Blocks")
            ' Sorting whole rows orders them by block name, because the name is the first field.
            ' ComboBox1 is filled in the same order, so a list index is also a StyleArray index,
            ' and later handlers rely on that.
            Extracts.StyleArray.Sort()
            For Each Line In Extracts.StyleArray
                ArrayInfo = Split(Line, ",")
                ComboBox1.Items.Add(ArrayInfo(0))
            Next

            '*********************** Define Icon names ***************************************************************************
            clkChg = False
            RibbonIconLGPro.Enabled = False
            RibbonIconCustom.Checked = False
            RibbonIconLGPro.Checked = False
            BlockIconCustom.Checked = False
            BlockIconLGPro.Checked = False
            BlockIconLGPro.Enabled = False
            RibbonIconCustom.Enabled = False
            BlockIconCustom.Enabled = False
            GetLGProIcon.Enabled = False
            Button_Browse.Enabled = False
            NewRibbonIconTip = False
            NewRibbonIconLabel = False
            RibbonIconChange.Checked = False
            BlockIconChange.Checked = False
            ' Raises ComboBox1_SelectedIndexChanged, which loads block 0 into the controls. If
            ' StyleArray is empty, this assignment throws and the Catch below reports the error.
            ComboBox1.SelectedIndex = 0
            Button_Update_Icons.Enabled = False
            Button_Update_Headline2.Enabled = False
            Button_Update_Headline3.Enabled = False

            ' The title list, unlike the text list, starts with an option for a block that has no
            ' title paragraph.
            ComboBox2_StyleTitle.Items.Add("Do Not Insert Title Paragraph")
            ' zLGPstyle.ini in CurrentCollection names the facilitator style document in the File
            ' key of its Facilitator section.
            Dim TableStylesDoc As String = wApp.System.PrivateProfileString(CurrentCollection & "zLGPstyle.ini", "Facilitator", "File")
            Dim ParticipantStylesDoc As String = wApp.System.PrivateProfileString(CurrentCollection & "zLGPstyle.ini", "Participant", "File")
            ' The document is opened hidden and kept out of the recent-files list. It is only read
            ' here, and it is closed without saving.
            SrcDoc = wApp.Documents.Open(CurrentCollection & TableStylesDoc, AddToRecentFiles:=False, Visible:=False)
            StyleLi = SrcDoc.Styles
            For Each Stl In StyleLi
                ' Only paragraph styles that are in use are offered. The long condition drops the
                ' add-in's own zLG, zPG and ZLG styles, Header, Footer, TOC styles, names
                ' containing "+", and the named LGP styles. It also drops any style whose outline
                ' level is below 10, which means headings 1 to 9, since Word uses 10 for body
                ' text.
                If Stl.InUse = True And Stl.Type = Word.WdStyleType.wdStyleTypeParagraph Then
                    If Stl.NameLocal.StartsWith("zLG") Or Stl.NameLocal.StartsWith("zPG") _
                            Or Stl.NameLocal = "Header" Or Stl.NameLocal = "Footer" Or Stl.ParagraphFormat.OutlineLevel < 10 _
                            Or Stl.NameLocal.StartsWith("TOC") Or Stl.NameLocal.Contains("+") _
                            Or Stl.NameLocal = "LGP Program Name" Or Stl.NameLocal = "LGP Revision Date" _
                            Or Stl.NameLocal.Contains("LGP Module") Or Stl.NameLocal.Contains("LGP Lesson") _
                            Or Stl.NameLocal = "LGP Copyright" Or Stl.NameLocal.Contains("LGP Graphic") Or Stl.NameLocal.StartsWith("ZLG") Then
                    Else
                        ComboBox2_StyleTitle.Items.Add(Stl.NameLocal)
                        ComboBox3_StyleText.Items.Add(Stl.NameLocal)
                    End If
                End If
            Next
            SrcDoc.Close(Word.WdSaveOptions.wdDoNotSaveChanges)
            SrcDoc = Nothing

            ' Applied again because the lists were still empty when block 0 was loaded. Matching
            ' the stored names does not raise NewStyle.
            ComboBox2_StyleTitle.SelectedItem = CurrentTitleStyle
            ComboBox3_StyleText.SelectedItem = CurrentTextStyle

            ' Makes the ribbon query its callbacks again. ActivateTab is skipped when Word reports
            ' version 12.0, whose ribbon interface lacks that method.
            Ribbon1.MyRibbon.Invalidate()
            If wApp.Version = "12.0" Then
            Else
                Ribbon1.MyRibbon.ActivateTab("LGPTab")
            End If
        Catch ex As Exception
            Err.Clear()  ' Clear any errors
            MsgBox("frmRibbonIcons_Load" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            ' Without this close, the hidden style document would stay open in Word after a
            ' failure.
            If SrcDoc IsNot Nothing Then SrcDoc.Close(Word.WdSaveOptions.wdDoNotSaveChanges)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one CSV row per Pic entry of the given INI group to Extracts.StyleArray, in the
    ''' order name, style, image, click name, group. It returns True in every case; an error jumps
    ''' to L11, shows its description, and ends the scan of that group.
    ''' </summary>
    Private Function LoadStyleArray(ByRef CollName As String, ByRef GrpName As String) As Boolean
        On Error GoTo L11
        Dim iCount As Integer
        Dim i As Integer
        Dim iView As String
        Dim BlockStyle As String
        Dim BlockName As String
        Dim BlockImage As String
        Dim BlockClick As String
        Dim j As Integer
        Dim CueExists As Boolean

        ' Count is converted to Integer. A value that is not numeric raises a conversion error,
        ' which is handled at L11.
        iCount = wApp.System.PrivateProfileString(CollName, GrpName, "Count")
        For i = 1 To iCount
            ' Keys are zero-padded to two digits, so entry 7 reads Pic07Style, Pic07Name,
            ' Pic07File and Pic07Clik.
            iView = Format(i, "00")
            BlockStyle = wApp.System.PrivateProfileString(CollName, GrpName, "Pic" & iView & "Style")
            BlockName = wApp.System.PrivateProfileString(CollName, GrpName, "Pic" & iView & "Name")
            BlockImage = wApp.System.PrivateProfileString(CollName, GrpName, "Pic" & iView & "File")
            BlockClick = wApp.System.PrivateProfileString(CollName, GrpName, "Pic" & iView & "Clik")
            ' The three icon-table styles are folded into one zLGPIconTables style, so they
            ' produce at most a single list row.
            If BlockStyle = "zLGPIcon2ColumnTbl" Or BlockStyle = "zLGPIcon3ColumnTbl" _
                Or BlockStyle = "zLGPIcon4ColumnTbl" Then BlockStyle = "zLGPIconTables"
            Select Case BlockStyle
                ' The styles named in this Case get no row at all.
                Case "zLGP2ColumnTbl", "zLGP3ColumnTbl", "zLGP4ColumnTbl", "zLGPIconTrueFalse", "zLGPIconFillIn", "zLGPIconMultiChoice" _
                    , "zLGPIconMatch", "zLGPIconExtractCase", "zLGPIconExtractHandout", "zLGPIconEmpty"
                Case Else
                    ' Ordinary styles always get a row. Numbered (zLGPIconNbr...) and table styles
                    ' get one only when no existing row mentions that style. For example, table
                    ' entries spread over the ILT and VILT groups leave a single zLGPIconTables
                    ' row, taken from the group loaded first.
                    If (BlockStyle.StartsWith("zLGPIconNbr") = False) And BlockStyle <> "zLGPIconTables" Then
                        Extracts.StyleArray.Add(BlockName & "," & BlockStyle & "," & BlockImage & "," & BlockClick & "," & GrpName)
                    Else
                        CueExists = False
                        For j = 0 To Extracts.StyleArray.Count - 1
                            ' Contains searches the whole CSV row, so the style text is found
                            ' whether it appears in the style field or in any other field.
                            If Extracts.StyleArray(j).Contains(BlockStyle) Then
                                CueExists = True
                                Exit For
                            End If
                        Next
                        If CueExists = False Then
                            Extracts.StyleArray.Add(BlockName & "," & BlockStyle & "," & BlockImage & "," & BlockClick & "," & GrpName)
                        End If
                    End If
            End Select
        Next

' Reached both after the loop ends normally and after an error. Only the error case has a nonzero
' Err.Number.
L11:
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Loads the selected block's stored settings into every control. lStr is refreshed here, and
    ''' all later reads and writes use its style (1), click name (3) and group (4) fields.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        Try

            ' Checking the Use options can run their CheckedChanged handlers, which restore the
            ' previews if an icon change was in progress. It also sets the column-3 scope back to
            ' this block only.
            RibbonIconUse.Checked = True
            BlockIconUse.Checked = True
            ButtonCol3Only.Checked = True
            NewRibbonIconImage = Nothing
            NewBlockIconImage = Nothing

            RibbonIconCustom.Checked = False
            RibbonIconCustom.Enabled = False
            BlockIconCustom.Checked = False
            BlockIconCustom.Enabled = False
            RibbonIconLGPro.Checked = False
            BlockIconLGPro.Checked = False
            RibbonIconLGPro.Enabled = False
            BlockIconLGPro.Enabled = False
            GetLGProIcon.Enabled = False
            Button_Browse.Enabled = False
            Button_Update_ShowHide.Enabled = False
            Button_Update_Headline2.Enabled = False
            Button_Update_Headline3.Enabled = False

            ' This works only because ComboBox1 lists StyleArray in the same order. Ribbon entries
            ' are keyed by the click name, lStr(3), and block entries by the style, lStr(1).
            lStr = Split(Extracts.StyleArray.Item(ComboBox1.SelectedIndex), ",")
            ' Set the Icons
            Dim RibbonImgEntry As String
            RibbonImgEntry = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, "Content Blocks", lStr(3))
            ' An entry ending in .png is a user file in the UI CR folder. Any other entry is used
            ' as a resource name, and a name the resources do not hold leaves the picture empty.
            If RibbonImgEntry.EndsWith(".png") = True Then
                RibbonIconPicture.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & RibbonImgEntry
            Else
                RibbonIconPicture.Image = My.Resources.ResourceManager.GetObject(RibbonImgEntry)
            End If
            strRibbonImage = RibbonImgEntry

            Dim BlockImgEntry As String
            BlockImgEntry = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(1))
            ' Block icons are tested with Contains(".tif") rather than EndsWith, so any entry
            ' containing .tif loads from the UI CB folder.
            If BlockImgEntry.Contains(".tif") = True Then
                BlockIconPicture.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & BlockImgEntry
            Else
                BlockIconPicture.Image = My.Resources.ResourceManager.GetObject(BlockImgEntry)
            End If
            strBlockImage = BlockImgEntry

            ' Visibility is stored as the text True or False, and anything other than "True" shows
            ' the block as hidden. Setting either option raises its CheckedChanged handler, which
            ' enables Button_Update_ShowHide, so the button is turned off again right after.
            If wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = "True" Then
                RibbonIconShow.Checked = True
                Button_Update_ShowHide.Enabled = False
            Else
                RibbonIconHide.Checked = True
                Button_Update_ShowHide.Enabled = False
            End If

            ' For the zLGPIconInfo block, or when the entry is the text "Nothing", ARGBcolor and
            ' the swatch keep the values from the previously shown block.
            If lStr(1) <> "zLGPIconInfo" Then
                If wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", lStr(1)) <> "Nothing" Then
                    ' The INI text is converted to Integer and read as an OLE color.
                    ARGBcolor = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", lStr(1))
                    ShadeColumn3.BackColor = System.Drawing.ColorTranslator.FromOle(ARGBcolor)
                End If
            End If

            CurrentTextStyle = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", lStr(1))
            CurrentTitleStyle = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", lStr(1))
            ' Setting SelectedItem raises the style combo handlers. CurrentTitleStyle and
            ' CurrentTextStyle already hold these names, so those handlers find no change.
            ComboBox2_StyleTitle.SelectedItem = CurrentTitleStyle
            ComboBox3_StyleText.SelectedItem = CurrentTextStyle
            Button_Update_Col3.Enabled = False

            ' Filling these boxes raises their TextChanged handlers, which set the label and tip
            ' flags and enable Button_Update_Labels. The button is disabled here and the flags are
            ' cleared below, so a freshly loaded block shows no pending edit.
            RibbonIconLabel.Text = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3))
            RibbonIconTip.Text = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip, "Content Blocks", lStr(3))
            Button_Update_Labels.Enabled = False

            ' The headlines are keyed by the block's style, in the sections "Cell 2 Headline" and
            ' "Cell 3 Headline" of the headlines file.
            BlockHeadline2.Text = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPCBHeadlines, "Cell 2 Headline", lStr(1))
            Button_Update_Headline2.Enabled = False
            BlockHeadline3.Text = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPCBHeadlines, "Cell 3 Headline", lStr(1))
            Button_Update_Headline3.Enabled = False

            ' These resets must come after every control assignment above, because those
            ' assignments raise the change events that set the flags.
            NewRibbonIconTip = False
            NewRibbonIconLabel = False
            ShowHideChanged = False
            BlockColorChanged = False
            NewStyle = False
            NewStyleAndColorAll = False
            Headline2Changed = False
            Headline3Changed = False


        Catch ex As Exception
            Err.Clear()  ' Clear any errors
            MsgBox("ComboBox1_SelectedIndexChanged" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try

    End Sub
    ''' <summary>
    ''' Showing the block re-enables steps 2 to 4 and the icon and label controls. Either branch
    ''' arms Button_Update_ShowHide and raises ShowHideChanged, even when the change came from
    ''' loading a block.
    ''' </summary>
    Private Sub RibbonIconShow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonIconShow.CheckedChanged
        If RibbonIconShow.Checked = True Then
            GroupBox_Step2.Enabled = True
            GroupBox_Step3.Enabled = True
            GroupBox_Step4.Enabled = True
            GroupBox4.Enabled = True
            GroupBox5.Enabled = True
            GroupBox6.Enabled = True
            RibbonIconChange.Enabled = True
            RibbonIconCustom.Enabled = True
            RibbonIconLabel.Enabled = True
            RibbonIconPicture.Enabled = True
            RibbonIconTip.Enabled = True
            RibbonIconUse.Enabled = True
            BlockIconChange.Enabled = True
            BlockIconCustom.Enabled = True
            BlockIconPicture.Enabled = True
            BlockIconUse.Enabled = True
            Button_Update_ShowHide.Enabled = True
        Else
            GroupBox_Step2.Enabled = False
            GroupBox_Step3.Enabled = False
            GroupBox_Step4.Enabled = False
            Button_Update_ShowHide.Enabled = True
        End If
        ShowHideChanged = True
    End Sub
    ''' <summary>
    ''' Hide disables only the icon and label editing controls. Disabling the step group boxes is
    ''' left to the unchecked branch of RibbonIconShow_CheckedChanged.
    ''' </summary>
    Private Sub RibbonIconHide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonIconHide.CheckedChanged
        If RibbonIconHide.Checked = True Then
            GroupBox4.Enabled = False
            GroupBox5.Enabled = False
            GroupBox6.Enabled = False
            RibbonIconChange.Enabled = False
            RibbonIconCustom.Enabled = False
            RibbonIconLabel.Enabled = False
            RibbonIconPicture.Enabled = False
            RibbonIconTip.Enabled = False
            RibbonIconUse.Enabled = False
            BlockIconChange.Enabled = False
            BlockIconCustom.Enabled = False
            BlockIconPicture.Enabled = False
            BlockIconUse.Enabled = False
        End If
        ShowHideChanged = True
    End Sub
    ''' <summary>
    ''' The dialog opens on the block's stored color, and its result is not checked. A cancelled
    ''' dialog keeps that seeded color, so the comparison below finds no change.
    ''' </summary>
    Private Sub ShadeColorButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShadeColorButton.Click
        ColorDialog1.Color = System.Drawing.ColorTranslator.FromOle(ARGBcolor)
        ColorDialog1.ShowDialog()
        ' If assigning the chosen color raises an error, both ARGBcolor and the swatch fall back
        ' to the OLE value 16777215.
        On Error Resume Next
        ShadeColumn3.BackColor = ColorDialog1.Color
        If Err.Number <> 0 Then
            ARGBcolor = 16777215
            ShadeColumn3.BackColor = System.Drawing.ColorTranslator.FromOle(ARGBcolor)

        End If
        ' ToOle converts the swatch color back to the stored form. Picking pure red gives 255,
        ' which differs from a stored 0, so BlockColorChanged is raised and NewBlockColor becomes
        ' "255".
        If System.Drawing.ColorTranslator.ToOle(ShadeColumn3.BackColor) = ARGBcolor Then
        Else
            BlockColorChanged = True
            NewBlockColor = CStr(System.Drawing.ColorTranslator.ToOle(ColorDialog1.Color))
            Button_Update_Col3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' A pending style change is marked only when the selection differs from CurrentTitleStyle,
    ''' which then takes the new name. Choosing the same style again therefore raises nothing new.
    ''' </summary>
    Private Sub ComboBox2_StyleTitle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2_StyleTitle.SelectedIndexChanged
        If ComboBox2_StyleTitle.SelectedItem = CurrentTitleStyle Then
        Else
            NewStyle = True
            CurrentTitleStyle = ComboBox2_StyleTitle.SelectedItem
            Button_Update_Col3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule for the text style, compared against CurrentTextStyle.
    ''' </summary>
    Private Sub ComboBox3_StyleText_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3_StyleText.SelectedIndexChanged
        If ComboBox3_StyleText.SelectedItem = CurrentTextStyle Then
        Else
            NewStyle = True
            CurrentTextStyle = ComboBox3_StyleText.SelectedItem
            Button_Update_Col3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Starting a ribbon icon change enables both ribbon sources and both pickers. It locks the
    ''' block icon change, so only one icon is edited at a time, and sets clkChg so the Use handlers
    ''' restore the preview if the user backs out.
    ''' </summary>
    Private Sub RibbonIconChange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonIconChange.CheckedChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        If RibbonIconChange.Checked = True Then
            clkChg = True
            RibbonIconLGPro.Enabled = True
            RibbonIconLGPro.Checked = True
            RibbonIconCustom.Enabled = True
            RibbonIconCustom.Checked = True
            GetLGProIcon.Enabled = True
            Button_Browse.Enabled = True
            BlockIconChange.Enabled = False
            BlockIconCustom.Enabled = False
            BlockIconLGPro.Enabled = False
            GroupBox_Step3.Enabled = True
            RibbonIconLabel.Enabled = True
            RibbonIconTip.Enabled = True
            Button_Update_Icons.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Block-side counterpart of RibbonIconChange_CheckedChanged: it enables the block sources and
    ''' locks the ribbon change options instead.
    ''' </summary>
    Private Sub BlockIconChange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockIconChange.CheckedChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        If BlockIconChange.Checked = True Then
            clkChg = True
            BlockIconLGPro.Enabled = True
            BlockIconLGPro.Checked = True
            GetLGProIcon.Enabled = True
            BlockIconCustom.Enabled = True
            BlockIconCustom.Checked = True
            Button_Browse.Enabled = True
            RibbonIconChange.Enabled = False
            RibbonIconLGPro.Enabled = False
            RibbonIconCustom.Enabled = False
            Button_Update_Icons.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Writes the show or hide state under the block's click name. ShowHideChanged guards only the
    ''' writes; the status text and the button reset happen in every case.
    ''' </summary>
    Private Sub Button_Update_ShowHide_Click(sender As Object, e As EventArgs) Handles Button_Update_ShowHide.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        Dim Collection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        If ShowHideChanged = True Then
            If RibbonIconShow.Checked = True Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = "True"
            Else
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = "False"
            End If
            Dim GoToName As String = lStr(3)
            ' Click names starting with Clk also have a go-to control, whose key swaps Clk for
            ' ClkNext; for example, ClkBreak becomes ClkNextBreak. Replace changes every
            ' occurrence of Clk in the name, not just the prefix.
            If GoToName.StartsWith("Clk") Then
                GoToName = Replace(GoToName, "Clk", "ClkNext")

                If RibbonIconShow.Checked = True Then
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible, "Content Blocks", GoToName) = "True"
                Else
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible, "Content Blocks", GoToName) = "False"
                End If
            End If
        End If
        If RibbonIconShow.Checked = True Then
            MsgText.Text = RibbonIconLabel.Text & " Updated to Show"
        Else
            MsgText.Text = RibbonIconLabel.Text & " Updated to Hide"
        End If

        Button_Update_ShowHide.Enabled = False
    End Sub
    ''' <summary>
    ''' Writes whichever icon choices are pending. Either choice raises AChangeWasMade, but only a
    ''' block image raises UpdatedAnImage.
    ''' </summary>
    Private Sub Button_Update_Icons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update_Icons.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        Dim Collection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks

        ' Comparing a String with Nothing through <> treats Nothing as an empty string, so an
        ' empty name also counts as no change.
        If NewRibbonIconImage <> Nothing Then
            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, "Content Blocks", lStr(3)) = NewRibbonIconImage
            Dim GoToName As String
            If lStr(3).StartsWith("Clk") = True Then
                GoToName = Replace(lStr(3), "Clk", "ClkNext")
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage, "Content Blocks", GoToName) = NewRibbonIconImage
            End If
            strRibbonImage = NewRibbonIconImage
            AChangeWasMade = True
        End If
        If NewBlockIconImage <> Nothing Then
            ' The block image is stored in two places. The first is the block icon file, keyed by
            ' style. The second is the File key of the Pic entry, in the block's group of the
            ' content-blocks file, whose Clik value equals the click name.
            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(1)) = NewBlockIconImage
            Dim LimitInt As Integer, iCnt As Integer
            Dim iView As String
            ' The group comes from lStr(4), and the first matching Pic entry wins. If no entry
            ' matches, only the block icon file changes.
            LimitInt = wApp.System.PrivateProfileString(Collection, lStr(4), "Count")
            For iCnt = 1 To LimitInt
                iView = Format(iCnt, "00")
                If lStr(3) = wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Clik") Then
                    wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "File") = NewBlockIconImage
                    Exit For
                End If
            Next
            strBlockImage = NewBlockIconImage
            UpdatedAnImage = True
            AChangeWasMade = True
            ' An image set for zLGPIconInfo is also written for zLGPIconTrainerNote, so the two
            ' blocks share it.
            If lStr(1) = "zLGPIconInfo" Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", "zLGPIconTrainerNote") = NewBlockIconImage
            End If
        End If
        ' Checking the Use options ends change mode through their handlers. Because strRibbonImage
        ' and strBlockImage already hold the new names, the restored previews show the new icons.
        If RibbonIconUse.Checked = False Then RibbonIconUse.Checked = True
        If BlockIconUse.Checked = False Then BlockIconUse.Checked = True
        Button_Update_Icons.Enabled = False
    End Sub
    ''' <summary>
    ''' Writes the ribbon label in three places: the ribbon name file, the selected StyleArray row,
    ''' and the Name key of the matching Pic entry. The tip is written only when its text has
    ''' changed.
    ''' </summary>
    Private Sub Button_Update_Labels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update_Labels.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        Dim Collection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        NewRibbonIconLabel = True
        Button_Update_Labels.Enabled = True
        If NewRibbonIconLabel = True Then

            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3)) = RibbonIconLabel.Text
            ' UpdatedAnImage is raised because FillVerticalCuePage writes the row's name field as
            ' the cue-page label, so a renamed block changes the cue document.
            UpdatedAnImage = True
            lStr(0) = RibbonIconLabel.Text
            ' Join rebuilds the CSV row with the new name in field 0, keeping the row at the same
            ' index as the list item.
            Extracts.StyleArray(ComboBox1.SelectedIndex) = Join(lStr, ",")

            Dim LimitInt As Integer, iCnt As Integer
            Dim iView As String

            LimitInt = wApp.System.PrivateProfileString(Collection, lStr(4), "Count")
            For iCnt = 1 To LimitInt
                iView = Format(iCnt, "00")
                If lStr(3) = wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Clik") Then
                    wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Name") = RibbonIconLabel.Text
                    Exit For
                End If
            Next
        End If
        If NewRibbonIconTip = True Then
            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip, "Content Blocks", lStr(3)) = RibbonIconTip.Text
        End If
        MsgText.Text = "Update to control and screen tip complete."
        Button_Update_Labels.Enabled = False
    End Sub
    ''' <summary>
    ''' Applies pending shading and style changes. They go to the selected block while
    ''' ButtonCol3Only is checked, or to every style in StyleArray otherwise.
    ''' </summary>
    Private Sub Button_Update_Col3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update_Col3.Click
        Dim ArrayInfo() As String
        Dim Line As String

        If BlockColorChanged = True Or NewStyleAndColorAll = True Then 'Need to change one or more icons
            If ButtonCol3Only.Checked = True Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", lStr(1)) = NewBlockColor
            Else
                For Each Line In Extracts.StyleArray
                    ArrayInfo = Split(Line, ",")
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", ArrayInfo(1)) = NewBlockColor
                Next
            End If
            ' ARGBcolor takes the written value, so the next color-dialog comparison starts from
            ' it.
            ARGBcolor = CInt(NewBlockColor)
            BlockColorChanged = False
        End If
        If NewStyle = True Then 'Need to change one or more icons
            If ButtonCol3Only.Checked = True Then
                ' The zLGPIconLCD block always keeps LGP Title and LGP Text. The current names are
                ' set before the combos, so the combo handlers see no change when their selection
                ' moves.
                If lStr(1) = "zLGPIconLCD" Then
                    MsgBox("Changing the styles for the Projection block used for PowerPoint images is not allowed.", MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
                    CurrentTitleStyle = "LGP Title"
                    CurrentTextStyle = "LGP Text"
                    ComboBox2_StyleTitle.SelectedItem = CurrentTitleStyle
                    ComboBox3_StyleText.SelectedItem = CurrentTextStyle
                    NewStyle = False
                Else
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", lStr(1)) = ComboBox2_StyleTitle.SelectedItem
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", lStr(1)) = ComboBox3_StyleText.SelectedItem
                End If
            Else
                ' Apply-to-all writes both chosen styles under the style field of every row.
                For Each Line In Extracts.StyleArray
                    ArrayInfo = Split(Line, ",")
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", ArrayInfo(1)) = ComboBox2_StyleTitle.SelectedItem
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", ArrayInfo(1)) = ComboBox3_StyleText.SelectedItem
                Next
            End If
        End If

        Button_Update_Col3.Enabled = False

    End Sub
    ''' <summary>
    ''' Writes the cell 2 headline under the block's style only when its text changed since the
    ''' block was loaded; the status message appears in either case.
    ''' </summary>
    Private Sub Button_Update_Headline2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update_Headline2.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        If Headline2Changed = True Then
            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPCBHeadlines, "Cell 2 Headline", lStr(1)) = BlockHeadline2.Text
        End If
        MsgText.Text = "Update to column 2 headline complete."
        Button_Update_Headline2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same pattern as the cell 2 headline, for the "Cell 3 Headline" section.
    ''' </summary>
    Private Sub Button_Update_Headline3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update_Headline3.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        If Headline3Changed = True Then
            wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPCBHeadlines, "Cell 3 Headline", lStr(1)) = BlockHeadline3.Text
        End If
        MsgText.Text = "Update to column 3 headline complete."
        Button_Update_Headline3.Enabled = False
    End Sub
    Private Sub Button_Icons_Ref_Click(sender As Object, e As EventArgs) Handles Button_Icons_Ref.Click
        Call OpenExcel()
    End Sub
    ''' <summary>
    ''' Choosing all blocks raises both change flags, so Button_Update_Col3 pushes the style pair
    ''' and a color to every block. If no new color was picked, the selected block's current color
    ''' is used. Unchecking clears only NewStyleAndColorAll and leaves NewStyle raised.
    ''' </summary>
    Private Sub ButtonCol3All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCol3All.CheckedChanged
        If ButtonCol3All.Checked = True Then
            NewStyleAndColorAll = True
            NewStyle = True
            If BlockColorChanged = False Then NewBlockColor = CStr(ARGBcolor)
        Else
            NewStyleAndColorAll = False
        End If
        Button_Update_Col3.Enabled = True
    End Sub
    ''' <summary>
    ''' Returns the ribbon side to keep-current mode. The ribbon pickers are disabled only when the
    ''' block side is in Use too. If an icon change was in progress, the preview reloads from
    ''' strRibbonImage by the same .png-or-resource rule used when a block loads.
    ''' </summary>
    Private Sub RibbonIconUse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonIconUse.CheckedChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        If RibbonIconUse.Checked = True Then
            If BlockIconUse.Checked = True Then
                RibbonIconLGPro.Enabled = False
                RibbonIconCustom.Enabled = False
                RibbonIconLabel.Enabled = False
                RibbonIconTip.Enabled = False
            End If
            BlockIconChange.Enabled = True

            CustomFileName.Text = ""

            If clkChg = True Then ' Reset block and ribbon icons if not changed
                clkChg = False
                RibbonIconCustom.Checked = False
                Button_Browse.Enabled = False
                CustomFileName.Text = ""
                LGProFileName.Text = ""

                If strRibbonImage.EndsWith(".png") = True Then
                    RibbonIconPicture.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & strRibbonImage
                Else
                    RibbonIconPicture.Image = My.Resources.ResourceManager.GetObject(strRibbonImage)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Block-side mirror of RibbonIconUse_CheckedChanged, which reloads from strBlockImage by the
    ''' .tif-or-resource rule.
    ''' </summary>
    Private Sub BlockIconUse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockIconUse.CheckedChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        If BlockIconUse.Checked = True Then
            If RibbonIconUse.Checked = True Then
                BlockIconLGPro.Enabled = False
                BlockIconCustom.Enabled = False
            End If
            RibbonIconChange.Enabled = True

            CustomFileName.Text = ""

            If clkChg = True Then ' Reset block and ribbon icons if not changed
                clkChg = False
                BlockIconLGPro.Checked = False
                BlockIconCustom.Checked = False
                Button_Browse.Enabled = False
                GetLGProIcon.Enabled = False
                LGProFileName.Text = ""
                CustomFileName.Text = ""

                If strBlockImage.Contains(".tif") = True Then
                    BlockIconPicture.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & strBlockImage
                Else
                    BlockIconPicture.Image = My.Resources.ResourceManager.GetObject(strBlockImage)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies every pending change in one pass and records each overwritten value in a Prior field
    ''' for Button_Reset_Click. The Prior fields are cleared first, so a reset reverts only this
    ''' assign.
    ''' </summary>
    Private Sub Button_Assign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgText.Text = My.Resources.cMsg_ForHelp

        Dim Collection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        PriorBImg = Nothing : PriorClr = Nothing : PriorNme = Nothing : PriorRImg = Nothing
        PriorTextSty = Nothing : PriorTip = Nothing : PriorTitleSty = Nothing : PriorVis = Nothing
        Dim ArrayInfo() As String
        Dim Line As String
        Try
            clkChg = False ' Reset block and ribbon icons if not changed
            AChangeWasMade = True
            ' Checking the Use options first ends change mode through their handlers before
            ' anything is written.
            If RibbonIconUse.Checked = False Then
                RibbonIconUse.Checked = True
            End If
            If BlockIconUse.Checked = False Then
                BlockIconUse.Checked = True
            End If
            If NewRibbonIconImage <> Nothing Then
                ' Each prior value is read just before it is overwritten. Items that are not
                ' pending keep their Prior field as Nothing.
                PriorRImg = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, "Content Blocks", lStr(3))
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, "Content Blocks", lStr(3)) = NewRibbonIconImage
                Dim GoToName As String
                If lStr(3).StartsWith("Clk") = True Then
                    GoToName = Replace(lStr(3), "Clk", "ClkNext")
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage, "Content Blocks", GoToName) = NewRibbonIconImage
                End If
                strRibbonImage = NewRibbonIconImage
            End If
            If NewBlockIconImage <> Nothing Then
                PriorBImg = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(1))
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(1)) = NewBlockIconImage
                Dim LimitInt As Integer, iCnt As Integer
                Dim iView As String
                LimitInt = wApp.System.PrivateProfileString(Collection, lStr(4), "Count")
                For iCnt = 1 To LimitInt
                    iView = Format(iCnt, "00")
                    If lStr(3) = wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Clik") Then
                        wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "File") = NewBlockIconImage
                        Exit For
                    End If
                Next
                strBlockImage = NewBlockIconImage
                UpdatedAnImage = True
            End If
            If BlockColorChanged = True Or NewStyleAndColorAll = True Then 'Need to change one or more icons
                ' Only the selected block's prior shading is kept, even when the new color goes to
                ' every block.
                PriorClr = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", lStr(1))
                If ButtonCol3Only.Checked = True Then
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", lStr(1)) = NewBlockColor
                Else
                    For Each Line In Extracts.StyleArray
                        ArrayInfo = Split(Line, ",")
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", ArrayInfo(1)) = NewBlockColor
                    Next
                End If
                ARGBcolor = CInt(NewBlockColor)
                BlockColorChanged = False
            End If
            ' Same three-place label write as Button_Update_Labels_Click, except the StyleArray
            ' row is not changed here.
            If NewRibbonIconLabel = True Then
                PriorNme = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3))
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3)) = RibbonIconLabel.Text
                UpdatedAnImage = True

                Dim LimitInt As Integer, iCnt As Integer
                Dim iView As String

                LimitInt = wApp.System.PrivateProfileString(Collection, lStr(4), "Count")
                For iCnt = 1 To LimitInt
                    iView = Format(iCnt, "00")
                    If lStr(3) = wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Clik") Then
                        wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Name") = RibbonIconLabel.Text
                        Exit For
                    End If
                Next
            End If
            If NewRibbonIconTip = True Then
                PriorTip = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip, "Content Blocks", lStr(3))
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip, "Content Blocks", lStr(3)) = RibbonIconTip.Text
            End If
            ' Same visibility and go-to writes as Button_Update_ShowHide_Click, with the old
            ' visibility kept in PriorVis.
            If ShowHideChanged = True Then
                PriorVis = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3))
                If RibbonIconShow.Checked = True Then
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = "True"
                Else
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = "False"
                End If
                Dim GoToName As String = lStr(3)
                If GoToName.StartsWith("Clk") Then
                    GoToName = Replace(GoToName, "Clk", "ClkNext")
                    If RibbonIconShow.Checked = True Then
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible, "Content Blocks", GoToName) = "True"
                    Else
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible, "Content Blocks", GoToName) = "False"
                    End If
                End If
            End If

            If NewStyle = True Then 'Need to change one or more icons
                PriorTitleSty = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", lStr(1))
                PriorTextSty = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", lStr(1)) = ComboBox3_StyleText.SelectedItem
                If ButtonCol3Only.Checked = True Then
                    If lStr(1) = "zLGPIconLCD" Then
                        MsgBox("Changing the styles for the Projection block used for PowerPoint images is not allowed.", MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
                        CurrentTitleStyle = "LGP Title"
                        CurrentTextStyle = "LGP Text"
                        ComboBox2_StyleTitle.SelectedItem = CurrentTitleStyle
                        ComboBox3_StyleText.SelectedItem = CurrentTextStyle
                        NewStyle = False
                    Else
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", lStr(1)) = ComboBox2_StyleTitle.SelectedItem
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", lStr(1)) = ComboBox3_StyleText.SelectedItem
                    End If
                Else
                    For Each Line In Extracts.StyleArray
                        ArrayInfo = Split(Line, ",")
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", lStr(1)) = ComboBox2_StyleTitle.SelectedItem
                        wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", lStr(1)) = ComboBox3_StyleText.SelectedItem
                    Next
                End If
            End If
            ' Clears the custom source choices and the file name so the next change starts fresh.
            BlockIconCustom.Checked = False
            RibbonIconCustom.Checked = False
            Button_Browse.Enabled = False
            CustomFileName.Text = ""
            MsgText.Text = My.Resources.cMsg_ActionSuccessful


        Catch ex As Exception
            Err.Clear()
            MsgBox("Button_Assign_Click" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try
    End Sub
    ''' <summary>
    ''' Also raised when ComboBox1_SelectedIndexChanged fills the box, which is why that handler
    ''' clears the flag and disables the button afterwards.
    ''' </summary>
    Private Sub RibbonIconLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonIconLabel.TextChanged
        NewRibbonIconLabel = True
        Button_Update_Labels.Enabled = True
    End Sub
    Private Sub RibbonIconTip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonIconTip.TextChanged
        NewRibbonIconTip = True
        Button_Update_Labels.Enabled = True
    End Sub
    ''' <summary>
    ''' Like the label box, this is also raised by block loading, which clears the flag again.
    ''' </summary>
    Private Sub BlockHeadline2_TextChanged(sender As Object, e As EventArgs) Handles BlockHeadline2.TextChanged
        Headline2Changed = True
        Button_Update_Headline2.Enabled = True
    End Sub
    Private Sub BlockHeadline3_TextChanged(sender As Object, e As EventArgs) Handles BlockHeadline3.TextChanged
        Headline3Changed = True
        Button_Update_Headline3.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes back whichever values the last Button_Assign_Click recorded. It then reloads the
    ''' previews, show/hide option, label and tip from the INI files, and syncs the group's matching
    ''' Pic entry.
    ''' </summary>
    Private Sub Button_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgText.Text = My.Resources.cMsg_ForHelp
        Dim Collection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        Try
            AChangeWasMade = True
            Dim GoToName As String
            GoToName = lStr(3)
            ' GoToName changes only for click names starting with Clk. For other names, the go-to
            ' entries below are written under the plain click name.
            If GoToName.StartsWith("Clk") Then
                GoToName = Replace(GoToName, "Clk", "ClkNext")
            End If

            ' A Prior value that is Nothing or empty is skipped, because <> Nothing treats both
            ' alike.
            If PriorRImg <> Nothing Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, "Content Blocks", lStr(3)) = PriorRImg
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToImage, "Content Blocks", GoToName) = PriorRImg
            End If
            If PriorNme <> Nothing Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3)) = PriorNme
            End If
            If PriorTip <> Nothing Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip, "Content Blocks", lStr(3)) = PriorTip
            End If
            If PriorVis <> Nothing Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = PriorVis
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconGoToVisible, "Content Blocks", GoToName) = PriorVis
            End If
            If PriorBImg <> Nothing Then
                wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(3)) = PriorBImg
            End If

            Dim RibbonImgEntry As String
            RibbonImgEntry = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage, "Content Blocks", lStr(3))
            If RibbonImgEntry.EndsWith(".png") = True Then
                RibbonIconPicture.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & RibbonImgEntry
            Else
                RibbonIconPicture.Image = My.Resources.ResourceManager.GetObject(RibbonImgEntry)
            End If

            Dim BlockImgEntry As String
            BlockImgEntry = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(1))
            If BlockImgEntry.Contains(".tif") = True Then
                BlockIconPicture.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & BlockImgEntry
            Else
                BlockIconPicture.Image = My.Resources.ResourceManager.GetObject(BlockImgEntry)
            End If

            ' Setting the option raises its CheckedChanged handler, which raises ShowHideChanged
            ' and enables Button_Update_ShowHide again.
            If wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3)) = "True" Then
                RibbonIconShow.Checked = True
            Else
                RibbonIconHide.Checked = True
            End If

            RibbonIconLabel.Text = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3))
            RibbonIconTip.Text = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip, "Content Blocks", lStr(3))

            Dim LimitInt As Integer, iCnt As Integer
            Dim iView As String

            ' Copies the current image and name entries into the File and Name keys of the Pic
            ' entry whose Clik matches the click name, stopping at the first match.
            LimitInt = wApp.System.PrivateProfileString(Collection, lStr(4), "Count")
            For iCnt = 1 To LimitInt
                iView = Format(iCnt, "00")
                If lStr(3) = wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Clik") Then
                    wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "File") = _
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage, "Content Blocks", lStr(3))
                    wApp.System.PrivateProfileString(Collection, lStr(4), "Pic" & iView & "Name") = _
                    wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3))
                    Exit For
                End If
            Next
            MsgText.Text = My.Resources.cMsg_ActionSuccessful
            BlockIconCustom.Checked = False
            RibbonIconCustom.Checked = False
            Me.Refresh()
        Catch ex As Exception
            Err.Clear()  ' Clear any errors
            MsgBox("Button_Reset_Click" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try
    End Sub
    ''' <summary>
    ''' Copies a chosen picture into the UI CR folder for a ribbon icon (.png only) or the UI CB
    ''' folder for a block icon (.tif or .png). It then records the bare file name as the pending
    ''' image and previews it.
    ''' </summary>
    Private Sub Button_Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Browse.Click
        Dim RibbonPath As String = ThisAddIn.LGPUserInterface & "CR\"
        Dim BlockPath As String = ThisAddIn.LGPUserInterface & "CB\"
        ' TopMost is lowered so the Office file dialog is not kept behind this form; it is raised
        ' again only after a file is chosen.
        Me.TopMost = False
        Try
            With wApp.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
                .Title = My.Resources.frmPics_Text1
                .InitialFileName = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
                .AllowMultiSelect = False
                .Filters.Clear()
                If RibbonIconCustom.Checked = True Then
                    .Filters.Add(My.Resources.cMsg_AllPictures, "*.png", 1)
                Else
                    .Filters.Add(My.Resources.cMsg_AllPictures, "*.tif; *.png", 1)
                End If
                ' Show returns 0 when the user cancels, and then nothing else changes.
                If .Show = 0 Then
                    .Filters.Clear()
                Else
                    .Filters.Clear()
                    ' Only the file name is kept, because later reads rebuild the path from the CR
                    ' or CB folder.
                    Dim FileName As String = Path.GetFileName(CStr(.SelectedItems(1)))
                    CustomFileName.Text = FileName
                    If RibbonIconCustom.Checked = True Then
                        strPathName = RibbonPath
                    Else
                        strPathName = BlockPath
                    End If
                    If Not strPathName = .SelectedItems(1) Then
                        ' An existing file with the same name is deleted first, because
                        ' IO.File.Copy without the overwrite flag throws when the target exists. A
                        ' newer pick therefore replaces an older file of the same name.
                        If IO.File.Exists(strPathName & FileName) Then
                            IO.File.Delete(strPathName & FileName)
                        End If
                        IO.File.Copy(CStr(.SelectedItems(1)), strPathName & FileName)
                    End If
                    ' Which side receives the file depends only on RibbonIconCustom, checked the
                    ' same way as at the filter step.
                    If RibbonIconCustom.Checked = True Then
                        NewRibbonIconImage = FileName
                        RibbonIconPicture.ImageLocation = strPathName & FileName
                    Else
                        NewBlockIconImage = FileName
                        BlockIconPicture.ImageLocation = strPathName & FileName
                    End If
                    Me.TopMost = True
                    Me.Refresh()
                End If
            End With
        Catch ex As Exception
            Err.Clear()  ' Clear any errors
            MsgBox("Browse_Button_Click" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the text in LGProFileName as a resource name for the ribbon or block preview, depending
    ''' on RibbonIconLGPro. An unknown name leaves the preview empty. The choice reaches the INI
    ''' files only through a later Update or Assign, although strRibbonImage or strBlockImage is
    ''' updated at once.
    ''' </summary>
    Private Sub GetLGProIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetLGProIcon.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        Try
            If RibbonIconLGPro.Checked = True Then
                RibbonIconPicture.Image = My.Resources.ResourceManager.GetObject(LGProFileName.Text)
                NewRibbonIconImage = LGProFileName.Text
                strRibbonImage = LGProFileName.Text
            Else
                BlockIconPicture.Image = My.Resources.ResourceManager.GetObject(LGProFileName.Text)
                NewBlockIconImage = LGProFileName.Text
                strBlockImage = LGProFileName.Text
            End If
            Me.Refresh()
        Catch ex As Exception
            Err.Clear()  ' Clear any errors
            MsgBox("GetLGProIcon_Click" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the help text in a separate form without blocking this one.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim HelpForm As New frmHelp
        HelpForm.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmRibbonIcons_Title
        HelpForm.RichTextBox1.Text = My.Resources.frmRibbonIcons_Help
        HelpForm.Show()
    End Sub
    ''' <summary>
    ''' Backs up the graphic-cue document, replaces its first two tables with fresh copies from
    ''' LG_Vertical_Graphics.docx, fills them from StyleArray, and saves it.
    ''' </summary>
    Private Sub UpdateGraphicCuesContentPart()
        Dim i As Integer
        i = 1
        ' Finds the first unused backup number: with backups 1 and 2 present, i ends at 3 and the
        ' copy becomes backup 3. If the cue document itself is missing, the loop stops at 1 and
        ' IO.File.Copy throws; this method does not catch that.
        Do While IO.File.Exists(CurrentCollection & ThisAddIn.LGGCueWide) = True AndAlso
                IO.File.Exists(CurrentCollection & My.Resources.frmSync_PriorVersion & i.ToString & "_" & ThisAddIn.LGGCueWide) = True
            i = i + 1
        Loop
        IO.File.Copy(CurrentCollection & ThisAddIn.LGGCueWide, CurrentCollection & My.Resources.frmSync_PriorVersion & i.ToString & "_" & ThisAddIn.LGGCueWide)

        Dim SrcDoc As Word.Document
        Dim SrcRng As Word.Range
        Dim TrgRng As Word.Range

        ' The template is opened from pfMstWork and closed unsaved once its two tables have been
        ' copied.
        Dim TrgDoc As Word.Document = wApp.Documents.Open(ThisAddIn.pfMstWork & "LG_Vertical_Graphics.docx")
        TrgRng = TrgDoc.Tables.Item(1).Range

        SrcDoc = wApp.Documents.Open(CurrentCollection & ThisAddIn.LGGCueWide)

        SrcRng = SrcDoc.Tables.Item(1).Range
        ' Cutting the old table and assigning the template table's FormattedText to the collapsed
        ' range puts a fresh table in its place. Table 2 is replaced the same way.
        SrcRng.Cut()
        SrcRng.FormattedText = TrgRng.FormattedText

        TrgRng = TrgDoc.Tables.Item(2).Range
        SrcRng = SrcDoc.Tables.Item(2).Range

        SrcRng.Cut()
        SrcRng.FormattedText = TrgRng.FormattedText

        TrgDoc.Close(Word.WdSaveOptions.wdDoNotSaveChanges)

        ' FillVerticalCuePage resets the range it is given, so only the document matters. Its
        ' Boolean result is not checked, and the document is saved either way.
        Call FillVerticalCuePage(SrcDoc, SrcRng)
        SrcDoc.Close(Word.WdSaveOptions.wdSaveChanges)

        i = 1
        ' Replaces the clipboard contents left by the two Cut calls with a single space.
        Clipboard.SetText(" ")
    End Sub
    ''' <summary>
    ''' Fills all 45 CuesArray slots with "name|click|visible" strings built from the selected
    ''' block's click name, then sorts the array.
    ''' </summary>
    Private Sub LoadAndSortCues()
        i = 0
        Do
            CuesArray(i) = wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName, "Content Blocks", lStr(3)) _
            & "|" & lStr(3) & "|" & wApp.System.PrivateProfileString(ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconVisible, "Content Blocks", lStr(3))
            i += 1
        Loop While i <= 44
        Array.Sort(CuesArray)
    End Sub
    ''' <summary>
    ''' Fills the cue document's two tables from StyleArray. Table 1 takes the six fixed blocks, one
    ''' per column, and table 2 takes the others, each with its label above its icon. Any error
    ''' jumps to L0.
    ''' </summary>
    Private Function FillVerticalCuePage(ByRef doc As Word.Document, ByRef rng As Word.Range) As Boolean
        On Error GoTo L0
        Dim iStartRow As Integer
        Dim iColumn As Integer
        Dim ImageFileName As String
        Dim CueClick As String = Nothing
        Dim TablesArray() As String
        Dim TableCueStyleValue As String
        Dim CueStyleValue As String
        Dim Header As Boolean
        Dim Line1 As String

        ' Activates the cue document before its tables are edited.
        doc.Activate()

        rng = doc.Content
        rng = rng.Tables.Item(1).Range  'Table 1 for WP, table 2 for PP
        With rng.Tables.Item(1)
            For Each Line1 In Extracts.StyleArray
                TablesArray = Split(Line1, ",")
                ' The click name picks the table 1 column, from ClkPurpose in column 1 through
                ' ClkBreak in column 6. Row 1 receives the block name and row 2 its icon.
                Select Case TablesArray(3)
                    Case "ClkPurpose", "ClkModuleTime", "ClkOverview", "ClkMaterials", "ClkReferences", "ClkBreak"
                        Select Case TablesArray(3)
                            Case "ClkPurpose"
                                iColumn = 1
                            Case "ClkModuleTime"
                                iColumn = 2
                            Case "ClkOverview"
                                iColumn = 3
                            Case "ClkMaterials"
                                iColumn = 4
                            Case "ClkReferences"
                                iColumn = 5
                            Case "ClkBreak"
                                iColumn = 6
                        End Select
                        .Cell(1, iColumn).Range.Text = TablesArray(0)
                        ' GetBlockIconFile gives the image path for the style. An empty path or a
                        ' missing file falls back to the zBlank01 icon. A non-empty CueClick
                        ' afterwards names a file in LGPUserTempDir, which is deleted once the
                        ' picture is placed.
                        ImageFileName = GetBlockIconFile(TablesArray(1), CueClick)
                        If ImageFileName <> "" Then
                            If IO.File.Exists(ImageFileName) = True Then
                                .Cell(2, iColumn).Range.InlineShapes.AddPicture(ImageFileName)
                            Else
                                CueStyleValue = "zBlank01"
                                .Cell(2, iColumn).Range.InlineShapes.AddPicture(GetBlockIconFile(CueStyleValue, CueClick))
                            End If
                        Else
                            CueStyleValue = "zBlank01"
                            .Cell(2, iColumn).Range.InlineShapes.AddPicture(GetBlockIconFile(CueStyleValue, CueClick))
                        End If
                        If CueClick <> "" Then Kill(ThisAddIn.LGPUserTempDir & CueClick)
                        ' This creates a Alt text to the images in the table to associate a descriptive name with the graphic.
                        If TablesArray(1) = "zLGPIconTables" Then TablesArray(1) = "zLGPIconDataTable"
                        ' The alt text is built from the block name, so a renamed block gets new
                        ' alt text on the next rebuild.
                        .Cell(2, iColumn).Range.InlineShapes(1).AlternativeText = TablesArray(0) & " Content Block Icon"
                End Select
            Next
        End With
        rng = doc.Content
        rng = rng.Tables.Item(2).Range  'Table 1 for WP, table 2 for PP
        With rng.Tables.Item(1)
            ' Table 2 is filled left to right, nine blocks per pair of rows. The tenth block wraps
            ' to column 1 with iStartRow 3, so its label goes in row 3 and its icon in row 4.
            ' Because StyleArray is sorted, the blocks appear in name order.
            iColumn = 0
            iStartRow = 1
            For Each Line1 In Extracts.StyleArray
                TablesArray = Split(Line1, ",")
                CueStyleValue = TablesArray(3)
                Select Case CueStyleValue
                    Case "ClkPurpose", "ClkModuleTime", "ClkOverview", "ClkMaterials", "ClkReferences", "ClkBreak"
                    Case Else
                        ' Two kinds of row are skipped: ClkCustom blocks whose image is still
                        ' zBlk_zLGPIconC1, and every numbered block after the first one.
                        If (TablesArray(3).StartsWith("ClkCustom") = True And TablesArray(2) = "zBlk_zLGPIconC1") Then
                        ElseIf Header = True And TablesArray(3).StartsWith("ClkNbr") = True Then
                        Else
                            iColumn += 1
                            If iColumn = 10 Then
                                iColumn = 1
                                iStartRow = iStartRow + 2
                            End If
                            ' Three adjustments apply before writing: ClkImportant takes the
                            ' trainer note icon, rows whose image mentions DataTables are labeled
                            ' Data Tables, and the first numbered block is labeled Steps and sets
                            ' Header.
                            If CueStyleValue = "ClkImportant" Then TablesArray(1) = "zLGPIconTrainerNote"
                            If TablesArray(2).Contains("DataTables") = True Then TablesArray(0) = "Data Tables"
                            If TablesArray(3).StartsWith("ClkNbr") = True Then
                                TablesArray(0) = "Steps"
                                Header = True
                            End If
                            ' The label goes in the block's row, and the icon goes in the row
                            ' directly below it.
                            .Cell(iStartRow, iColumn).Range.Text = TablesArray(0)
                            ImageFileName = GetBlockIconFile(TablesArray(1), CueClick)

                            If ImageFileName <> "" Then
                                If IO.File.Exists(ImageFileName) = True Then
                                    .Cell(iStartRow + 1, iColumn).Range.InlineShapes.AddPicture(ImageFileName)
                                Else
                                    TableCueStyleValue = "zBlk_zLGPIconC1"
                                    ' When no usable file is found, the zBlk_zLGPIconC1 icon is
                                    ' placed instead.
                                    .Cell(iStartRow + 1, iColumn).Range.InlineShapes.AddPicture(GetBlockIconFile(TableCueStyleValue, CueClick))
                                End If
                            Else
                                TableCueStyleValue = "zBlk_zLGPIconC1"
                                .Cell(iStartRow + 1, iColumn).Range.InlineShapes.AddPicture(GetBlockIconFile(TableCueStyleValue, CueClick))
                            End If

                            If CueClick <> "" Then Kill(ThisAddIn.LGPUserTempDir & CueClick)

                            ' This creates a Alt text to the images in the table to associate a descriptive name with the graphic.
                            If TablesArray(1) = "zLGPIconTables" Then TablesArray(1) = "zLGPIconDataTable"

                            .Cell(iStartRow + 1, iColumn).Range.InlineShapes(1).AlternativeText = TablesArray(0) & " Content Block Icon"
                        End If
                End Select
            Next
        End With

        Return True

' Reports the error, then returns the function name. That name is the implicit return variable and
' is never assigned, so the error path returns False.
L0:
        MsgBox("Error FillVerticalCuePage:" & vbCr & Err.Description & vbCr & _
               TablesArray(0) & "|" & TablesArray(2), MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        Err.Clear()  ' Clear any errors
        Return FillVerticalCuePage
    End Function
    ''' <summary>
    ''' Returns True at once without using doc or rng. Only the L0 path could return the implicit
    ''' False.
    ''' </summary>
    Private Function FillHorizontalCuePage(ByRef doc As Word.Document, ByRef rng As Word.Range) As Boolean
        On Error GoTo L0
        Return True

L0:
        MsgBox("Error FillHorizontalCuePage:" & vbCr & Err.Description, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        Err.Clear()  ' Clear any errors
        Return FillHorizontalCuePage
    End Function
End Class
