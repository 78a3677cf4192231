' Plans the timing of a course held in the active Word document and writes it back as an agenda or
' as audit data. Load reads module and lesson minutes through RecordModuleLessonTimes into
' ModLessonTimeArray and builds a course, module and lesson tree. Refresh turns the two time
' pickers into minutes per day, has StoreTimingDataLocally lay every lesson onto consecutive days
' in local_MLTimeArray, then colours the tree one colour per day. The agenda button always
' refreshes first, so the written times match the pickers, and the audit button sets bAudit and
' clicks the agenda button. MinPerDay, sDate, TimeUsed and instTime are form fields shared by both
' scheduling passes, so each pass resets sDate, TimeUsed and instTime before use.
Imports Microsoft.Office.Interop

Public Class frmTiming

    ''' <summary>
    ''' Total course length split into whole hours and leftover minutes by StoreTimingDataLocally.
    ''' </summary>
    Dim courseHours As Integer
    Dim courseMinutes As Integer
    ''' <summary>
    ''' Days needed for the course, rounded up, with at least one day.
    ''' </summary>
    Dim DaysRequired As Long
    ''' <summary>
    ''' Minutes between the start and end pickers' times, set by Refresh; every scheduling step
    ''' divides or compares by it, so it must be positive before StoreTimingDataLocally runs.
    ''' </summary>
    Dim MinPerDay As Long
    Dim TotalMinutes As Long
    ''' <summary>
    ''' Module count: set on load from RecordModuleLessonTimes, then replaced by the ModuleCount
    ''' document variable whenever that is numeric.
    ''' </summary>
    Dim ModNumber As Integer
    Dim LesNumber As Integer
    ''' <summary>
    ''' Set only by the audit button and cleared by the agenda handler, so one audit click writes
    ''' audit data once.
    ''' </summary>
    Dim bAudit As Boolean
    ''' <summary>
    ''' Per lesson, indexed from 1 by module and lesson: (A, B, 0, 0, 0) holds its minutes, (A, B,
    ''' 0, 1, 0) its start and (A, B, 0, 1, 1) its end, all kept as strings and parsed back with
    ''' CDate.
    ''' </summary>
    Dim local_MLTimeArray(1000, 1000, 0, 1, 1) As String
    Dim DayTiming(0, 0, 0, 0) As String

    Dim str As String
    Dim str2 As String

    ''' <summary>
    ''' Minutes of the current day already taken by placed lessons.
    ''' </summary>
    Dim TimeUsed As Integer

    Dim doc As Word.Document

    ''' <summary>
    ''' Start moment of the day being filled; it moves forward by 24 hours each time a day is used
    ''' up.
    ''' </summary>
    Dim sDate As Date
    ''' <summary>
    ''' Minutes of the current lesson still to be placed.
    ''' </summary>
    Dim instTime As Integer
    ''' <summary>
    ''' True only for the refresh started by Load, so that refresh skips the success message and
    ''' beep; each Refresh path that ends normally clears it.
    ''' </summary>
    Dim UponLoad As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Load and the agenda button are wired here, while Refresh and Audit use Handles clauses.
        AddHandler Load, AddressOf frmTiming_Load
        AddHandler Button_Agenda.Click, AddressOf Button_Agenda_Click
    End Sub

    Private Sub frmTiming_Load(sender As Object, e As EventArgs)
        Dim modNode As Windows.Forms.TreeNode
        Dim lesCount As Integer

        MsgText.Text = My.Resources.cMsg_ForHelp
        ' The document is captured once, so every later read and write goes to it even if another
        ' document becomes active.
        doc = wApp.ActiveDocument

        ' The course is named by the program name on the cover, and the course ID is the one the
        ' new guide stored.
        TextBox_CourseName.Text = doc.Name
        ' Only paragraphs of the first section are searched, and the first one with that style
        ' wins; if none has it the file name stays.
        For Each para As Word.Paragraph In doc.Sections(1).Range.Paragraphs
            If CType(para.Style, Word.Style).NameLocal = "LGP Program Name" Then
                ' TrimEnd strips the paragraph mark (13), the table cell mark (7) and spaces from
                ' the range text.
                TextBox_CourseName.Text = CStr(para.Range.Text).TrimEnd(ChrW(13), ChrW(7), " "c)
                Exit For
            End If
        Next
        TextBox_CourseID.Text = getDocVar("LGPCourseID", doc)

        ' Modules, lessons and their minutes as the document holds them now.
        ModNumber = RecordModuleLessonTimes(doc)
        ' Slot (0, 0, 0) holds the course total; (A, 0, 1) is read as a module's label, (A, B, 1)
        ' as a lesson's label and (A, B, 0) as its minutes.
        TotalMinutes = CLng(ModLessonTimeArray(0, 0, 0))
        TreeView2.Nodes.Clear()
        TreeView2.Nodes.Add(TextBox_CourseName.Text)
        For A As Integer = 1 To ModNumber
            modNode = TreeView2.Nodes(0).Nodes.Add(ModLessonTimeArray(A, 0, 1))
            ' The lesson count comes from the document variable, not from the array, so the tree
            ' shows as many lessons as that variable says.
            lesCount = CInt(getDocVar("Module" & A & "NumberOfLessons", doc))
            For B As Integer = 1 To lesCount
                modNode.Nodes.Add(ModLessonTimeArray(A, B, 1) & " (" & ModLessonTimeArray(A, B, 0) & " " & My.Resources.cMsg_minutes & ")")
            Next B
        Next A
        TreeView2.ExpandAll()

        ' The first refresh colours the days without its success message.
        UponLoad = True
        Button_Refresh_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Writes the agenda: the start and end time of every lesson, by module, into the Training at
    ''' a Glance table once the user agrees. Opened for audit (bAudit), it writes the audit data
    ''' instead: the day settings and every lesson's minutes, start and end, as AUDIT document
    ''' variables.
    ''' </summary>
    Private Sub Button_Agenda_Click(sender As Object, e As EventArgs)
        Dim lesCount As Integer

        ' The times follow the day settings on screen.
        Button_Refresh_Click(sender, e)
        ' Refresh leaves MinPerDay at zero or below when the end time is not after the start, and
        ' then nothing is written.
        If MinPerDay <= 0 Then Exit Sub

        If bAudit Then
            ' Cleared before writing so the next plain agenda click fills the table instead.
            bAudit = False
            setDocVar("AUDIT_Date", CStr(Now), doc)
            setDocVar("AUDIT_DayStart", DateTimePicker1.Value.ToShortTimeString, doc)
            setDocVar("AUDIT_DayEnd", DateTimePicker2.Value.ToShortTimeString, doc)
            setDocVar("AUDIT_Days", TextBox_Days.Text, doc)
            setDocVar("AUDIT_Minutes", CStr(TotalMinutes), doc)
            If TextBox_CourseID.Text <> "" Then setDocVar("LDTCourseID", TextBox_CourseID.Text, doc)
            For A As Integer = 1 To ModNumber
                lesCount = CInt(getDocVar("Module" & A & "NumberOfLessons", doc))
                For B As Integer = 1 To lesCount
                    ' Each value is "lesson name;minutes;start;end", with start and end as the
                    ' date strings StoreTimingDataLocally produced.
                    setDocVar("AUDIT_M" & A & "L" & B, ModLessonTimeArray(A, B, 1) & ";" & local_MLTimeArray(A, B, 0, 0, 0) & ";" &
                              local_MLTimeArray(A, B, 0, 1, 0) & ";" & local_MLTimeArray(A, B, 0, 1, 1), doc)
                Next B
            Next A
            MsgText.Text = My.Resources.cMsg_ActionSuccessful
            Exit Sub
        End If

        If Not doc.Bookmarks.Exists("TrainingAtAGlance") Then
            MsgBox(My.Resources.mod_GoTo_NoTAG, MsgBoxStyle.Exclamation, My.Resources.cMsg_ProgramTiming)
            Exit Sub
        End If
        If MsgBox(My.Resources.frmTiming_TAG_Message, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Resources.cMsg_ProgramTiming) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The heading row stays; a row per module and a row per lesson with its times follow it.
        FillTrainingAtAGlance(doc, ModNumber, Function(A, B) CDate(local_MLTimeArray(A, B, 0, 1, 0)).ToShortTimeString & " - " &
                                                             CDate(local_MLTimeArray(A, B, 0, 1, 1)).ToShortTimeString)
        MsgText.Text = My.Resources.TAG_Msg
        MsgText.ForeColor = System.Drawing.Color.Blue
    End Sub

    ''' <summary>
    ''' Places each lesson onto days of MinPerDay minutes starting at the start picker's value,
    ''' filling local_MLTimeArray; returns True on success and False after showing an error, and
    ''' callers must ensure MinPerDay is positive.
    ''' </summary>
    Private Function StoreTimingDataLocally() As Boolean

        Dim A As Integer
        Dim B As Integer

        Dim varString As String

        instTime = 0
        TimeUsed = 0
        sDate = DateTimePicker1.Value

        ' Any runtime error jumps to L4, leaving the array partly filled and the result False.
        On Error GoTo L4

        TotalMinutes = ModLessonTimeArray(0, 0, 0)
        ' Rounds days up: 1000 minutes at 510 per day truncates 1.96 to 1, and since 1 × 510 <
        ' 1000 it becomes 2; a zero total still gives 1 day.
        DaysRequired = Decimal.Truncate(TotalMinutes / MinPerDay)     '\ MinPerDay
        If DaysRequired = 0 Then DaysRequired = 1
        If (DaysRequired * MinPerDay) < TotalMinutes Then DaysRequired += 1
        TextBox_Days.Text = DaysRequired
        ' Example: 135 minutes gives 2 hours 15 minutes; totals of 60 or less stay as minutes, so
        ' 60 gives 0 hours and 60 minutes.
        If TotalMinutes > 60 Then
            courseMinutes = TotalMinutes
            courseHours = Decimal.Truncate(courseMinutes / 60)
            courseMinutes = courseMinutes - (courseHours * 60)
        Else
            courseHours = 0
            courseMinutes = TotalMinutes
        End If

        'Checklloaded error by providing this:
        varString = "ModuleCount"
        varString = getDocVar(varString, doc)
        If IsNumeric(varString) Then ModNumber = CInt(varString)

        For A = 1 To ModNumber
            varString = "Module" & CStr(A) & "NumberOfLessons"
            varString = getDocVar(varString, doc)
            ' If a module's count is not numeric, LesNumber keeps the previous module's count.
            If IsNumeric(varString) Then LesNumber = CInt(varString)
            For B = 1 To LesNumber
                instTime = CInt(ModLessonTimeArray(A, B, 0))
                local_MLTimeArray(A, B, 0, 0, 0) = CStr(instTime)
                ' A lesson starts where the current day's used minutes end: sDate plus TimeUsed.
                If TimeUsed > 0 Then
                    local_MLTimeArray(A, B, 0, 1, 0) = CStr(sDate.AddMinutes(TimeUsed))
                Else
                    local_MLTimeArray(A, B, 0, 1, 0) = CStr(sDate)
                End If
                ' Lesson starting at the beginning of a day: it fits and ends within the day,
                ' fills the day exactly and moves on to the next, or runs over several days.
                If TimeUsed = 0 Then
                    If instTime < MinPerDay Then
                        TimeUsed = instTime
                        local_MLTimeArray(A, B, 0, 1, 1) = CDate(sDate.AddMinutes(TimeUsed))
                    ElseIf instTime = MinPerDay Then
                        TimeUsed = instTime
                        local_MLTimeArray(A, B, 0, 1, 1) = CDate(sDate.AddMinutes(TimeUsed))
                        TimeUsed = 0
                        sDate = sDate.AddHours(24)
                    Else
                        ' Example at 510 per day: a 600-minute lesson takes 510 here, moves to the
                        ' next day with 90 left, then ends 90 minutes after that day's start with
                        ' TimeUsed 90.
                        Do While instTime <> 0
                            If instTime > (MinPerDay - TimeUsed) Then
                                instTime = CInt(instTime - (MinPerDay - TimeUsed))
                                sDate = sDate.AddHours(24)
                                TimeUsed = 0
                            ElseIf instTime = (MinPerDay - TimeUsed) Then
                                instTime = CInt(instTime - (MinPerDay - TimeUsed))
                                local_MLTimeArray(A, B, 0, 1, 1) = CDate(sDate.AddMinutes(CInt(MinPerDay)))
                                sDate = sDate.AddHours(24)
                                TimeUsed = 0
                            Else
                                local_MLTimeArray(A, B, 0, 1, 1) = CDate(sDate.AddMinutes(CInt(instTime)))
                                TimeUsed += instTime
                                instTime = 0
                            End If
                        Loop
                    End If
                ElseIf instTime < (MinPerDay - TimeUsed) Then
                    TimeUsed += instTime
                    local_MLTimeArray(A, B, 0, 1, 1) = CDate(sDate.AddMinutes(TimeUsed))
                ElseIf instTime = (MinPerDay - TimeUsed) Then
                    TimeUsed += instTime
                    local_MLTimeArray(A, B, 0, 1, 1) = CDate(sDate.AddMinutes(TimeUsed))
                    sDate = sDate.AddHours(24)
                    TimeUsed = 0
                Else
                    Do While instTime <> 0
                        If TimeUsed = MinPerDay Then
                            instTime = CInt(instTime - (TimeUsed))
                        Else
                            instTime = CInt(instTime - (MinPerDay - TimeUsed))
                        End If
                        sDate = sDate.AddHours(24)
                        TimeUsed = 0
                        If instTime <> 0 Then
                            ' More than a whole day is still left, so TimeUsed is set to MinPerDay
                            ' and the next pass through the loop takes off a full day.
                            If instTime > MinPerDay Then
                                TimeUsed = CInt(MinPerDay)
                            ElseIf instTime = MinPerDay Then
                                instTime = 0
                                local_MLTimeArray(A, B, 0, 1, 1) = CStr(sDate.AddMinutes(CInt(MinPerDay)))
                                TimeUsed = 0
                                sDate = sDate.AddHours(24)
                            Else
                                local_MLTimeArray(A, B, 0, 1, 1) = CStr(sDate.AddMinutes(CInt(instTime)))
                                TimeUsed += instTime
                                instTime = 0
                            End If
                        End If
                    Loop
                End If
            Next B
        Next A

        StoreTimingDataLocally = True
        Exit Function
L4:
        ' The error text goes to a message box and Err is cleared, so the function returns its
        ' default False.
        MsgBox("Error Store Timing Data" & Chr(13) & Err.Description, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        Err.Clear()

    End Function

    ''' <summary>
    ''' Recomputes MinPerDay and days from the pickers, reschedules every lesson, then marks lesson
    ''' and module nodes with one colour per day; node Checked serves as the "already coloured" mark
    ''' during the walk.
    ''' </summary>
    Private Sub Button_Refresh_Click(sender As Object, e As EventArgs) Handles Button_Refresh.Click

        Dim chkDone As Boolean
        Dim ReadyToCheck As Boolean

        Dim Node1 As Windows.Forms.TreeNode
        Dim Node2 As Windows.Forms.TreeNode
        Dim Node3 As Windows.Forms.TreeNode


        Dim TColour As Drawing.Color
        Dim wcolors As Integer
        Dim weeks As Integer
        Dim wMoment As Date
        Dim wMomentEnd As Date

        Dim WStart As String
        Dim [Wend] As String
        Dim DaySpan As TimeSpan

        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = System.Drawing.Color.Blue

        Try

            'Clear forecolor of tree nodes
            For Each Node1 In Me.TreeView2.Nodes
                Node1.Checked = False
                Node1.ForeColor = Color.Black
                If Node1.Nodes.Count > 0 Then
                    For A As Integer = 0 To (Node1.Nodes.Count - 1)
                        Node1.Nodes(A).Checked = False
                        Node1.Nodes(A).ForeColor = Color.Black
                        If Node1.Nodes(A).Nodes.Count > 0 Then
                            For B As Integer = 0 To (Node1.Nodes(A).Nodes.Count - 1)
                                Node1.Nodes(A).Nodes(B).Checked = False
                                Node1.Nodes(A).Nodes(B).ForeColor = Color.Black
                            Next B
                        End If
                    Next A
                End If
            Next Node1

            'Get daily hours available
            DaySpan = DateTimePicker2.Value.TimeOfDay - DateTimePicker1.Value.TimeOfDay
            ' Example: 08:30 to 17:00 gives 8 h 30 min = 510 minutes. An end time before or at the
            ' start leaves no minutes in a day and stops here.
            MinPerDay = (DaySpan.Hours * 60) + DaySpan.Minutes
            sDate = DateTimePicker1.Value
            If MinPerDay <= 0 Then
                MsgText.Text = My.Resources.cMsg_InvalidSelection
                Beep()
                MsgText.ForeColor = System.Drawing.Color.Red
                Exit Sub
            End If

            ' Same round-up as in StoreTimingDataLocally, shown before scheduling runs.
            DaysRequired = Decimal.Truncate(TotalMinutes / MinPerDay)     '\ MinPerDay
            If DaysRequired = 0 Then DaysRequired = 1
            If (DaysRequired * MinPerDay) < TotalMinutes Then DaysRequired += 1
            TextBox_Days.Text = DaysRequired

            ' The result is not checked; after a failure the tree is coloured from whatever the
            ' array holds.
            StoreTimingDataLocally()

            ' The whole course fits in one day, so every node gets the first day's colour.
            If ModLessonTimeArray(0, 0, 0) <= MinPerDay Then
                For Each Node1 In Me.TreeView2.Nodes
                    Node1.Checked = True
                    Node1.ForeColor = Color.Blue
                    If Node1.Nodes.Count > 0 Then
                        For A As Integer = 0 To (Node1.Nodes.Count - 1)
                            Node1.Nodes(A).Checked = True
                            Node1.Nodes(A).ForeColor = Color.Blue
                            If Node1.Nodes(A).Nodes.Count > 0 Then
                                For B As Integer = 0 To (Node1.Nodes(A).Nodes.Count - 1)
                                    Node1.Nodes(A).Nodes(B).Checked = True
                                    Node1.Nodes(A).Nodes(B).ForeColor = Color.Blue
                                Next B
                            End If
                        Next A
                    End If
                Next Node1
                If UponLoad Then
                    UponLoad = False
                    Exit Sub
                End If
                MsgText.Text = My.Resources.cMsg_ActionSuccessful
                MsgText.ForeColor = System.Drawing.Color.Blue
                Beep()
                Exit Sub
            End If

            TColour = Color.Blue
            weeks = 0
            Node1 = Me.TreeView2.Nodes(0)
            ' A course without modules has nothing to colour.
            If Node1.Nodes.Count = 0 Then
                If UponLoad Then
                    UponLoad = False
                    Exit Sub
                End If
                MsgText.Text = My.Resources.cMsg_ActionSuccessful
                MsgText.ForeColor = System.Drawing.Color.Blue
                Beep()
                Exit Sub
            End If

            ' wcolors cycles 1 to 5 over Blue, Green, OrangeRed, Magenta and DarkCyan, one step
            ' per day; weeks goes up on each step and is shown as the result.
            wcolors = 1
            wMoment = DateTimePicker1.Value
            wMomentEnd = DateTimePicker2.Value
            Dim wMomentEndT As Date = DateTimePicker2.Value
            sDate = wMoment
            wMomentEndT = wMomentEnd
            TimeUsed = 0
            instTime = 0

            Dim wCurrent As Date = Date.Now
            ' WStart and Wend are fixed-width "yy" plus three-digit day-of-year keys, so comparing
            ' them as strings orders dates within the same two-digit year.
            WStart = CStr(wCurrent.ToString("yy") & wCurrent.DayOfYear.ToString("000"))
            [Wend] = CStr(wCurrent.ToString("yy") & wCurrent.DayOfYear.ToString("000"))
            ' One pass walks every unchecked module; a jump to noMoreMinutes moves to the next day
            ' and restarts the walk from the first module, skipping nodes already checked.
            Do Until chkDone
                For ctMod As Integer = 0 To (Node1.Nodes.Count - 1)
                    Node2 = Node1.Nodes(ctMod)
                    If Node2.Checked = False Then
                        If Node2.Nodes.Count > 0 Then
                            For ctLes As Integer = 0 To (Node2.Nodes.Count - 1)
                                Node3 = Node2.Nodes(ctLes)
                                If Node3.Checked = True Then
                                Else
                                    If Node3.Checked = False Then
                                        instTime = CInt(local_MLTimeArray((ctMod + 1), (ctLes + 1), 0, 0, 0))
                                        wMoment = CDate(local_MLTimeArray((ctMod + 1), (ctLes + 1), 0, 1, 0))
                                        wMomentEnd = CDate(local_MLTimeArray((ctMod + 1), (ctLes + 1), 0, 1, 1))
                                        ' Lesson starts and ends on the same date, on the weekday
                                        ' of the day being coloured: it takes the current colour;
                                        ' if it fills a whole day, the walk moves to the next day.
                                        If ((wMoment.ToShortDateString = wMomentEnd.ToShortDateString) And (sDate.DayOfWeek = wMoment.DayOfWeek)) Then
                                            Node3.Checked = True
                                            Node3.ForeColor = TColour
                                            If instTime = MinPerDay Then
                                                GoTo noMoreMinutes
                                            End If
                                            GoTo noMoreMinutes2
                                        End If
                                        ' Lesson ending on a later day than the current one: each
                                        ' pass removes the minutes from the lesson's start to the
                                        ' current day's end, moves to the next day and colour, and
                                        ' stops once the lesson ends on the current day.
                                        Do While instTime > 0
                                            [Wend] = CStr(sDate.ToString("yy") & sDate.DayOfYear.ToString("000"))
                                            WStart = CStr(wMomentEnd.ToString("yy") & wMomentEnd.DayOfYear.ToString("000"))
                                            If WStart > [Wend] Then
                                                ' Example: start 16:00 and current day end 17:00
                                                ' take 60 minutes off the lesson.
                                                instTime = CInt(instTime - (wMomentEndT.Subtract(wMoment)).TotalMinutes)
                                                sDate = sDate.AddHours(24)
                                                wMomentEndT = wMomentEndT.AddHours(24)
                                                wMoment = sDate
                                                TimeUsed = 0
                                                wcolors += 1
                                                Select Case wcolors
                                                    Case 2
                                                        TColour = Color.Green
                                                        weeks = weeks + 1
                                                    Case 3
                                                        TColour = Color.OrangeRed
                                                        weeks = weeks + 1
                                                    Case 4
                                                        TColour = Color.Magenta
                                                        weeks = weeks + 1
                                                    Case 5
                                                        TColour = Color.DarkCyan
                                                        weeks = weeks + 1
                                                    Case Else
                                                        TColour = Color.Blue
                                                        wcolors = 1
                                                        weeks = weeks + 1
                                                End Select
                                                Node3.Checked = True
                                                Node3.ForeColor = TColour
                                            Else
                                                Node3.Checked = True
                                                Node3.ForeColor = TColour
                                                TimeUsed = CInt(instTime)
                                                instTime = 0
                                            End If
                                        Loop
noMoreMinutes2:
                                    End If
                                End If
                            Next
                            ' Once its lessons are scanned, the module node takes the colour
                            ' current at that point.
                            ReadyToCheck = True
                        End If
                        If Node2.Checked = False And ReadyToCheck = True Then
                            Node2.Checked = True
                            Node2.ForeColor = TColour
                            ReadyToCheck = False
                        End If
                    End If
                Next
                ' The pass reached the last module, so the loop ends after the day step below,
                ' which still counts one more step in weeks.
                chkDone = True
noMoreMinutes:
                wcolors += 1
                TimeUsed = 0
                sDate = sDate.AddHours(24)
                wMomentEndT = wMomentEndT.AddHours(24)
                Select Case wcolors
                    Case 2
                        TColour = Color.Green
                        weeks = weeks + 1
                    Case 3
                        TColour = Color.OrangeRed
                        weeks = weeks + 1
                    Case 4
                        TColour = Color.Magenta
                        weeks = weeks + 1
                    Case 5
                        TColour = Color.DarkCyan
                        weeks = weeks + 1
                    Case Else
                        TColour = Color.Blue
                        wcolors = 1
                        weeks = weeks + 1
                End Select
            Loop

            TextBox_Days.Text = weeks
            ' The course node's colour follows weeks in a repeat of five colours; counts above 20
            ' fall back to Blue.
            Select Case weeks
                Case 1, 6, 11, 16
                    Me.TreeView2.Nodes(0).ForeColor = Color.Blue
                Case 2, 7, 12, 17
                    Me.TreeView2.Nodes(0).ForeColor = Color.Green
                Case 3, 8, 13, 18
                    Me.TreeView2.Nodes(0).ForeColor = Color.OrangeRed
                Case 4, 9, 14, 19
                    Me.TreeView2.Nodes(0).ForeColor = Color.Magenta
                Case 5, 10, 15, 20
                    Me.TreeView2.Nodes(0).ForeColor = Color.DarkCyan
                Case Else
                    Me.TreeView2.Nodes(0).ForeColor = Color.Blue
            End Select

            If UponLoad Then
                UponLoad = False
                Exit Sub
            End If
            MsgText.Text = My.Resources.cMsg_ActionSuccessful
            MsgText.ForeColor = System.Drawing.Color.Blue
            Beep()

        Catch ex As Exception
            ' UponLoad is not cleared on this path.
            MsgBox("Err: Agenda Refresh" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try

    End Sub

    Private Sub Button_Audit_Click(sender As Object, e As EventArgs) Handles Button_Audit.Click
        ' The agenda handler sees the flag and writes the AUDIT variables instead of the Training
        ' at a Glance table.
        bAudit = True
        Button_Agenda.PerformClick()
    End Sub

End Class
