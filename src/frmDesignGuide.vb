' A dialog for choosing a course outline template. Option buttons D1 to D5 read fixed template
' files and D6 reads a text file picked by the user; each fills two parallel text boxes,
' StructureBox with module and lesson names and LO_Box with one matching value per row. Row n of
' one box belongs to row n of the other: left-aligned rows are modules and rows indented with
' spaces are lessons. OK checks that alignment and copies the rows into the shared dtOutline and
' dtObj arrays along with their counts and the chosen source, while Cancel puts a two-row default
' there instead. Save writes the boxes back in the same pipe-separated format the loaders read, so
' a saved file can be reopened through D6.
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core
Imports System.Reflection
Imports System.IO
Imports Microsoft.Office.Tools.Word
Imports Microsoft.Office.Tools
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports System.Windows.Forms

Public Class frmDesignGuide
    ''' <summary>
    ''' Which source last filled the boxes: 1 to 5 for D1 to D5, 99 for a file picked through D6,
    ''' and 0 before any load; OK hands it on as dtSelected.
    ''' </summary>
    Dim sSelected As Integer
    ''' <summary>
    ''' Loop counter shared by Load and OK; Save declares its own local x.
    ''' </summary>
    Dim x As Integer
    ''' <summary>
    ''' Scratch holder for the row being converted in OK.
    ''' </summary>
    Dim strName As String


    ''' <summary>
    ''' Resets the shared outline state before any template is shown, then checks D3 so that its
    ''' handler fills the boxes with the third template as the starting outline.
    ''' </summary>
    Private Sub frmDesignGuide_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        StructureBox.ForeColor = Color.MediumBlue
        LO_Box.ForeColor = Color.MediumBlue

        '
        ' Load some defaults and startup values
        '
        dtSelected = 0
        dtMLCnt = 0
        dtOBCnt = 0
        x = 0
        ' Rows 0 to 1499, columns 0 to 5, are emptied in both arrays, so no values from an earlier
        ' use of the dialog remain outside the rows that OK fills.
        Do Until x > 1499
            dtObj(x, 0) = ""
            dtObj(x, 1) = ""
            dtObj(x, 2) = ""
            dtObj(x, 3) = ""
            dtObj(x, 4) = ""
            dtObj(x, 5) = ""

            x += 1
        Loop

        x = 0
        Do Until x > 1499
            dtOutline(x, 0) = ""
            dtOutline(x, 1) = ""
            dtOutline(x, 2) = ""
            dtOutline(x, 3) = ""
            dtOutline(x, 4) = ""
            dtOutline(x, 5) = ""

            x += 1
        Loop

        D3_Button.Checked = True
        OK_Button.Focus()

    End Sub

    ''' <summary>
    ''' Runs the checks in order and stops at the first failure with a red message and a beep; only
    ''' when every check passes are the boxes copied into the shared arrays and the dialog closed
    ''' with DialogResult.OK.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue

        ' An empty box has no lines at all, so this also rejects an empty outline.
        If Not StructureBox.Lines.Count >= 2 Then
            MsgText.Text = "The design template outline must have at least 1 module and 1 lesson."
            MsgText.ForeColor = Color.Red
            Beep()
            Exit Sub
        End If

        ' Only a leading space is caught here; an empty first row passes this test and is left to
        ' the per-row check below.
        If Strings.Left(StructureBox.Lines(0), 1) = " " Then
            MsgText.Text = "The design template outline must start with a left aligned module name."
            MsgText.ForeColor = Color.Red
            Beep()
            Exit Sub
        End If

        ' Rows pair by index, so both boxes need the same number of lines before the per-row check
        ' can read LO_Box.Lines(x).
        If StructureBox.Lines.Count <> LO_Box.Lines.Count Then
            MsgText.Text = "The outlines do to not match. There are more lines in one versus the other."
            MsgText.ForeColor = Color.Red
            Beep()
            Exit Sub
        End If

        x = 0
        Do Until x > StructureBox.Lines.Count - 1
            ' Each row must be a lesson in both boxes (leading space) or a module in both (first
            ' character above space). For example, "    Welcome" beside "15" is rejected because
            ' the time lacks the lesson indent, and an empty row is neither.
            If Not (Strings.Left(StructureBox.Lines(x), 1) = " " And Strings.Left(LO_Box.Lines(x), 1) = " ") Then
                If Not (Strings.Left(StructureBox.Lines(x), 1) > " " And Strings.Left(LO_Box.Lines(x), 1) > " ") Then
                    MsgText.Text = "Module and Lesson formatting does not match between outlines. Problem is at line: " & x + 1
                    MsgText.ForeColor = Color.Red
                    Beep()
                    Exit Sub
                End If
            End If
            x += 1
        Loop

        ' From here the boxes are known to be aligned and every row has a first character, which
        ' the Asc(strName(0)) tests below rely on.
        dtSelected = sSelected
        dtMLCnt = StructureBox.Lines.Count
        dtOBCnt = LO_Box.Lines.Count

        If dtMLCnt > 0 Then
            x = 0
            Do Until x > StructureBox.Lines.Count - 1
                strName = StructureBox.Lines(x)
                ' Asc above 32 is the same module test as the > " " check: a first character above
                ' space. The name is stored trimmed, with "M" in column 1 for a module and an
                ' empty marker for a lesson.
                If Asc(strName(0)) > 32 Then
                    strName = Trim(strName)
                    dtOutline(x, 0) = strName
                    dtOutline(x, 1) = "M"
                Else
                    strName = Trim(strName)
                    dtOutline(x, 0) = strName
                    dtOutline(x, 1) = ""
                End If
                x += 1
            Loop
        End If

        If dtOBCnt > 0 Then
            x = 0
            Do Until x > LO_Box.Lines.Count - 1
                strName = LO_Box.Lines(x)
                ' In LO_Box a module row holds its goal; text starting with "{Module Goal" is
                ' stored as empty, so "{Module Goal here}" becomes "".
                If Asc(strName(0)) > 32 Then
                    strName = Trim(strName)
                    If strName.StartsWith("{Module Goal") Then strName = ""
                    dtObj(x, 0) = strName
                    dtObj(x, 1) = "M"
                Else
                    strName = Trim(strName)
                    ' A lesson row must hold a number; anything else is stored as 0, so "    abc"
                    ' becomes "0" while "    15" becomes "15".
                    If Not IsNumeric(strName) Then strName = 0
                    dtObj(x, 0) = strName
                    dtObj(x, 1) = ""
                End If
                x += 1
            Loop
        End If
        ' Set only on OK, never on Cancel.
        dtFirstLoad = True
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves a minimal outline of one module row and one lesson row in the shared arrays, with the
    ''' lesson value 0 and the source 0, and sets both counts to 2 to match those rows.
    ''' </summary>
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        dtOutline(0, 0) = "New Model"
        dtOutline(0, 1) = "M"
        dtObj(0, 0) = ""
        dtObj(0, 1) = "M"
        dtOutline(1, 0) = "New Lesson"
        dtOutline(1, 1) = ""
        dtObj(1, 0) = 0
        dtObj(1, 1) = ""
        dtSelected = 0
        dtMLCnt = 2
        dtOBCnt = 2
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the same help window as the Help button, without blocking this form, with a title
    ''' built from two resource strings.
    ''' </summary>
    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""

        Dim frmD As New frmHelp
        frmD.Text = My.Resources.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.Resources.frmDesignGuide_Name
        frmD.RichTextBox1.Text = My.Resources.Resources.frmDesignGuide_Help
        frmD.Show()
    End Sub

    ''' <summary>
    ''' Fills both boxes from the first template file. Each line is split at "|" into a name and a
    ''' value. A line whose first two characters are numeric is a module, with those two characters
    ''' stripped; any other line becomes a lesson indented by four spaces in both boxes. For example
    ''' "01Getting Started|Goal" gives "Getting Started" beside "Goal", and "Welcome|15" gives "
    ''' Welcome" beside "    15".
    ''' </summary>
    Private Sub D1_Button_CheckedChanged(sender As Object, e As EventArgs) Handles D1_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        ' The boxes are cleared on every change, including when this button is being unchecked;
        ' only the checked button reads its file.
        StructureBox.Text = ""
        LO_Box.Text = ""

        If D1_Button.Checked = True Then
            '
            ' read the file ... Basic Manual
            '
            Dim FileNum As Integer = FreeFile()
            ' The path joins the interface folder with the template file name held on ThisAddIn.
            FileOpen(FileNum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD01a, OpenMode.Input)
            Do Until EOF(FileNum)
                Dim line As String = LineInput(FileNum)
                Dim s() As String = Split(line, "|")
                If IsNumeric(Strings.Left(s(0), 2)) Then
                    s(0) = Strings.Right(s(0), Len(s(0)) - 2)
                    ' Only the very first module is appended without a leading line break. A lesson as
                    ' the file's first line would leave an empty first row, which OK then cannot
                    ' pass.
                    If StructureBox.Text = Nothing Then
                        StructureBox.AppendText(s(0))
                        LO_Box.AppendText(s(1))
                    Else
                        StructureBox.AppendText(vbCrLf & s(0))
                        LO_Box.AppendText(vbCrLf & s(1))
                    End If
                Else
                    StructureBox.AppendText(vbCrLf & "    " & s(0))
                    LO_Box.AppendText(vbCrLf & "    " & s(1))
                End If
            Loop
            FileClose(FileNum)
            ' Recorded so that OK can pass the source on as dtSelected.
            sSelected = 1
        End If
    End Sub

    ''' <summary>
    ''' Same loading as D1_Button_CheckedChanged, but from the second template file, recording 2.
    ''' </summary>
    Private Sub D2_Button_CheckedChanged(sender As Object, e As EventArgs) Handles D2_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        StructureBox.Text = ""
        LO_Box.Text = ""

        If D2_Button.Checked = True Then
            '
            ' read the file
            '
            Dim FileNum As Integer = FreeFile()
            FileOpen(FileNum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD02a, OpenMode.Input)
            Do Until EOF(FileNum)
                Dim line As String = LineInput(FileNum)
                Dim s() As String = Split(line, "|")
                If IsNumeric(Strings.Left(s(0), 2)) Then
                    s(0) = Strings.Right(s(0), Len(s(0)) - 2)
                    If StructureBox.Text = Nothing Then
                        StructureBox.AppendText(s(0))
                        LO_Box.AppendText(s(1))
                    Else
                        StructureBox.AppendText(vbCrLf & s(0))
                        LO_Box.AppendText(vbCrLf & s(1))
                    End If
                Else
                    StructureBox.AppendText(vbCrLf & "    " & s(0))
                    LO_Box.AppendText(vbCrLf & "    " & s(1))
                End If
            Loop
            FileClose(FileNum)
            sSelected = 2
        End If
    End Sub

    ''' <summary>
    ''' Same loading as D1_Button_CheckedChanged, but from the third template file, recording 3;
    ''' Load checks this button, so this is the outline shown first.
    ''' </summary>
    Private Sub D3_Button_CheckedChanged(sender As Object, e As EventArgs) Handles D3_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        StructureBox.Text = ""
        LO_Box.Text = ""

        If D3_Button.Checked = True Then
            '
            ' read the file
            '
            Dim FileNum As Integer = FreeFile()
            FileOpen(FileNum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD03a, OpenMode.Input)
            Do Until EOF(FileNum)
                Dim line As String = LineInput(FileNum)
                Dim s() As String = Split(line, "|")
                If IsNumeric(Strings.Left(s(0), 2)) Then
                    s(0) = Strings.Right(s(0), Len(s(0)) - 2)
                    If StructureBox.Text = Nothing Then
                        StructureBox.AppendText(s(0))
                        LO_Box.AppendText(s(1))
                    Else
                        StructureBox.AppendText(vbCrLf & s(0))
                        LO_Box.AppendText(vbCrLf & s(1))
                    End If
                Else
                    StructureBox.AppendText(vbCrLf & "    " & s(0))
                    LO_Box.AppendText(vbCrLf & "    " & s(1))
                End If
            Loop
            FileClose(FileNum)
            sSelected = 3
        End If
    End Sub

    ''' <summary>
    ''' Same loading as D1_Button_CheckedChanged, but from the fourth template file, recording 4.
    ''' </summary>
    Private Sub D4_Button_CheckedChanged(sender As Object, e As EventArgs) Handles D4_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        StructureBox.Text = ""
        LO_Box.Text = ""

        If D4_Button.Checked = True Then
            '
            ' read the file
            '
            Dim FileNum As Integer = FreeFile()
            FileOpen(FileNum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD04a, OpenMode.Input)
            Do Until EOF(FileNum)
                Dim line As String = LineInput(FileNum)
                Dim s() As String = Split(line, "|")
                If IsNumeric(Strings.Left(s(0), 2)) Then
                    s(0) = Strings.Right(s(0), Len(s(0)) - 2)
                    If StructureBox.Text = Nothing Then
                        StructureBox.AppendText(s(0))
                        LO_Box.AppendText(s(1))
                    Else
                        StructureBox.AppendText(vbCrLf & s(0))
                        LO_Box.AppendText(vbCrLf & s(1))
                    End If
                Else
                    StructureBox.AppendText(vbCrLf & "    " & s(0))
                    LO_Box.AppendText(vbCrLf & "    " & s(1))
                End If
            Loop
            FileClose(FileNum)
            sSelected = 4
        End If
    End Sub

    ''' <summary>
    ''' Same loading as D1_Button_CheckedChanged, but from the fifth template file, recording 5.
    ''' </summary>
    Private Sub D5_Button_CheckedChanged(sender As Object, e As EventArgs) Handles D5_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        StructureBox.Text = ""
        LO_Box.Text = ""

        If D5_Button.Checked = True Then
            '
            ' read the file
            '
            Dim FileNum As Integer = FreeFile()
            FileOpen(FileNum, ThisAddIn.LGPUserInterface & ThisAddIn.LGPTD05a, OpenMode.Input)
            Do Until EOF(FileNum)
                Dim line As String = LineInput(FileNum)
                Dim s() As String = Split(line, "|")
                If IsNumeric(Strings.Left(s(0), 2)) Then
                    s(0) = Strings.Right(s(0), Len(s(0)) - 2)
                    If StructureBox.Text = Nothing Then
                        StructureBox.AppendText(s(0))
                        LO_Box.AppendText(s(1))
                    Else
                        StructureBox.AppendText(vbCrLf & s(0))
                        LO_Box.AppendText(vbCrLf & s(1))
                    End If
                Else
                    StructureBox.AppendText(vbCrLf & "    " & s(0))
                    LO_Box.AppendText(vbCrLf & "    " & s(1))
                End If
            Loop
            FileClose(FileNum)
            sSelected = 5
        End If
    End Sub

    ''' <summary>
    ''' Same line format as D1 to D5, but read from a text file the user picks in Word's file
    ''' picker, which opens in the MY subfolder where Save writes custom templates.
    ''' </summary>
    Private Sub D6_Button_CheckedChanged(sender As Object, e As EventArgs) Handles D6_Button.CheckedChanged
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""
        StructureBox.Text = ""
        LO_Box.Text = ""

        If D6_Button.Checked = True Then
            '
            ' read the file selected by the user and put its contents inthe structurebox
            '
            Dim myFileDialog As Microsoft.Office.Core.FileDialog
            myFileDialog = wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)
            With myFileDialog
                .Title = "Select Your Custom Design Template"
                .InitialFileName = ThisAddIn.LGPUserInterface & "MY\"
                .Filters.Clear()
                .AllowMultiSelect = False   ' Only allow user to select one file
                .Filters.Add("Text Files", "*.txt", 1)
                ' On cancel the boxes stay empty, since they were cleared above, and sSelected
                ' keeps its previous value.
                If Not .Show() Then ' FileDialog window was canceled
                    Me.TopMost = True
                    myFileDialog.Filters.Clear()
                    Exit Sub
                End If
            End With
            ' The filter added here is removed after a pick as well as on cancel, and the form is
            ' put back on top.
            myFileDialog.Filters.Clear()
            Me.TopMost = True

            '
            ' At this point the user has selected a valid file
            '
            Dim FileNum As Integer = FreeFile()
            Dim s() As String
            ' SelectedItems is a 1-based Office collection, and only one item can be selected.
            FileOpen(FileNum, myFileDialog.SelectedItems(1), OpenMode.Input)
            Do Until EOF(FileNum)
                Dim line As String = LineInput(FileNum)
                ' A blank line is skipped, and a line without a "|" gets an empty second field.
                If line = "" Then Continue Do
                s = Split(line, "|")
                If UBound(s) < 1 Then s = Split(line & "|", "|")
                If IsNumeric(Strings.Left(s(0), 2)) Then
                    s(0) = Strings.Right(s(0), Len(s(0)) - 2)
                    If StructureBox.Text = Nothing Then
                        StructureBox.AppendText(s(0))
                        LO_Box.AppendText(s(1))
                    Else
                        StructureBox.AppendText(vbCrLf & s(0))
                        LO_Box.AppendText(vbCrLf & s(1))
                    End If
                Else
                    StructureBox.AppendText(vbCrLf & "    " & s(0))
                    LO_Box.AppendText(vbCrLf & "    " & s(1))
                End If
            Loop
            FileClose(FileNum)
            sSelected = 99 ' this is a custom value
            myFileDialog = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Extends the selection from its current start to the start of the next line, so the rest of
    ''' the row and its line break are selected; on the last row GetFirstCharIndexFromLine returns
    ''' -1 and the text length is used instead. For example, in "Ab" &amp; vbCrLf &amp; "15" with
    ''' the start at 1, the next line begins at 4 and three characters are selected.
    ''' </summary>
    Private Sub LO_Box_DoubleClick(sender As Object, e As EventArgs) Handles LO_Box.DoubleClick

        Dim startIndex As Long = LO_Box.SelectionStart
        Dim lineNumber As Long = LO_Box.GetLineFromCharIndex(startIndex)
        Dim endLine As Long = LO_Box.GetFirstCharIndexFromLine(lineNumber + 1)
        If endLine < 0 Then
            endLine = LO_Box.Text.Length
        End If
        LO_Box.SelectionStart = startIndex
        LO_Box.SelectionLength = CInt(endLine - startIndex)
    End Sub

    ''' <summary>
    ''' Same row selection as LO_Box_DoubleClick, applied to the names box.
    ''' </summary>
    Private Sub StructureBox_DoubleClick(sender As Object, e As EventArgs) Handles StructureBox.DoubleClick
        Dim startIndex As Long = StructureBox.SelectionStart
        Dim lineNumber As Long = StructureBox.GetLineFromCharIndex(startIndex)
        Dim endLine As Long = StructureBox.GetFirstCharIndexFromLine(lineNumber + 1)
        If endLine < 0 Then
            endLine = StructureBox.Text.Length
        End If
        StructureBox.SelectionStart = startIndex
        StructureBox.SelectionLength = CInt(endLine - startIndex)
    End Sub

    ''' <summary>
    ''' Shows the dialog's help text in a separate frmHelp window without blocking this form.
    ''' </summary>
    Private Sub Help_Click(sender As Object, e As EventArgs) Handles Help_Button.Click
        MsgText.ForeColor = Color.Blue
        MsgText.Text = ""

        Dim frmD As New frmHelp
        frmD.Text = My.Resources.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.Resources.frmDesignGuide_Name
        frmD.RichTextBox1.Text = My.Resources.Resources.frmDesignGuide_Help
        frmD.Show()

    End Sub

    ''' <summary>
    ''' Asks for a file name, creates that file in the MY subfolder by copying the collection's
    ''' empty work file, then writes the current outline rows into it in the format the loaders
    ''' read.
    ''' </summary>
    Private Sub LGProSave_Click(sender As Object, e As EventArgs) Handles LGProSave.Click

        Dim sText As String = Nothing
        Dim oText As String = Nothing
        Dim lText As String = Nothing

        '
        ' Get the .txt file used to initialize the table
        '
        Dim uCollFile As String
        ' The collection folder comes from the active document's CustomTemplate variable, or from
        ' the preference setting when that variable is empty.
        uCollFile = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If uCollFile = Nothing Then uCollFile = ThisAddIn.uPrefCollectionFile

        Dim tMasterFile As String
        tMasterFile = ThisAddIn.LGPMasters & uCollFile & "\TemplateDesign_EmptyWorkFile.txt"

        Dim validFileName As Boolean
        Dim FileName As String
        Dim FinalFileName As String
        Dim writer As StreamWriter
        ' Each outline row is written with its goal, so both boxes need the same number of lines.
        ' OK's checks report boxes that differ and stop there, before OK takes the outline.
        If StructureBox.Lines.Count <> LO_Box.Lines.Count Then OK_Button.PerformClick() : Exit Sub
        validFileName = False
        FileName = Nothing
        MsgText.Text = "Saving a Customized Templated"
        MsgText.ForeColor = Color.Blue
        ' Repeats until a name is accepted. InputBox returns an empty string on Cancel, which
        ' compares equal to Nothing, so Cancel or an empty entry ends Save without writing; a name
        ' without ".txt" gets it appended, so "Course" becomes "Course.txt".
        Do Until validFileName = True
            ' The form is taken off top-most while the input box and message box are shown, and is
            ' set back on every exit path below.
            Me.TopMost = False
            FileName = InputBox("Give the custom template a unique file name.", "Custom Guidebook Design Template")
            If FileName = Nothing Then Me.TopMost = True : Exit Sub
            If Not FileName.EndsWith(".txt") Then FileName &= ".txt"
            If System.IO.File.Exists(ThisAddIn.LGPUserInterface & "MY\" & FileName) Then
                ' Answering No asks for another name; Yes copies the work file over the existing
                ' one.
                If MsgBox(FileName & vbCr & "Already exists." & vbCr & "Do you want to overwrite it?", vbYesNo, ThisAddIn.LGPVersion) = vbNo Then
                Else
                    Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(tMasterFile, ThisAddIn.LGPUserInterface & "MY\" & FileName, True)
                    validFileName = True
                End If
            Else
                Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(tMasterFile, ThisAddIn.LGPUserInterface & "MY\" & FileName)
                validFileName = True
            End If
        Loop
        FinalFileName = ThisAddIn.LGPUserInterface & "MY\" & FileName
        ' A StreamWriter opened on an existing path replaces its content, so the file ends up
        ' holding only the rows written below.
        writer = New StreamWriter(FinalFileName)

        Dim x As Integer
        x = 0

        Do Until x > StructureBox.Lines.Count - 1
            sText = StructureBox.Lines(x)
            oText = LO_Box.Lines(x)
            ' Module rows are written untrimmed, with a two-digit prefix taken from the row
            ' number, so a module on the third row is written as "03Module Name|Goal"; the loaders
            ' test and strip those two characters.
            If Strings.Left(sText, 1) > " " Then
                lText = Format(x + 1, "00")
                writer.WriteLine(lText & sText & "|" & oText)
            ElseIf sText <> "" Then
                ' Lesson rows are written trimmed and without a prefix; the loader adds the
                ' four-space indent back. For example, "    Welcome" with "    15" is written as
                ' "Welcome|15". An empty row is not written.
                sText = Trim(sText)
                oText = Trim(oText)
                writer.WriteLine(sText & "|" & oText)
            End If
            x += 1
        Loop
        ' The file is closed before the success message is shown.
        writer.Close()
        Me.TopMost = True
        MsgText.Text = "Custom template: " & FileName & " created."
        MsgText.ForeColor = Color.Blue
        MsgBox(My.Resources.Resources.cMsg_ActionSuccessful)

    End Sub
End Class
