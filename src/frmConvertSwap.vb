''' <summary>
''' A Word add-in dialog that changes a table row's block type by swapping the style of the row's
''' first cell from one style to another. On load it fills both style lists from a style list file
''' and preselects a scope from the current Word selection. Run applies the swap to the chosen scope
''' and records in MadeChanges that something changed. Close reads that flag and asks before
''' quitting, while Update Icons hides the form, calls AttachLGPro(True) and then closes.
''' </summary>
Public Class frmConvertSwap

    ''' <summary>
    ''' Form-level working values that both Load and Run overwrite, so neither keeps any meaning
    ''' between calls.
    ''' </summary>
    Dim rng As Microsoft.Office.Interop.Word.Range
    Dim sty As Microsoft.Office.Interop.Word.Style
    ''' <summary>
    ''' Set by Run whenever a cell's style is replaced and never cleared afterwards, so Close keeps
    ''' prompting once any swap has happened.
    ''' </summary>
    Private MadeChanges As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler Button_Run.Click, AddressOf Button_Run_Click
    End Sub

    Private Sub frmConvertSwap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp

        ' Any error from reading the file or querying Word jumps to NoStyles, which falls back to
        ' the whole-document scope.
        On Error GoTo NoStyles

        Dim iconSizes() As String = System.IO.File.ReadAllLines(ThisAddIn.LGPUserInterface & ThisAddIn.LGPBlockIconImage)
        For Each IconSizeName As String In iconSizes
            ' Section headers and the listed icon entries are skipped. Every other line adds the
            ' text before its first "=" to both lists, so "Name=x" adds "Name". A line with no "="
            ' is added whole.
            If IconSizeName.Contains("[Content Blocks]") = True _
                Or IconSizeName.Contains("zLGPIconPurpose") = True _
                Or IconSizeName.Contains("zLGPIconTime") = True _
                Or IconSizeName.Contains("zLGPIconProcess") = True _
                Or IconSizeName.Contains("zLGPIconMaterials") = True _
                Or IconSizeName.Contains("zLGPIconBreak") = True Then
            Else
                Dim iconNameSplit() As String = IconSizeName.Split("=")
                Me.ComboBox_Find.Items.Add(iconNameSplit(0))
                Me.ComboBox_Replace.Items.Add(iconNameSplit(0))
            End If
        Next

        If Common.wApp.Selection.Information(Microsoft.Office.Interop.Word.WdInformation.wdWithInTable) Then
            If wApp.Selection.Range.Start = Common.wApp.Selection.Range.End Then
                ' there is only a cursor

                If wApp.Selection.Range.InRange(wApp.Selection.Rows.Item(1).Cells.Item(1).Range) = False Then
                    GoTo ExitSub
                End If
                sty = Common.wApp.Selection.Range.Style

                ' See if we can find it
                For i = 0 To Me.ComboBox_Find.Items.Count - 1
                    ' The lookup matches the style's local name. If nothing matches, the loop ends
                    ' and control falls through to ExitSub without choosing a scope.
                    If Me.ComboBox_Find.Items.Item(i) = sty.NameLocal Then
                        ComboBox_Find.SelectedIndex = i
                        Me.ComboBox_Replace.Focus()
                        Me.RadioButton_ThisOne.Checked = True
                        GoTo ExitSub
                    End If
                Next
            Else
                ' this selection has ranges
                If wApp.Selection.Range.Cells.Count = 1 Then
                    If wApp.Selection.Range.InRange(wApp.Selection.Rows.Item(1).Cells.Item(1).Range) = False Then
                        GoTo ExitSub
                    End If
                    sty = Common.wApp.Selection.Range.Style

                    ' See if we can find it
                    For i = 0 To Me.ComboBox_Find.Items.Count - 1
                        If Me.ComboBox_Find.Items.Item(i) = sty.NameLocal Then
                            ComboBox_Find.SelectedIndex = i
                            Me.ComboBox_Replace.Focus()
                            Me.RadioButton_ThisOne.Checked = True
                            GoTo ExitSub
                        End If
                    Next
                Else
                    If wApp.Selection.Range.Start = Common.wApp.Selection.Range.End Then
                        GoTo ExitSub
                    End If
                    Me.RadioButton_Selective.Checked = True
                    Me.ComboBox_Find.Select()
                    GoTo ExitSub
                End If
            End If
        Else
            ' this selection has ranges
            If wApp.Selection.Range.Start <> Common.wApp.Selection.Range.End Then
                Me.RadioButton_Selective.Checked = True
                Me.ComboBox_Find.Select()
                GoTo ExitSub
            Else
                Me.RadioButton_All.Checked = True
                Me.ComboBox_Find.Select()
                GoTo ExitSub
            End If
        End If
ExitSub:
        Exit Sub
' Reached only through On Error, so the list may be partly filled or empty.
NoStyles:
        Me.RadioButton_All.Checked = True
        Me.ComboBox_Find.Select()

    End Sub

    Private Sub Button_Run_Click(sender As Object, e As EventArgs)
        ' Both lists need a chosen item, otherwise the form beeps and shows a message in red.
        If ComboBox_Find.SelectedIndex < 0 Or ComboBox_Replace.SelectedIndex < 0 Then
            Beep()
            MsgText.ForeColor = Color.Red
            MsgText.Text = My.Resources.frmSync_NothingSelected
            Exit Sub
        End If

        ' The scope is the block at the cursor, the selection, or the whole document.
        If RadioButton_ThisOne.Checked Then
            ' This One covers only the first row of the selection.
            rng = wApp.Selection.Rows(1).Range
        ElseIf RadioButton_Selective.Checked Then
            rng = wApp.Selection.Range
        Else
            rng = wApp.ActiveDocument.Content
        End If

        ' A block's type is the style of its first cell, so each row of the scope that starts
        ' with the Find style gets the Replace style there.
        For Each tbl As Microsoft.Office.Interop.Word.Table In rng.Tables
            For Each tblRow As Microsoft.Office.Interop.Word.Row In tbl.Rows
                ' rng.Tables returns whole tables, so this overlap test limits changes to rows
                ' that intersect the scope. For a scope of 100–200, a row spanning 180–250 is
                ' changed, but a row spanning 200–260 is not, because 200 < 200 is false.
                If tblRow.Range.Start < rng.End And tblRow.Range.End > rng.Start Then
                    sty = tblRow.Cells(1).Range.Style
                    ' Both sides are compared as names: the cell's local style name and the Find
                    ' text.
                    If sty.NameLocal = ComboBox_Find.Text Then
                        tblRow.Cells(1).Range.Style = ComboBox_Replace.Text
                        MadeChanges = True
                    End If
                End If
            Next
        Next

        ' The success message appears even when no row matched.
        MsgText.ForeColor = Color.Blue
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
    End Sub

    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        If MadeChanges = True Then
            ' Yes closes the form. No and Cancel both skip Close and leave the dialog open.
            Select Case MsgBox("You made style name changes. Do you want to quit before updating the icon images?", MsgBoxStyle.YesNoCancel, ThisAddIn.LGPVersion)
                Case MsgBoxResult.No
                    GoTo AllDone
                Case MsgBoxResult.Cancel
                    GoTo AllDone
            End Select
        End If
        Me.Close()
AllDone:
    End Sub

    Private Sub Button_UpdateIcons_Click(sender As Object, e As EventArgs) Handles Button_UpdateIcons.Click
        ' The form is hidden while AttachLGPro runs and is closed only after that call returns.
        Me.Hide()
        AttachLGPro(True)
        Me.Close()
    End Sub

End Class
