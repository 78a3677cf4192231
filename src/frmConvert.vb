Imports Microsoft.Office.Interop.Word
Imports w = Microsoft.Office.Interop.Word
Imports c = DrateVel.Common
Public Class frmConvert
    Private doc As Document
    Private rng As Range

    Private Sub frmConvert_Load(sender As Object, e As EventArgs) Handles Me.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
    End Sub

    Private Sub Button_Run_Click(sender As Object, e As EventArgs) Handles Button_Run.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue

        doc = wApp.ActiveDocument
        ' The flag is written to the document before any change, so it is present even if a later
        ' step fails.
        setDocVar("LGPconversion", True, doc)

        RunSteps(doc)

        Beep()

        MsgText.Text = My.Resources.cMsg_ActionSuccessful
        ' The form is TopMost, so it is hidden first to keep it from covering the reattached
        ' add-in and the closing message box.
        Me.Hide()

        'This may be run while LGP is up or while it is currently installed but not slowed
        Call Start.AttachLGPro(True)

        Utils.GoHome()

        MsgBox(My.Resources.cMsg_ActionSuccessful, vbOKCancel, ThisAddIn.LGPVersion)

        Me.Close()
    End Sub

    ''' <summary>
    ''' The listed steps, on target. The eLearning import runs them too, on its copy of the guide.
    ''' </summary>
    Friend Sub RunSteps(target As Document)
        doc = target

        If CheckBox_Cover.Checked Then RemoveCover()

        RemoveHF()

        RemoveBreaks()

        ConvertTextBoxes()

        RemoveTOC()

        RemoveColumns()

        ConvertShapes()

        ConvertTables()

        ConvertStyles()
    End Sub

    ''' <summary>
    ''' The cover is the first section when there are several, otherwise the first page.
    ''' </summary>
    Private Sub RemoveCover()
        If doc.Sections.Count > 1 Then
            doc.Sections(1).Range.Delete()
        Else
            rng = doc.GoTo(What:=WdGoToItem.wdGoToPage, Which:=WdGoToDirection.wdGoToAbsolute, Count:=2)
            rng.SetRange(doc.Content.Start, rng.Start)
            rng.Delete()
        End If
    End Sub

    ''' <summary>
    ''' Text boxes float over the page, so each one's text, which ends with its own paragraph mark,
    ''' goes into the body ahead of the paragraph it is anchored to, and the box itself is removed.
    ''' Counting down keeps the indexes of the boxes still to do.
    ''' </summary>
    Private Sub ConvertTextBoxes()
        MsgText.Text = Label_Textbox.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        Dim shp As Shape
        For i As Integer = doc.Shapes.Count To 1 Step -1
            shp = doc.Shapes(i)
            If shp.Type = Microsoft.Office.Core.MsoShapeType.msoTextBox Then
                If shp.TextFrame.HasText Then
                    rng = shp.Anchor.Paragraphs(1).Range
                    rng.Collapse(WdCollapseDirection.wdCollapseStart)
                    rng.FormattedText = shp.TextFrame.TextRange.FormattedText
                End If
                shp.Delete()
            End If
        Next
    End Sub

    Private Sub ConvertShapes()
        MsgText.Text = Label_Shapes.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        ' A shape that Word cannot place in line stays floating, and the rest are still converted.
        On Error Resume Next

        For i As Integer = doc.Shapes.Count To 1 Step -1
            doc.Shapes(i).ConvertToInlineShape()
        Next
    End Sub

    ''' <summary>
    ''' The LGP style conversion maps the heading and name styles it knows; the other Word styles
    ''' map here, and any style that is not a product style becomes LGP Text.
    ''' </summary>
    Private Sub ConvertStyles()
        MsgText.Text = Label_Styles.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        ' A foreign document holds none of the product's styles, so they come from the product
        ' template before any paragraph takes one.
        doc.CopyStylesFromTemplate(ThisAddIn.UserTemplates & ThisAddIn.ProductTemplate)
        PerformLGPStyleConversion(doc)

        Dim styName As String
        For Each para As Paragraph In doc.Paragraphs
            styName = CType(para.Style, Style).NameLocal
            Select Case styName
                Case "Title"
                    para.Style = "LGP Program Name"
                Case "Heading 3"
                    para.Style = "LGP Title"
                Case "List Bullet"
                    para.Style = "LGP Bullet 1"
                Case "List Bullet 2", "List Bullet 3", "List Bullet 4", "List Bullet 5"
                    para.Style = "LGP Bullet " & styName.Substring(12)
                Case "List Number"
                    para.Style = "LGP Number 1"
                Case "List Number 2", "List Number 3", "List Number 4", "List Number 5"
                    para.Style = "LGP Number " & styName.Substring(12)
                Case "Caption", "Endnote Text", "Footnote Text"
                    If Not CheckBox_Caption.Checked Then para.Style = "LGP Text"
                Case Else
                    If Not (styName.StartsWith("LGP ") Or styName.StartsWith("zLGP")) Then para.Style = "LGP Text"
            End Select
        Next
    End Sub

    Private Sub RemoveTOC()
        MsgText.Text = Label_TOC.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()


        ' Any failure while deleting a contents table is ignored and the remaining steps still
        ' run.
        On Error Resume Next

        If doc.TablesOfContents.Count > 0 Then
            For i As Integer = doc.TablesOfContents.Count To 1 Step -1
                doc.TablesOfContents.Item(i).Range.Delete()
            Next
        End If

    End Sub
    Private Sub RemoveHF()
        MsgText.Text = Label_HF.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        For Each section As Section In doc.Sections
            ' Every section carries its own first-page, primary and even-page headers and footers,
            ' so each one is cleared separately.
            For Each head As HeaderFooter In section.Headers
                head.Range.Delete()
            Next
            For Each foot As HeaderFooter In section.Footers
                foot.Range.Delete()
            Next
        Next

    End Sub
    Private Sub RemoveBreaks()
        MsgText.Text = Label_Breaks.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        wApp.Selection.Find.ClearFormatting()
        wApp.Selection.Find.Replacement.ClearFormatting()

        Dim MvArray() As String
        ' Word find codes: ^b section break, ^m manual page break, ^n column break.
        MvArray = Split("^b,^m,^n", ",")
        ' A Byte counter caps this list at 256 entries.
        For j As Byte = LBound(MvArray) To UBound(MvArray)
            With wApp.Selection.Find
                .Text = MvArray(j)
                .Replacement.Text = ""
            End With
            wApp.Selection.Find.Execute(Replace:=WdReplace.wdReplaceAll)
        Next

    End Sub
    Private Sub RemoveColumns()
        MsgText.Text = Label_Columns.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        'Close special panes including Footnote.
        If wApp.ActiveWindow.View.SplitSpecial <> WdSpecialPane.wdPaneNone Then
            ' Pane 2 is taken to be the open special pane.
            wApp.ActiveWindow.Panes(2).Close()
        End If
        'If not in Print Layout view then set view to Print Layout view.
        If wApp.ActiveWindow.ActivePane.View.Type <> WdViewType.wdPrintView Then
            wApp.ActiveWindow.ActivePane.View.Type = WdViewType.wdPrintView
        End If

        ' Selecting all content applies the one-column setting to every section at once.
        doc.Content.Select()
        With wApp.Selection.PageSetup.TextColumns
            .SetCount(1)
            'the following commands are variables that are set to deliberately remove column settings that may have otherwise been set
            .EvenlySpaced = True
            .LineBetween = False
        End With
        wApp.Selection.Collapse(WdCollapseDirection.wdCollapseStart)
    End Sub
    Private Sub ConvertTables()
        MsgText.Text = Label_Tables.Text
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()

        rng = doc.Content
        On Error Resume Next

        ' A table that fails to convert is skipped without a message.
        For i As Integer = rng.Tables.Count To 1 Step -1
            rng.Tables.Item(i).ConvertToText(WdTableFieldSeparator.wdSeparateByParagraphs)
        Next
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim n As New frmHelp
        n.Text = My.Resources.Help_WithConversion
        n.RichTextBox1.Text = My.Resources.frmConvert_Help
        n.Show()

    End Sub


End Class
