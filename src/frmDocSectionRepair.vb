' Lets the user pick, from titles found in the active Word document, where new sections should
' start, and then splits the document into as many as four sections at those points. On load, the
' list is filled from the arrays built by MarkNamesOnly, and slot 1 is treated as a cover page
' when section 1 holds a paragraph in the program name style. The count typed into
' TextBox_Sections decides which slot buttons are enabled. Each slot button stores the bookmark of
' the selected title, and OK_Button_Click checks those bookmarks and calls InsertSectionBreak for
' each new section, starting from the last. The existing section count, the requested count and
' the sec*BkMark fields are the state these handlers share.
Option Explicit On
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Partial Public Class frmDocSectionRepair

    'this form is called after a routine has created a new section break. It is to be used to replace an incorrect section break
    'and also allows the user to add a section.

    Dim doc As Word.Document
    Dim rng As Word.Range
    ''' <summary>
    ''' Paragraph style name that FoundCoverPage looks for in section 1; load sets the same name for
    ''' either guide type.
    ''' </summary>
    Dim styName As String
    ''' <summary>
    ''' Set only at the end of OK_Button_Click; when it is True, Cancel_Button_Click returns OK
    ''' instead of Cancel.
    ''' </summary>
    Dim success As Boolean

    ''' <summary>
    ''' Chosen on load from document variables; only LGuide decides whether OK_Button_Click adds the
    ''' IntroductionSection bookmark.
    ''' </summary>
    Dim LGuide As Boolean
    Dim PGuide As Boolean

    ''' <summary>
    ''' Bookmark names picked for sections 1 to 4; an empty name means no title has been chosen for
    ''' that slot.
    ''' </summary>
    Dim sec1BkMark As String
    Dim sec2BkMark As String
    Dim sec3BkMark As String
    Dim sec4BkMark As String

    Dim firstStart As Long
    Dim firstEnd As Long

    Dim lastStart As Long
    Dim lastEnd As Long

    Dim bkMarkName As String

    ''' <summary>
    ''' Row 0 holds the bookmark names in list order, so ListBox1.SelectedIndex maps straight to the
    ''' bookmark of the shown title.
    ''' </summary>
    Dim bMrkArray(0, 0) As String
    Dim secArray(0, 0) As String

    Public Sub New()
        InitializeComponent()
        ' OK_Button_Click has no Handles clause, so it is attached to the button here.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cleanup runs before the result is chosen, whether or not any sections were added.
        CleanupDocument(doc)
        If success = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        Me.Close()

    End Sub

    Private Sub frmDocSections_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If ThisAddIn.ProductName = "Elements Pro" Then
            PictureBox1.Image = My.Resources.LGP_Elements_Small
        End If

        doc = wApp.ActiveDocument   'Find the active document 

        Try
            MsgText.Text = ""   'Clear the required sections message before starting

            'Find out if LGuide or PGuide
            If getDocVar("LGProDoc", doc) = "1" Then
                LGuide = True
                styName = "LGP Program Name"
            ElseIf getDocVar("PGProDoc", doc) = "1" Then
                PGuide = True
                styName = "LGP Program Name"
            Else
                ' A document with neither variable set to "1" is handled as an LGuide.
                LGuide = True
                styName = "LGP Program Name"
            End If

            ' TextBox1 only displays the existing count; the count asked for is read from
            ' TextBox_Sections.
            TextBox1.Text = doc.Sections.Count.ToString

            MarkNamesOnly(doc, True)
            ' The marked names, with the titles the parts start with, are offered in document order;
            ' bMrkArray holds their bookmarks at the same index.
            ReDim bMrkArray(0, UBound(bMrkKey))
            For idx As Integer = 0 To UBound(bMrkKey)
                bMrkArray(0, idx) = bMrkKey(idx)
                ListBox1.Items.Add(bMrkVal(idx))
            Next

            ' A cover page already fills slot 1, so its button is disabled and the slot shows the
            ' cover page text.
            If FoundCoverPage(doc) = True Then
                TextBox_Section1.Text = My.Resources.frmDocSectionRepair_CoverPage
                Me.Button_Section1.Enabled = False
            End If

            Call SetLGPEnvironment()

            ' OK stays disabled until a slot choice or the requested count enables it.
            OK_Button.Enabled = False
            MsgText.Text = ""   'Clear the required sections message before starting

        Catch ex As Exception
            ' On failure the message is shown and the document is cleaned up, but the form stays
            ' open.
            MsgBox(ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
            CleanupDocument(doc)
        End Try

    End Sub


    Private Sub Button_Section1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Section1.Click

        ' Each slot button needs a list selection; without one it beeps, shows the error and
        ' changes nothing.
        If ListBox1.SelectedItems.Count = 0 Then
            Beep()
			MsgText.Text = My.Resources.frmDocSections_Error4
            Me.Refresh()
            Exit Sub
        Else
            Me.TextBox_Section1.Text = ListBox1.SelectedItem
            sec1BkMark = bMrkArray(0, Me.ListBox1.SelectedIndex)

            ' Unlike the other slots, slot 1 enables OK only when exactly one section is asked
            ' for, and it does not call SlotsFilled.
            If Me.TextBox_Sections.Text = "1" Then
				MsgText.Text = My.Resources.frmDocSectionRepair_ClickOk
                OK_Button.Enabled = True
            End If

            Me.Refresh()

        End If

    End Sub

    Private Sub Button_Section2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Section2.Click

        If ListBox1.SelectedItems.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.frmDocSections_Error4
            Me.Refresh()
            Exit Sub
        Else
            Me.TextBox_Section2.Text = ListBox1.SelectedItem
            sec2BkMark = bMrkArray(0, Me.ListBox1.SelectedIndex)

            ' OK is enabled only once every slot between the existing sections and the requested
            ' count has a title; with one section and "3" asked for, slots 2 and 3 must both be
            ' filled.
            If SlotsFilled() Then
				MsgText.Text = My.Resources.frmDocSectionRepair_ClickOk
                OK_Button.Enabled = True
            End If

            Me.Refresh()
        End If

    End Sub

    Private Sub Button_Section3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Section3.Click

        If ListBox1.SelectedItems.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.frmDocSections_Error4
            Me.Refresh()
            Exit Sub
        Else
            Me.TextBox_Section3.Text = ListBox1.SelectedItem
            ' Same steps as slot 2, storing the bookmark for the third section.
            sec3BkMark = bMrkArray(0, Me.ListBox1.SelectedIndex)
			
			If SlotsFilled() Then
				MsgText.Text = My.Resources.frmDocSectionRepair_ClickOk
                OK_Button.Enabled = True
            End If

            Me.Refresh()
        End If

    End Sub

    Private Sub Button_Section4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Section4.Click

        If ListBox1.SelectedItems.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.frmDocSections_Error4
            Me.Refresh()
            Exit Sub
        Else
            Me.TextBox_Section4.Text = ListBox1.SelectedItem
            ' SlotsFilled checks slot 4 only when four sections are asked for.
            sec4BkMark = bMrkArray(0, Me.ListBox1.SelectedIndex)

            If SlotsFilled() Then
				MsgText.Text = My.Resources.frmDocSectionRepair_ClickOk
                OK_Button.Enabled = True
            End If

            Me.Refresh()
        End If

    End Sub

    Private Sub TextBox_Sections_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Sections.TextChanged

        ' Enables only the buttons for slots after the existing sections, up to the requested
        ' count, so existing sections can't be reassigned; with 2 sections and "4", buttons 3 and
        ' 4 are enabled. Button 1 is disabled in every case.
        If doc.Sections.Count = 1 Then
            ' Text outside 1 to 4 matches no case, so the buttons keep their previous state.
            Select Case TextBox_Sections.Text
                Case 1
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 2
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = True
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 3
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = True
                    Me.Button_Section3.Enabled = True
                    Me.Button_Section4.Enabled = False
                Case 4
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = True
                    Me.Button_Section3.Enabled = True
                    Me.Button_Section4.Enabled = True
            End Select
        ElseIf doc.Sections.Count = 2 Then
            Select Case TextBox_Sections.Text
                Case 1
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 2
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 3
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = True
                    Me.Button_Section4.Enabled = False
                Case 4
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = True
                    Me.Button_Section4.Enabled = True
            End Select
        ElseIf doc.Sections.Count = 3 Then
            Select Case TextBox_Sections.Text
                Case 1
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 2
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 3
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 4
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = True
            End Select
        ElseIf doc.Sections.Count = 4 Then
            ' With four sections nothing can be added, so every button is disabled.
            Select Case TextBox_Sections.Text
                Case 1
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 2
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 3
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
                Case 4
                    Me.Button_Section1.Enabled = False
                    Me.Button_Section2.Enabled = False
                    Me.Button_Section3.Enabled = False
                    Me.Button_Section4.Enabled = False
            End Select
        Else
			MsgBox(My.Resources.frmDocSectionRepair_InvalidNumber, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)    'should not be here
        End If

        MsgText.Text = ""

        ' When the requested count equals the existing count, no new slot needs a title, so OK is
        ' enabled; any other count disables OK until the slot buttons enable it again through
        ' SlotsFilled.
        If doc.Sections.Count.ToString = TextBox_Sections.Text Then
            OK_Button.Enabled = True
        Else
            OK_Button.Enabled = False
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Clears the error left by a slot button that was clicked without a selection.
        MsgText.Text = ""
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim secCount As Integer = doc.Sections.Count
        Dim reqCount As Integer
        ' Index 0 is left empty so that each slot number indexes its own bookmark name.
        Dim secBkMark() As String = {"", sec1BkMark, sec2BkMark, sec3BkMark, sec4BkMark}
        Dim slot As Integer
        Dim bRng As Word.Range

        ' Only 1 to 4 sections are accepted; any other value stops the method before the document
        ' is changed.
        If Not Integer.TryParse(TextBox_Sections.Text, reqCount) OrElse reqCount < 1 OrElse reqCount > 4 Then
            MsgText.Text = My.Resources.frmDocSectionRepair_InvalidNumber
            Beep()
            Exit Sub
        End If
        ' Every part added after the existing sections needs the name it starts with.
        For slot = secCount + 1 To reqCount
            ' The first empty slot stops the whole operation with that slot's message, before any
            ' break is inserted.
            If secBkMark(slot) = "" Then
                Select Case slot
                    Case 1
                        MsgText.Text = My.Resources.frmDocSections_Error1
                    Case 2
                        MsgText.Text = My.Resources.frmDocSections_Error2
                    Case 3
                        MsgText.Text = My.Resources.frmDocSections_Error3
                    Case Else
                        MsgText.Text = My.Resources.frmDocSections_Error4
                End Select
                Beep()
                Exit Sub
            End If
        Next

        ' The last part is split off first, so the marks of the earlier parts stay where they are.
        For slot = reqCount To secCount + 1 Step -1
            ' With 1 section and 3 requested, a break goes before the slot 3 bookmark and then one
            ' before the slot 2 bookmark; when the requested count is not above the existing
            ' count, no break is inserted.
            InsertSectionBreak(doc, doc.Bookmarks(secBkMark(slot)).Range)
        Next
        ' The requested count is stored even when no break was inserted.
        setDocVar("docSections", CStr(reqCount), doc)

        ' The introduction and the modules start their sections.
        If reqCount >= 3 Then
            ' Each bookmark is placed on a collapsed range at the start of its section, so it
            ' marks a position; a bookmark that already has the name is left where it is.
            If LGuide And Not doc.Bookmarks.Exists("IntroductionSection") Then
                bRng = doc.Sections(2).Range
                bRng.Collapse(WdCollapseDirection.wdCollapseStart)
                doc.Bookmarks.Add("IntroductionSection", bRng)
            End If
            If Not doc.Bookmarks.Exists("ModuleSection") Then
                bRng = doc.Sections(3).Range
                bRng.Collapse(WdCollapseDirection.wdCollapseStart)
                doc.Bookmarks.Add("ModuleSection", bRng)
            End If
            MsgText.Text = My.Resources.frmDocSection2_BookmarkSet
        End If

        CleanupDocument(doc)
        ' Marks the sections as written before the dialog closes with OK.
        success = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' True when every slot after the existing sections, up to the count asked for, has its name.
    ''' </summary>
    Private Function SlotsFilled() As Boolean
        Dim slots() As TextBox = {TextBox_Section1, TextBox_Section2, TextBox_Section3, TextBox_Section4}
        ' When the requested count is not above the existing count, no slot is checked and the
        ' result is True.
        For slot As Integer = doc.Sections.Count + 1 To Math.Min(Val(TextBox_Sections.Text), 4)
            ' The slot number starts at 1 and the array at 0, hence slot - 1.
            If slots(slot - 1).Text = "" Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Section 1 is a cover page when it holds the guide's program name (styName).
    ''' </summary>
    Private Function FoundCoverPage(ByRef doc As Word.Document) As Boolean
        ' Only section 1 is searched, and the first paragraph in that style ends the search.
        For Each para As Word.Paragraph In doc.Sections(1).Range.Paragraphs
            ' Style comes back as an object, so it is cast to read the local style name.
            If CType(para.Style, Word.Style).NameLocal = styName Then Return True
        Next
        Return False
    End Function

    Private Sub InsertSectionBreak(ByRef doc As Word.Document, ByVal rng As Word.Range)
        ' Paragraph marks met while walking back are compared with this count to see whether they
        ' hold bookmarks the starting range doesn't.
        Dim initialCount As Integer = rng.Bookmarks.Count
        ' Kept to tell afterwards whether the walk moved the insertion point at all.
        Dim initialStart As Long = rng.Start

        rng.Collapse(WdCollapseDirection.wdCollapseStart)
        Dim [char] As Char

        'Work through characters from the Start of the Range till we reach a valid location to insert the section break
        ' The walk also ends at the start of the document, where nothing lies before.
        Do Until rng.Information(WdInformation.wdAtEndOfRowMarker) Or rng.Start = 0
            ' Moving the collapsed range back one character makes Characters.First the character
            ' just before the old position.
            rng.Move(WdUnits.wdCharacter, -1)
            [char] = rng.Characters.First.Text   'by direction, first character is actually previous
            Select Case Asc([char])
                ' A page break before the title is replaced: it is deleted, and because rng.Start
                ' now differs from initialStart, the plain InsertBreak branch puts the section
                ' break in its place.
                Case Is = 12   'form feed
                    'This is a page break. Delete it and don't treat as a separator.
                    rng.Delete()
                    Exit Do
                ' A visible paragraph mark with no extra bookmark falls through, so empty
                ' paragraphs are walked over; with "abc", two paragraph marks and then the title,
                ' the walk passes both marks and stops after "c".
                Case Is = 13   'carriage return
                    If rng.Information(WdInformation.wdAtEndOfRowMarker) Then
                        'Can't get a break inside table, so shift to start of next
                        rng.Move(WdUnits.wdCharacter, 1)
                        Exit Do
                    Else
                        ' A paragraph mark holding more bookmarks than the starting range stops
                        ' the walk just after it, so that paragraph stays in the earlier section.
                        If rng.Characters.First.Bookmarks.Count > initialCount Then
                            'the previous paragraph holds a bookmark
                            rng.Move(WdUnits.wdCharacter, 1)
                            Exit Do
                        End If
                        ' Hidden paragraph marks also stop the walk just after them.
                        If rng.Characters.First.Font.Hidden = True Then
                            rng.Move(WdUnits.wdCharacter, 1)
                            Exit Do
                        End If
                    End If
                Case Else   'some other character. Step back and stop here
                    ' Moving forward again undoes the last step, so the break goes right after
                    ' this character.
                    rng.Move(WdUnits.wdCharacter, 1)
                    Exit Do
            End Select
        Loop

        ' The walk ended where it began, as in "abcTitle", where the first step finds "c" and
        ' steps back; the break is then inserted one character earlier and followed by
        ' InsertParagraphAfter.
        If initialStart = rng.Start Then
            rng.Move(WdUnits.wdCharacter, -1)
            rng.InsertBreak(WdBreakType.wdSectionBreakNextPage)

            rng.InsertParagraphAfter()
        Else
            ' Otherwise the break goes at the point where the walk settled.
            rng.InsertBreak(WdBreakType.wdSectionBreakNextPage)
        End If
    End Sub

End Class
