Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms
Imports Microsoft.Office.Tools.Word
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports sw = System.Windows

Public Class frmArticulate

    ''' <summary>
    ''' iDoc must be set before any Remove routine runs, because they use it without checking for
    ''' Nothing.
    ''' </summary>
    Private doc, iDoc As Word.Document
    Private rng, iRng, sRng As Word.Range
    Private strLGPTitle, strHeading3, strModuleName, strLessonName As String
    Private ModulePlaceholderExists As Boolean = True
    Private LessonPlaceholderExists As Boolean = True
    Private LGProDoc As Boolean
    Private PGProDoc As Boolean
    Private st, ed As Long
    Private i As Long
    Private done As Boolean

    Public Sub New()

        InitializeComponent()
        ' The click handler is wired here, so adding a Handles clause to it as well would run it
        ' twice per click.
        AddHandler Button_Run.Click, AddressOf Button_Run_Click

    End Sub

    Private Sub frmArticulate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue

    End Sub

    Private Sub Button_Run_Click(sender As Object, e As EventArgs)

        doc = wApp.ActiveDocument

        ' The guide itself is left as it is: a new document takes a copy of its content and
        ' becomes the active one, so the conversion's steps, which also work through the Selection,
        ' all act on the copy.
        iDoc = wApp.Documents.Add()
        iDoc.Content.FormattedText = doc.Content.FormattedText
        ' The break search runs from the selection onward, so it starts at the top of the copy.
        Utils.GoHome()

        ' The listed steps are the conversion's own, shown in this form and following its boxes.
        Using conv As New frmConvert With {.MsgText = MsgText, .CheckBox_Cover = CheckBox_Cover, .CheckBox_Caption = CheckBox_Caption}
            conv.RunSteps(iDoc)
        End Using

        MarkHeadings()

        Beep()
        MsgText.Text = My.Resources.cMsg_ActionSuccessful

        Utils.GoHome()

        Me.Close()

    End Sub


#Region "Routines"

#Region "Remove routines"

    Private Sub RemoveTOC()

        MsgText.Text = Label_TOC.Text
        Me.Refresh()
        ' Refresh and DoEvents let the progress label repaint before the Word call blocks the UI
        ' thread.
        Application.DoEvents()

        ' From here to the end of the routine any error is skipped and execution continues.
        On Error Resume Next
        If iDoc.TablesOfContents.Count > 0 Then
            For j As Integer = iDoc.TablesOfContents.Count To 1 Step -1
                iDoc.TablesOfContents(j).Range.Delete()
            Next
        End If

    End Sub

    Private Sub RemoveHF()

        MsgText.Text = Label_HF.Text
        Me.Refresh()
        Application.DoEvents()

        For Each iSect As Word.Section In iDoc.Sections
            For Each iHeader As Word.HeaderFooter In iSect.Headers
                iHeader.Range.Delete()
            Next
            For Each iFooter As Word.HeaderFooter In iSect.Footers
                iFooter.Range.Delete()
            Next
        Next
    End Sub

    Private Sub RemoveBreaks()

        MsgText.Text = Label_Breaks.Text
        Me.Refresh()
        Application.DoEvents()

        wApp.Selection.Find.ClearFormatting()
        wApp.Selection.Find.Replacement.ClearFormatting()

        ' These are Word's find codes for section breaks, manual page breaks and column breaks.
        Dim Replies() As String = Split("^b,^m,^n", ",")

        For i As Byte = LBound(Replies) To UBound(Replies)
            With wApp.Selection.Find
                .Text = Replies(i)
                .Replacement.Text = ""
                .Execute(Replace:=Word.WdReplace.wdReplaceAll)
            End With
        Next i

    End Sub

    Private Sub RemoveColumns()

        MsgText.Text = Label_Columns.Text
        Me.Refresh()
        Application.DoEvents()

        If wApp.ActiveWindow.View.SplitSpecial Then
            wApp.ActiveWindow.Panes(2).Close()
        End If

        If wApp.ActiveWindow.ActivePane.View.Type <> Word.WdViewType.wdPrintView Then
            wApp.ActiveWindow.ActivePane.View.Type = Word.WdViewType.wdPrintView
        End If

        ' Selecting the whole content makes the column count apply to every section, not just the
        ' one at the cursor.
        iDoc.Content.Select()

        With wApp.Selection.PageSetup.TextColumns

            .SetCount(1)
            .EvenlySpaced = True
            .LineBetween = False

        End With

        wApp.Selection.Collapse(Word.WdCollapseDirection.wdCollapseStart)

    End Sub

#End Region

    ''' <summary>
    ''' An authoring tool builds its outline from Word's headings, so the program name becomes the
    ''' Title, modules Heading 1, lessons Heading 2 and block titles Heading 3.
    ''' </summary>
    Private Sub MarkHeadings()

        MsgText.Text = Label_Styles.Text
        Me.Refresh()
        Application.DoEvents()

        strLGPTitle = "LGP Title"
        strHeading3 = "Heading 3"
        strModuleName = "LGP Module Name"
        strLessonName = "LGP Lesson Name"

        For Each iPara As Word.Paragraph In iDoc.Paragraphs
            Select Case CType(iPara.Style, Word.Style).NameLocal
                Case "LGP Program Name"
                    iPara.Style = "Title"
                Case strModuleName
                    iPara.Style = "Heading 1"
                Case strLessonName
                    iPara.Style = "Heading 2"
                Case strLGPTitle
                    iPara.Style = strHeading3
            End Select
        Next

    End Sub


#End Region

#Region "Form controls"
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        'Bring up a help form
        'I'll create the form and display it here
        Dim frmHelpC As New frmHelp

        frmHelpC.Text = My.Resources.Help_WithConversion

        frmHelpC.RichTextBox1.Text = My.Resources.frmConvert_Help

        ' Show is modeless, so each click opens another help window.
        frmHelpC.Show()

    End Sub

#End Region

End Class
