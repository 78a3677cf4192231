''' <summary>
''' Collects a new module name plus one or more lessons and stores each lesson as a row of LsArray.
''' lCnt marks the row being edited. Choosing AddLesson_Yes saves the current fields into that row,
''' resets the inputs to placeholders and advances lCnt. OK saves the fields still on screen into
''' row lCnt and closes with DialogResult.OK, so the caller finds lessons in rows 0 through lCnt.
''' AddLesson_No only updates the counts shown to the user.
''' </summary>
Public Class frmNewModule
    Dim NewModName As String
    ''' <summary>
    ''' Rows 0 to 99 hold lessons, and the columns are name, objective, hours and minutes, kept as
    ''' text.
    ''' </summary>
    Public LsArray(99, 3) As String
    Public lCnt As Integer = 0

    Private Sub frmNewModule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
        Module_Name.ForeColor = Color.MediumBlue
        Lesson_Name.ForeColor = Color.MediumBlue
        Lesson_Objective.ForeColor = Color.MediumBlue
        Lesson_Hour.ForeColor = Color.MediumBlue
        Lesson_Minute.ForeColor = Color.MediumBlue

        ' The lesson-adding controls in GroupBox2 are usable only when this preference is on.
        If ThisAddIn.uPrefMLAssist = True Then
            GroupBox2.Enabled = True
        Else
            GroupBox2.Enabled = False
        End If

        lCnt = 0
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Empty names and placeholders such as "{Next Lesson Name}" become "New Lesson". The same
        ' rules as in AddLesson_Yes_CheckedChanged apply, so every stored row is normalised alike.
        If Lesson_Name.Text = Nothing Or Lesson_Name.Text.Contains("Name}") Then
            Lesson_Name.Text = "New Lesson"
        End If

        Module_Name.Enabled = True

        If Lesson_Objective.Text = "{Lesson Objective}" Then
            Lesson_Objective.Text = ""
        End If

        ' IsNumeric rejects the "hh" and "mm" placeholders, so untouched time fields are stored as
        ' empty strings.
        If Not IsNumeric(Lesson_Hour.Text) Then
            Lesson_Hour.Text = ""
        End If

        If Not IsNumeric(Lesson_Minute.Text) Then
            Lesson_Minute.Text = ""
        End If

        ' Stores the lesson still on screen as the final row, without advancing lCnt.
        LsArray(lCnt, 0) = Lesson_Name.Text
        LsArray(lCnt, 1) = Lesson_Objective.Text
        LsArray(lCnt, 2) = Lesson_Hour.Text
        LsArray(lCnt, 3) = Lesson_Minute.Text


        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        Dim fHelp = New frmHelp()
        fHelp.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.mod_ModuleLesson_NewModuleName
        fHelp.RichTextBox1.Text = My.Resources.frmNewModule_Help
        fHelp.Show()
    End Sub

    Private Sub Module_Name_DoubleClick(sender As Object, e As EventArgs) Handles Module_Name.DoubleClick
        Module_Name.Text = ""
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

    Private Sub AddLesson_Yes_CheckedChanged(sender As Object, e As EventArgs) Handles AddLesson_Yes.CheckedChanged
        If AddLesson_Yes.Checked = True Then

            MsgText.Text = My.Resources.cMsg_ForHelp

            ' Remembers the module name at the first add and locks the field, so the name stays
            ' fixed while lessons are added. OK unlocks it again.
            If Module_Name.Text <> NewModName Then
                NewModName = Module_Name.Text
                Module_Name.Enabled = False
            End If

            If Lesson_Name.Text = Nothing Or Lesson_Name.Text.Contains("Name}") Then
                Lesson_Name.Text = "New Lesson"
            End If

            If Lesson_Objective.Text = "{Lesson Objective}" Then
                Lesson_Objective.Text = ""
            End If

            If Not IsNumeric(Lesson_Hour.Text) Then
                Lesson_Hour.Text = ""
            End If

            If Not IsNumeric(Lesson_Minute.Text) Then
                Lesson_Minute.Text = ""
            End If

            LsArray(lCnt, 0) = Lesson_Name.Text
            LsArray(lCnt, 1) = Lesson_Objective.Text
            LsArray(lCnt, 2) = Lesson_Hour.Text
            LsArray(lCnt, 3) = Lesson_Minute.Text
            Label_Lesson.Text = "Enter the next lesson name."
            Lesson_Name.Text = "{Next Lesson Name}"
            Lesson_Objective.Text = "{Lesson Objective}"
            Lesson_Hour.Text = "hh"
            Lesson_Minute.Text = "mm"
            ' For example, after two adds lCnt is 2 and the text reads "Adding 3 Lessons", because
            ' the fields on screen count as the next lesson.
            lCnt = lCnt + 1
            NbrAdding.Text = "Adding " & (lCnt + 1).ToString & " Lessons"
            ' Unchecking lets the same option fire again for the next lesson. The handler
            ' re-enters here, but its Checked guard makes that call do nothing.
            AddLesson_Yes.Checked = False
        End If

    End Sub

    Private Sub AddLesson_No_CheckedChanged(sender As Object, e As EventArgs) Handles AddLesson_No.CheckedChanged
        If AddLesson_No.Checked = True Then
            Dim newworksWord As String
            If Lesson_Name.Text = Nothing Or Lesson_Name.Text.Contains("Name}") Then
                ' Chooses between singular and plural. lCnt = 0 means only the lesson on screen
                ' will be added.
                If lCnt = 0 Then
                    newworksWord = "lesson"
                Else
                    newworksWord = "lessons"
                End If
                NbrAdding.Text = "Adding " & (lCnt + 1).ToString & " " & newworksWord
            End If
            If lCnt = 0 Then
                newworksWord = "lesson"
            Else
                newworksWord = "lessons"
            End If
            ' For example, with lCnt = 1 the message reads "Click OK to add the module and 2
            ' lessons to your guidebook."
            MsgText.Text = "Click OK to add the module and " & (lCnt + 1).ToString & " " & newworksWord & " to your guidebook."
            Beep()
        End If
    End Sub

End Class
