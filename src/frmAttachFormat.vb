Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Public Class frmAttachFormat

    Private doc As Word.Document
    Private rng As Word.Range
    Private LGuide As Boolean
    Private PGuide As Boolean
    Private leGuide As Boolean

    Private bConvertedTime As Boolean

    Public Sub New()
        InitializeComponent()
        ' Load and OK are wired here rather than with Handles. Adding Handles as well would run
        ' them twice.
        AddHandler Me.Load, AddressOf frmAttachFormat_Load
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    ''' <summary>
    ''' Fills the collection list, then preselects the buttons from the document's own variables, so
    ''' reopening a formatted document shows its earlier choices. Load only reads from the document;
    ''' nothing is written to it until OK.
    ''' </summary>
    Private Sub frmAttachFormat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim vDir As String
        Dim counter As Integer

        MsgText.Text = My.Resources.cMsg_ForHelp
        doc = wApp.ActiveDocument

        ' The collections are listed as in frmStartNewBook: the top-level folders of the masters,
        ' without the default collection, which has its own button.
        For Each vDir In My.Computer.FileSystem.GetDirectories(LGPMasters, FileIO.SearchOption.SearchTopLevelOnly)
            ' The folder name is whatever follows the last separator. For example,
            ' "C:\Masters\Blue" has its last "\" at position 11, and Mid from 12 gives "Blue".
            counter = InStrRev(vDir, IO.Path.DirectorySeparatorChar, , CompareMethod.Binary)
            Dim dirPart As String = Mid(vDir, counter + 1)
            ' The default collection is dropped by an exact string match with its name, so it is
            ' offered only through its own button.
            If dirPart <> uPrefCollectionFile Then
                ComboBox_CollName.Items.Add(dirPart)
            End If
        Next
        ' The default button's caption is the default collection's name.
        Button_Collection_Default.Text = uPrefCollectionFile

        ' A document formatted before offers its own settings.
        LGuide = (getDocVar("LGProDoc", doc) = "1")
        PGuide = (getDocVar("PGProDoc", doc) = "1")
        leGuide = (getDocVar("EGProDoc", doc) = "1")
        ' A document with neither flag set, such as a new one, is shown as facilitator.
        If PGuide Then
            Button_Type_Participant.Checked = True
        Else
            Button_Type_Facilitator.Checked = True
        End If
        ' The column buttons are set before the orientation buttons on purpose. Checking landscape
        ' below fires its handler, which checks three columns, so a stored docBlock of "2" with
        ' docLayout "3" is shown as three columns.
        If getDocVar("docBlock", doc) = "2" Then
            Button_Column_Two.Checked = True
        Else
            Button_Column_Three.Checked = True
        End If
        ' Both "3" and "4" select landscape. Any other value leaves the orientation buttons as the
        ' designer set them.
        Select Case getDocVar("docLayout", doc)
            Case "3", "4"
                Button_Orient_Landscape.Checked = True
        End Select
        ' The custom collection is preselected only if its stored name is still a folder in the
        ' masters. Otherwise the collection buttons keep their designer state.
        If ComboBox_CollName.Items.Contains(getDocVar("CustomTemplate", doc)) Then
            Button_Collection_Custom.Checked = True
            ComboBox_CollName.SelectedItem = getDocVar("CustomTemplate", doc)
        End If
    End Sub

    ''' <summary>
    ''' The order matters here. The choices go into the shared globals and paths first, then the
    ''' widths are read, then document variables are written, then styles, headers, icons and table
    ''' widths are updated, because the later steps read the earlier globals.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strUI As String
        Dim RefData As String
        ' This must be captured before LGuide and PGuide are overwritten from the buttons. It
        ' decides whether the user is asked before styles and headers are replaced.
        Dim wasGuide As Boolean = LGuide Or PGuide
        Dim iShape As Word.InlineShape
        Dim styName As String
        Dim fName As String = Nothing
        Dim i As Integer

        MsgText.ForeColor = Color.Blue
        ' In VB, comparing a string to Nothing with = treats Nothing as an empty string, so an
        ' empty combo text with custom checked stops here with the red message.
        If Button_Collection_Custom.Checked = True And ComboBox_CollName.Text = Nothing Then
            MsgText.Text = My.Resources.frmAttachFormat_CustomSetting
            MsgText.ForeColor = Color.Red
            Beep()
            Return
        End If

        LGuide = Button_Type_Facilitator.Checked
        PGuide = Button_Type_Participant.Checked
        TypeLeader = LGuide
        If Button_Column_Two.Checked = True Then
            docBlock = "2"
        Else
            docBlock = "3"
        End If
        ' Only "3" (landscape) or "2" (portrait) are written back, although Load also accepts "4".
        If Button_Orient_Landscape.Checked = True Then
            docLayout = "3"
        Else
            docLayout = "2"
        End If
        VClassroom = CheckBox_Virtual.Checked

        If Button_Collection_Custom.Checked = True Then
            CustomColName = ComboBox_CollName.Text
            CustomExisting = True
            strPathName = LGPMasters & CustomColName
        Else
            CustomColName = ""
            CustomExisting = False
            strPathName = LGPMasters & uPrefCollectionFile
        End If
        ' The trailing separator makes the UI, MY and Temp subfolders below join correctly.
        If Not strPathName.EndsWith("\") Then
            strPathName = strPathName & "\"
        End If
        LGPUserInterface = strPathName & "UI\"
        LGPUserMYIcons = LGPUserInterface & "MY\"
        LGPUserTempDir = LGPUserInterface & "Temp\"

        ' The widths come from the collection's table format, with the fallbacks of
        ' frmStartNewBook.
        If VClassroom = True Then
            strUI = LGPUserInterface & LGPTableFormat_VC
        Else
            strUI = LGPUserInterface & LGPTableFormat
        End If
        ' Each value is read from an ini-style file by section and key. An empty or non-numeric
        ' value fails TryParse and the fallback is used. With no file, landscape gives
        ' 1.2/5.9/2.7, two-column portrait gives 1.2/6.1/0, and three-column portrait gives
        ' 1.2/4/2.1.
        If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 1", "Width"), Cell1Width) = False Then
            Cell1Width = 1.2
        End If
        ' Landscape is tested first, so docBlock is ignored when docLayout is "3". The buttons
        ' force three columns in that case anyway.
        If docLayout = "3" Then
            If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 2", "3ColL"), Cell2Width) = False Then
                Cell2Width = 5.9
            End If
            If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 3", "3ColL"), Cell3Width) = False Then
                Cell3Width = 2.7
            End If
        ElseIf docBlock = "2" Then
            If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 2", "2ColP"), Cell2Width) = False Then
                Cell2Width = 6.1
            End If
            Cell3Width = 0
        Else
            If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 2", "3ColP"), Cell2Width) = False Then
                Cell2Width = 4
            End If
            If Decimal.TryParse(wApp.System.PrivateProfileString(strUI, "Column 3", "3ColP"), Cell3Width) = False Then
                Cell3Width = 2.1
            End If
        End If
        ' The result is ignored. When parsing fails, TryParse leaves Cell3Separator False.
        Boolean.TryParse(wApp.System.PrivateProfileString(strUI, "Column 3", "Border"), Cell3Separator)

        MsgText.Text = My.Resources.frmAttachFormat_VerifyFormat
        Refresh()
        ' The demo flag is set only for the chosen type, and nothing here clears it.
        If ThisAddIn.ProductIsLicensed = False Then
            MsgText.Text = My.Resources.frmAttachFormat_DemoMode
            Refresh()
            If PGuide Then
                setDocVar("PGPDemo", "1", doc)
            Else
                setDocVar("LGPDemo", "1", doc)
            End If
        End If
        ' Exactly one of the two type variables is written as "1" and the other as "0", which is
        ' what Load reads back.
        If LGuide Then
            setDocVar("LGProDoc", "1", doc)
            setDocVar("PGProDoc", "0", doc)
        Else
            setDocVar("LGProDoc", "0", doc)
            setDocVar("PGProDoc", "1", doc)
        End If
        setDocVar("docLayout", docLayout, doc)
        setDocVar("docBlock", docBlock, doc)
        ' The pages take the orientation of the layout.
        doc.PageSetup.Orientation = If(docLayout = "3", Word.WdOrientation.wdOrientLandscape, Word.WdOrientation.wdOrientPortrait)
        If CustomExisting Then
            setDocVar("CustomTemplate", CustomColName, doc)
        Else
            ' The loop stops right after the delete, so enumeration never continues over the
            ' changed collection.
            For Each oldvar As Word.Variable In doc.Variables
                If oldvar.Name = "CustomTemplate" Then
                    oldvar.Delete()
                    Exit For
                End If
            Next
        End If
        ' This runs after the layout, block and collection variables have been written.
        SetVarCustomCellData(doc)

        ' A document that was a guide already keeps its styles and headers unless the user wants
        ' them updated.
        If Not wasGuide OrElse MsgBox(My.Resources.frmAttachFormat_UpdateStyleMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question, ThisAddIn.LGPVersion) = MsgBoxResult.Yes Then
            MsgText.Text = My.Resources.frmAttachFormat_UpdateStyles
            Refresh()
            doc.AttachedTemplate = UserTemplates & ProductTemplate
            doc.UpdateStyles()
            SetQuickStyles(doc)
        End If
        If Not wasGuide OrElse MsgBox(My.Resources.frmAttachFormat_UpdateHFMessage & vbCr & vbCr & My.Resources.frmAttachFormat_UpdateHFWarning, MsgBoxStyle.YesNo + MsgBoxStyle.Question, ThisAddIn.LGPVersion) = MsgBoxResult.Yes Then
            MsgText.Text = My.Resources.frmAttachFormat_UpdateHF
            Refresh()
            rng = doc.Content
            ' A document with fewer sections than the masters gets the headers and footers of the
            ' sections it has.
            ReplaceHeadersAndFooters(doc, rng, LGuide)
        End If

        ' The icons of the block styles are replaced by the collection's icons.
        MsgText.Text = My.Resources.frmAttachFormat_ReplaceIcons
        Refresh()
        ' The list is replaced before the six loads, so entries from an earlier run do not remain.
        ' Each entry is comma-separated, and field 1 is compared with the style name, so every
        ' entry needs at least one comma.
        RefData = LGPUserInterface & LGPContentBlocks
        Extracts.StyleArray = New List(Of String)
        LoadStyleArray(doc, RefData, "ILT Blocks")
        LoadStyleArray(doc, RefData, "VILT Blocks")
        LoadStyleArray(doc, RefData, "Custom Blocks")
        LoadStyleArray(doc, RefData, "Data Table Blocks")
        LoadStyleArray(doc, RefData, "Numbered Blocks")
        LoadStyleArray(doc, RefData, "Other Blocks")
        ' The count is taken once. Each replacement deletes one inline shape and adds one, so the
        ' count and later indices stay aligned.
        For i = 1 To doc.InlineShapes.Count
            iShape = doc.InlineShapes(i)
            styName = CType(iShape.Range.Style, Word.Style).NameLocal
            For Each StyleEntry As String In Extracts.StyleArray
                If Split(StyleEntry, ",")(1) = styName Then
                    ' The new picture takes the old one's place, so the index stays on it.
                    rng = iShape.Range
                    iShape.Delete()
                    rng.InlineShapes.AddPicture(GetBlockIconFile(styName, fName))
                    ' The picture is inserted before the temporary file of that name is deleted.
                    If fName <> "" Then Kill(LGPUserTempDir & fName)
                    ' The accessible text is looked up with the style name as the resource key. A
                    ' missing key yields Nothing, which joins as an empty string.
                    doc.InlineShapes(i).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString(styName)
                    Exit For
                End If
            Next
        Next
        ' Clearing the list means a later run must assign a new one before loading.
        Extracts.StyleArray = Nothing

        ' The block tables take the widths of the new layout.
        MsgText.Text = My.Resources.frmAttachFormat_WiderTables
        Refresh()
        For Each tbl As Word.Table In doc.Tables
            ' A table is judged by the style of its first cell. Only tables passing VerifyLGPIcon
            ' are resized, row by row, for the new layout and block count.
            styName = CType(tbl.Rows(1).Cells(1).Range.Style, Word.Style).NameLocal
            If VerifyLGPIcon(styName) Then
                For Each tRow As Word.Row In tbl.Rows
                    AdjustCellsWidths(tRow.Range, styName, docLayout, docBlock, 0)
                Next
            End If
        Next

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves the document unchanged, since only OK writes to it.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' LoadStyleArray only calls Add on this list. A new list must be assigned before the next
        ' load, or every Add fails into its error message.
        Extracts.StyleArray = Nothing
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both branches do the same thing. Unchecking two columns does not unlock landscape; that
    ''' happens only when three columns is checked.
    ''' </summary>
    Private Sub Button_Column_Two_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Column_Two.CheckedChanged
        ' 2 column friendly Product is SyvaTec Pro
        If Not (ThisAddIn.ProductName = "SyvaTec Pro") Then
            ' Two columns is offered only in portrait under either product name. Choosing it
            ' forces portrait and locks landscape.
            If Button_Column_Two.Checked Then
                Button_Orient_Portrait.Checked = True
                Button_Orient_Landscape.Enabled = False
            End If
        Else
            If Button_Column_Two.Checked Then
                Button_Orient_Portrait.Checked = True
                Button_Orient_Landscape.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unchecking three columns does not relock landscape; only checking two does.
    ''' </summary>
    Private Sub Button_Column_Three_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Column_Three.CheckedChanged
        If Button_Column_Three.Checked Then
            ' Three columns is the only choice shown that unlocks landscape again.
            Button_Orient_Landscape.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' In both branches, checking portrait re-enables two columns, and it re-enables three columns
    ''' only when two is not checked.
    ''' </summary>
    Private Sub Button_Orient_Portrait_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Orient_Portrait.CheckedChanged
        '2 column optimized formats are LG and LG Pro
        If Not (ThisAddIn.ProductName = "SyvaTec Pro") Then
            If Button_Orient_Portrait.Checked Then
                If (Button_Column_Two.Checked) Then
                    Button_Column_Two.Enabled = True
                Else
                    Button_Column_Two.Enabled = True
                    Button_Column_Three.Enabled = True
                End If
            End If
        Else
            If Button_Orient_Portrait.Checked Then
                If (Button_Column_Two.Checked) Then
                    Button_Column_Two.Enabled = True
                Else
                    Button_Column_Two.Enabled = True
                    Button_Column_Three.Enabled = True
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Setting three columns checked also fires its own handler, which enables landscape, so
    ''' landscape stays available.
    ''' </summary>
    Private Sub Button_Orient_Landscape_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Orient_Landscape.CheckedChanged
        If (Button_Orient_Landscape.Checked) Then
            ' Landscape implies three columns, so two is locked while landscape is checked.
            Button_Column_Three.Checked = True
            Button_Column_Two.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Choosing the default clears any red validation message left by OK. Any combo selection stays
    ''' but is ignored, because OK tests the button, not the combo.
    ''' </summary>
    Private Sub Button_Collection_Default_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Default.CheckedChanged
        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue
        ComboBox_CollName.Enabled = False

    End Sub

    Private Sub Button_Collection_Custom_CheckedChanged(sender As Object, e As EventArgs) Handles Button_Collection_Custom.CheckedChanged
        ComboBox_CollName.Enabled = True

    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system's default handler.
    ''' </summary>
    Private Sub VideoHelpIcon_Click(sender As Object, e As EventArgs) Handles VideoHelpIcon.Click
        Process.Start("https://www.vendor-help.example/syvatec-pro-ribbon-help-videos/v/the-attach-button")
    End Sub

    ''' <summary>
    ''' Checking three columns here also fires its handler, which re-enables landscape.
    ''' </summary>
    Private Sub CheckBox_Virtual_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Virtual.CheckedChanged
        If CheckBox_Virtual.Checked = True Then
            ' Virtual guides are facilitator-style and three-column only.
            Button_Type_Participant.Enabled = False

            Button_Column_Three.Checked = True
            Button_Column_Two.Enabled = False

        Else
            ' Three columns stays checked; only the other choices are unlocked.
            Button_Type_Participant.Enabled = True
            Button_Column_Two.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Copies the matching audit and date variables from one document to another through setDocVar.
    ''' The doc parameter is only read, not reassigned.
    ''' </summary>
    Private Function TransferAuditRecords(ByRef doc As Word.Document, newDoc As Word.Document) As Boolean
        ' Any variable that fails to copy is skipped silently, and the result is always True.
        On Error Resume Next
        Dim rtn As Boolean = False
        Dim oldvar As Word.Variable
        For Each oldvar In doc.Variables
            ' Each prefix matches anywhere in the name, while LDTCourseID must match exactly.
            If InStr(1, oldvar.Name, "AUDIT") > 0 Or
                oldvar.Name = "LDTCourseID" Or
                InStr(1, oldvar.Name, "IGST_Date_") > 0 Or
                InStr(1, oldvar.Name, "LDT_Date_") > 0 Or
                InStr(1, oldvar.Name, "LGP_Date_") > 0 Or
                InStr(1, oldvar.Name, "PPT_Date_") > 0 Or
                    InStr(1, oldvar.Name, "Import_") > 0 Then

                setDocVar(oldvar.Name, oldvar.Value, newDoc)
            End If
        Next oldvar
        ' Reached even when a copy fails, because On Error Resume Next carries on past errors.
        rtn = True
        Return rtn
    End Function

End Class
