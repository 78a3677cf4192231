''' <summary>
''' Collects one or more lessons into LsArray, with lCnt pointing at the row being edited. Each
''' check of AddLesson_Yes cleans up the fields, saves them into row lCnt, resets the fields to
''' placeholder text and moves lCnt on. OK cleans up and saves the current fields into row lCnt and
''' then closes with DialogResult.OK, so rows 0 through lCnt hold the entered lessons. The No option
''' only updates the messages.
''' </summary>
Public Class frmNewLesson
    ''' <summary>
    ''' Columns are 0 name, 1 objective, 2 hour, 3 minute; row indexes run 0 to 99.
    ''' </summary>
    Public LsArray(99, 3) As String
    Public lCnt As Integer = 0

    Private Sub frmNewLesson_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
        Lesson_Name.ForeColor = Color.MediumBlue
        Lesson_Objective.ForeColor = Color.MediumBlue
        Lesson_Hour.ForeColor = Color.MediumBlue
        Lesson_Minute.ForeColor = Color.MediumBlue
        If ThisAddIn.uPrefMLAssist = True Then
            GroupBox2.Enabled = True
        Else
            GroupBox2.Enabled = False
        End If
        ' Starts every load at row 0, so rows left from an earlier use are overwritten.
        lCnt = 0
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' In VB a String compared with Nothing is also true for "", so a blank name or a
        ' placeholder such as "{Next Lesson Name}" is saved as "New Lesson".
        If Lesson_Name.Text = Nothing Or Lesson_Name.Text.Contains("Name}") Then Lesson_Name.Text = "New Lesson"
        If Lesson_Objective.Text = "{Lesson Objective}" Then Lesson_Objective.Text = ""

        ' Non-numeric text such as the "hh" placeholder is stored as an empty string.
        If Not IsNumeric(Lesson_Hour.Text) Then Lesson_Hour.Text = ""
        If Not IsNumeric(Lesson_Minute.Text) Then Lesson_Minute.Text = ""

        ' After two Yes clicks lCnt is 2, so OK stores the third lesson in row 2.
        LsArray(lCnt, 0) = Lesson_Name.Text
        LsArray(lCnt, 1) = Lesson_Objective.Text
        LsArray(lCnt, 2) = Lesson_Hour.Text
        LsArray(lCnt, 3) = Lesson_Minute.Text

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        Dim newHelpWin As New frmHelp
        With newHelpWin
            .Text = My.Resources.rLbl_pDoc_Group8 + " ... " + My.Resources.mod_ModuleLesson_NewLessonName
            .RichTextBox1.Text = My.Resources.frmNewLesson_Help
            .Show()
        End With
    End Sub

    Private Sub Lesson_Name_DoubleClick(sender As Object, e As EventArgs) Handles Lesson_Name.DoubleClick
        Lesson_Name.Text = ""
    End Sub
    Private Sub Lesson_Objective_DoubleClick(sender As Object, e As EventArgs) Handles Lesson_Objective.DoubleClick
        Lesson_Objective.Text = ""
    End Sub
    Private Sub Lesson_Hour_DoubleClick(sender As Object, e As EventArgs) Handles Lesson_Hour.DoubleClick
        Lesson_Hour.Text = ""
    End Sub
    Private Sub Lesson_Minute_DoubleClick(sender As Object, e As EventArgs) Handles Lesson_Minute.DoubleClick
        Lesson_Minute.Text = ""
    End Sub

    ''' <summary>
    ''' Unchecking at the end raises this event again, but the Checked test skips it, so the option
    ''' can be chosen again for each further lesson.
    ''' </summary>
    Private Sub AddLesson_Yes_CheckedChanged(sender As Object, e As EventArgs) Handles AddLesson_Yes.CheckedChanged
        If AddLesson_Yes.Checked = True Then
            MsgText.Text = My.Resources.cMsg_ForHelp
            If Lesson_Name.Text = Nothing Or Lesson_Name.Text.Contains("Name}") Then Lesson_Name.Text = "New Lesson"
            If Lesson_Objective.Text = "{Lesson Objective}" Then Lesson_Objective.Text = ""
            If Not IsNumeric(Lesson_Hour.Text) Then Lesson_Hour.Text = ""
            If Not IsNumeric(Lesson_Minute.Text) Then Lesson_Minute.Text = ""

            LsArray(lCnt, 0) = Lesson_Name.Text
            LsArray(lCnt, 1) = Lesson_Objective.Text
            LsArray(lCnt, 2) = Lesson_Hour.Text
            LsArray(lCnt, 3) = Lesson_Minute.Text

            Lesson_Name.Text = "{Next Lesson Name}"
            Lesson_Objective.Text = "{Lesson Objective}"
            Lesson_Hour.Text = "hh"
            Lesson_Minute.Text = "mm"

            lCnt = lCnt + 1
            ' For example, after the first save lCnt is 1 and the label reads "Adding 2 Lessons",
            ' which counts the lesson now being entered.
            NbrAdding.Text = "Adding " + (lCnt + 1).ToString + " Lessons"
            AddLesson_Yes.Checked = False
        End If
    End Sub
    Private Sub AddLesson_No_CheckedChanged(sender As Object, e As EventArgs) Handles AddLesson_No.CheckedChanged
        If AddLesson_No.Checked = True Then
            Dim msgLesson As String
            ' The count label is refreshed only while the name is blank or still a placeholder.
            If Lesson_Name.Text = Nothing Or Lesson_Name.Text.Contains("Name}") Then
                If lCnt = 0 Then msgLesson = "lesson" Else msgLesson = "lessons"
                NbrAdding.Text = "Adding " + (lCnt + 1).ToString + " " + msgLesson
            End If
            If lCnt = 0 Then msgLesson = "lesson" Else msgLesson = "lessons"
            ' The count includes the lesson in the fields, which OK will still save.
            MsgText.Text = "Click OK to add the module and " + (lCnt + 1).ToString + " " + msgLesson + " to your guidebook."
            Beep()
        End If
    End Sub
End Class
