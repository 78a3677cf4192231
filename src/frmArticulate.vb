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
            For Each iToc As Word.TableOfContents In iDoc.TablesOfContents
                iToc.Range.Delete()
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
