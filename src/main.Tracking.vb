Partial Public Class main

#Region "tracking"

    ''' <summary>
    ''' A seat with a student in class today: not an empty desk, not absent, not hidden.
    ''' </summary>
    Public Function StudentPresent(ss As Integer) As Boolean
        Return DtStudStr(SelectedClass).Rows(ss)(1) <> "empty" And DtStudInt(SelectedClass).Rows(ss)(1) = 0 And DtStudInt(SelectedClass).Rows(ss)(12) = 0
    End Function

    ''' <summary>
    ''' Fills the toolbar's student menu for one norm (a DtPoints column) with the students in
    ''' class, each with that norm's count; exits (8) use CmsExit, the others CmsDeduct.
    ''' </summary>
    Private Sub RepopulateCmsDeduct(ruleColumn As Integer)
        Dim cms As ContextMenuStrip = CmsDeduct
        If ruleColumn = 8 Then cms = CmsExit
        cms.Items.Clear()
        For ss As Integer = 0 To 39
            If StudentPresent(ss) Then
                Dim tmi As New ToolStripMenuItem(CStr(DtStudStr(SelectedClass).Rows(ss)(1) & " (" & DtPoints(SelectedClass).Rows(ss)(ruleColumn) & ")")) With {.Tag = ss}
                AddHandler tmi.Click, AddressOf TmiDeductStudent_Click
                cms.Items.Add(tmi)
            End If
        Next
    End Sub

    Private Sub TmiDeductStudent_Click(sender As Object, e As EventArgs)
        selectedSeat = sender.Tag
        If SelectedRule = 8 Then
            SignOutIn()
        Else
            TrackRule(SelectedRule)
        End If
    End Sub

    ''' <summary>
    ''' The DtRules row of a norm: exit, cell, food and talking follow their toolbar icon's level;
    ''' custom norms 28 to 32 and tardy 33 are rows 18 to 23.
    ''' </summary>
    Public Function NormRow(rule As Integer) As Integer
        Select Case rule
            Case 8 : Return DtClassesInt.Rows(SelectedClass)(35)
            Case 11 : Return 3 + DtClassesInt.Rows(SelectedClass)(32)
            Case 14 : Return 6 + DtClassesInt.Rows(SelectedClass)(33)
            Case 19 : Return 9 + DtClassesInt.Rows(SelectedClass)(34)
            Case 24 : Return 13
            Case 17 : Return 14
            Case 18 : Return 15
            Case 20 : Return 16
            Case 21 : Return 17
            Case Else : Return rule - 10
        End Select
    End Function

    ''' <summary>
    ''' Records one norm (a DtPoints column) against selectedSeat: the count, the norm's points
    ''' (a gold star adds them), today's counters, a ban day for cell/food when auto-ban is on, a
    ''' line in the incident log, and the consequence prompt once today's incidents reach the
    ''' Class Norms setting. The undo fields keep what TmiUndoLast puts back.
    ''' </summary>
    Public Sub TrackRule(rule As Integer)
        Dim ss As Integer = selectedSeat
        Dim norm As Integer = NormRow(rule)
        Dim normPoints As Integer = Val(DtRules(SelectedClass).Rows(norm)(2))

        'only the latest tracking can be undone
        DtStudInt(SelectedClass).Rows(SelectedSeatUndoRule)(27) = 0
        SelectedSeatUndoRule = ss
        SelectedRuleUndoRule = rule
        RuleUndo = normPoints
        StudstrItem7UndoRule = DtStudStr(SelectedClass).Rows(ss)(7)
        DtStudInt(SelectedClass).Rows(ss)(27) = rule

        DtPoints(SelectedClass).Rows(ss)(rule) += 1
        If rule = 21 Then
            DtPoints(SelectedClass).Rows(ss)(4) += normPoints
            DtPoints(SelectedClass).Rows(ss)(26) += 1
            PlaySoundEffect(16, 11)
        Else
            DtPoints(SelectedClass).Rows(ss)(4) -= normPoints
            DtPoints(SelectedClass).Rows(ss)(25) += normPoints
            DtPoints(SelectedClass).Rows(ss)(27) += 1
        End If
        'cell 11 and food 14: banned 12/15, days banned 13/16
        If (rule = 11 Or rule = 14) And Val(DtConsequences.Rows(SelectedClass)(15)) = 1 Then
            DtPoints(SelectedClass).Rows(ss)(rule + 1) = 1
            DtPoints(SelectedClass).Rows(ss)(rule + 2) += 1
        End If
        LogIncident(ss, DtRules(SelectedClass).Rows(norm)(0))
        lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)
        Change1Border(ss)

        Dim incidents As Integer = Val(DtConsequences.Rows(SelectedClass)(9))
        If rule <> 21 And incidents > 0 And DtPoints(SelectedClass).Rows(ss)(27) >= incidents Then
            student = ss
            PlaySoundEffect(18, 12)
            Triggered.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Puts the newest line first in the student's incident log, as Triggered does.
    ''' </summary>
    Private Sub LogIncident(ss As Integer, incident As String)
        Dim log As String = DtStudStr(SelectedClass).Rows(ss)(7)
        If log <> "" Then log = Environment.NewLine & log
        DtStudStr(SelectedClass).Rows(ss)(7) = DateTime.Now & "--" & incident & log
    End Sub

    Private Sub TmiTrack_Click(sender As Object, e As EventArgs) Handles tmiCellPhone.Click, TmiTalking.Click, TmiFoodDrink.Click, TmiPrepared.Click, TmiCleanUp.Click, TmiGoldStar.Click
        Select Case sender.Name
            Case "tmiCellPhone" : SelectedRule = 11
            Case "TmiTalking" : SelectedRule = 19
            Case "TmiFoodDrink" : SelectedRule = 14
            Case "TmiPrepared" : SelectedRule = 17
            Case "TmiCleanUp" : SelectedRule = 24
            Case "TmiGoldStar" : SelectedRule = 21
        End Select
        TrackRule(SelectedRule)
    End Sub

    Private Sub TmiOther_Click(sender As Object, e As EventArgs) Handles TmiOther.Click
        PlaySoundEffect(18, 12)
        Other2.ShowDialog()
    End Sub

    Private Sub TmiUndoLast_Click(sender As Object, e As EventArgs) Handles TmiUndoLast.Click
        Dim ss As Integer = selectedSeat
        If ss <> SelectedSeatUndoRule Or SelectedRuleUndoRule = 0 Or DtStudInt(SelectedClass).Rows(ss)(27) <> SelectedRuleUndoRule Then
            MsgBox("Nothing to undo for this student")
            Exit Sub
        End If
        Dim rule As Integer = SelectedRuleUndoRule
        DtPoints(SelectedClass).Rows(ss)(rule) -= 1
        If rule = 21 Then
            DtPoints(SelectedClass).Rows(ss)(4) -= RuleUndo
            DtPoints(SelectedClass).Rows(ss)(26) -= 1
        Else
            DtPoints(SelectedClass).Rows(ss)(4) += RuleUndo
            DtPoints(SelectedClass).Rows(ss)(25) -= RuleUndo
            DtPoints(SelectedClass).Rows(ss)(27) -= 1
        End If
        If (rule = 11 Or rule = 14) And Val(DtConsequences.Rows(SelectedClass)(15)) = 1 Then
            DtPoints(SelectedClass).Rows(ss)(rule + 2) -= 1
            If DtPoints(SelectedClass).Rows(ss)(rule + 2) = 0 Then DtPoints(SelectedClass).Rows(ss)(rule + 1) = 0
        End If
        DtStudStr(SelectedClass).Rows(ss)(7) = StudstrItem7UndoRule
        DtStudInt(SelectedClass).Rows(ss)(27) = 0
        If rule = 33 And DtStudInt(SelectedClass).Rows(ss)(14) = 1 Then DtStudInt(SelectedClass).Rows(ss)(14) = 2
        lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)
        Change1Border(ss)
    End Sub

    Private Sub TmiExit_Click(sender As Object, e As EventArgs) Handles TmiExit.Click
        SignOutIn()
    End Sub

    ''' <summary>
    ''' Signs selectedSeat out of the room, or back in when already out (DtPoints 10 = 1). A
    ''' sign-out is refused while the exit icon is red; it counts an exit, takes the exit norm's
    ''' points and opens a row in the sign-in/out log, which the return completes.
    ''' </summary>
    Private Sub SignOutIn()
        Dim ss As Integer = selectedSeat
        ' one moment for the times logged and the time out counted (the prompt below takes a while)
        Dim signTime As Date = Now
        Dim nowSeconds As Integer = Int(signTime.TimeOfDay.TotalSeconds)
        If DtPoints(SelectedClass).Rows(ss)(10) = 1 Then
            Dim outSeconds As Integer = nowSeconds - DtStudInt(SelectedClass).Rows(ss)(15)
            Dim logRow As Integer = DtStudInt(SelectedClass).Rows(ss)(24)
            DtStudInt(SelectedClass).Rows(ss)(20) = DtStudInt(SelectedClass).Rows(ss)(17)
            DtStudInt(SelectedClass).Rows(ss)(23) = DtPoints(SelectedClass).Rows(ss)(23)
            DtStudInt(SelectedClass).Rows(ss)(17) += outSeconds
            DtPoints(SelectedClass).Rows(ss)(23) += outSeconds
            DtPoints(SelectedClass).Rows(ss)(10) = 0
            DtExitLogs(SelectedClass).Rows(logRow)(3) = Format(signTime, "hh:mm:ss tt")
            DtExitLogs(SelectedClass).Rows(logRow)(4) = MinutesSeconds(outSeconds)
            DtStudInt(SelectedClass).Rows(ss)(25) = logRow
            ExitUndo = 2
        Else
            'the icon shows the break setting during break (and prep/clean-up when set so)
            Dim exitIcon As Integer = DtClassesInt.Rows(SelectedClass)(35)
            If breakOn = "yes" Or ((PrepTimeOn = 1 Or CleanUpOn = 1) And DtConsequences.Rows(SelectedClass)(20) = 1) Then exitIcon = DtConsequences.Rows(SelectedClass)(10)
            If exitIcon = 0 Or StayInClass = "yes" Then
                MsgBox("No exits now: the exit icon is red.")
                Exit Sub
            End If
            Dim normPoints As Integer = Val(DtRules(SelectedClass).Rows(exitIcon)(2))
            StudstrItem7UndoExit = DtStudStr(SelectedClass).Rows(ss)(7)
            DtStudInt(SelectedClass).Rows(ss)(22) = normPoints
            DtPoints(SelectedClass).Rows(ss)(10) = 1
            DtPoints(SelectedClass).Rows(ss)(8) += 1
            DtPoints(SelectedClass).Rows(ss)(4) -= normPoints
            DtPoints(SelectedClass).Rows(ss)(25) += normPoints
            DtStudInt(SelectedClass).Rows(ss)(15) = nowSeconds
            PromptedInfo = ""
            If Val(DtConsequences.Rows(SelectedClass)(16)) = 1 Then PromptedInfo = InputBox("Additional information:", "Exit")
            DtExitLogs(SelectedClass).Rows.Add(DtStudStr(SelectedClass).Rows(ss)(1), Format(signTime, "MM/dd/yyyy"), Format(signTime, "hh:mm:ss tt"), "", "", DtRules(SelectedClass).Rows(exitIcon)(0), PromptedInfo)
            DtStudInt(SelectedClass).Rows(ss)(24) = DtExitLogs(SelectedClass).Rows.Count - 1
            LogIncident(ss, DtRules(SelectedClass).Rows(exitIcon)(0))
            ExitUndo = 1
            TmrExit.Start()
        End If
        SelectedSeatUndoExit = ss
        ShowExit(ss)
    End Sub

    ''' <summary>
    ''' "mm:ss", as the seat labels show exit and late times.
    ''' </summary>
    Private Function MinutesSeconds(seconds As Integer) As String
        Return Format(seconds \ 60, "00") & ":" & Format(seconds Mod 60, "00")
    End Function

    ''' <summary>
    ''' Redraws a seat after an exit change: points, time out label and the out-of-room overlay.
    ''' </summary>
    Private Sub ShowExit(ss As Integer)
        Dim exitSeconds As Integer = DtStudInt(SelectedClass).Rows(ss)(17)
        DtStudStr(SelectedClass).Rows(ss)(12) = MinutesSeconds(exitSeconds)
        lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)
        Change1Border(ss)
        LocatePicElements(ss)
    End Sub

    ''' <summary>
    ''' Takes back the student's last sign-out (back in, as if never out) or last return (out again).
    ''' </summary>
    Private Sub TmiUndoLastExit_Click(sender As Object, e As EventArgs) Handles TmiUndoLastExit.Click
        Dim ss As Integer = selectedSeat
        If ss <> SelectedSeatUndoExit Or ExitUndo = 0 Then
            MsgBox("No exit to undo for this student")
            Exit Sub
        End If
        If ExitUndo = 1 Then
            DtPoints(SelectedClass).Rows(ss)(10) = 0
            DtPoints(SelectedClass).Rows(ss)(8) -= 1
            DtPoints(SelectedClass).Rows(ss)(4) += DtStudInt(SelectedClass).Rows(ss)(22)
            DtPoints(SelectedClass).Rows(ss)(25) -= DtStudInt(SelectedClass).Rows(ss)(22)
            DtStudStr(SelectedClass).Rows(ss)(7) = StudstrItem7UndoExit
            'a row with no student is dropped by the sign-in/out log
            DtExitLogs(SelectedClass).Rows(DtStudInt(SelectedClass).Rows(ss)(24))(0) = ""
        Else
            DtPoints(SelectedClass).Rows(ss)(10) = 1
            DtStudInt(SelectedClass).Rows(ss)(17) = DtStudInt(SelectedClass).Rows(ss)(20)
            DtPoints(SelectedClass).Rows(ss)(23) = DtStudInt(SelectedClass).Rows(ss)(23)
            DtExitLogs(SelectedClass).Rows(DtStudInt(SelectedClass).Rows(ss)(25))(3) = ""
            DtExitLogs(SelectedClass).Rows(DtStudInt(SelectedClass).Rows(ss)(25))(4) = ""
            TmrExit.Start()
        End If
        ExitUndo = 0
        ShowExit(ss)
    End Sub

    ''' <summary>
    ''' While students are out, their seats show the running time out (today's total).
    ''' </summary>
    Private Sub TmrExit_Tick(sender As Object, e As EventArgs) Handles TmrExit.Tick
        StudentsOut = 0
        For ss As Integer = 0 To 39
            If DtPoints(SelectedClass).Rows(ss)(10) = 1 Then
                StudentsOut += 1
                Dim exitSeconds As Integer = DtStudInt(SelectedClass).Rows(ss)(17) + Now.TimeOfDay.TotalSeconds - DtStudInt(SelectedClass).Rows(ss)(15)
                LblExit(ss).Text = MinutesSeconds(exitSeconds)
                LblExit(ss).Visible = DtClassesStr.Rows(SelectedClass)(36) = "yes"
            End If
        Next
        If StudentsOut = 0 Then TmrExit.Stop()
    End Sub

    ''' <summary>
    ''' No exits in the first and last minutes of class set in Class Norms (DtConsequences 8):
    ''' StayInClass turns the exit icon red then.
    ''' </summary>
    Private Sub TmrExitTimer_Tick(sender As Object, e As EventArgs) Handles TmrExitTimer.Tick
        Dim lockSeconds As Integer = Val(DtConsequences.Rows(SelectedClass)(8)) * 60
        Dim stay As String = "no"
        If CurrentTime >= BeginClassTotSeconds And CurrentTime < BeginClassTotSeconds + lockSeconds Then stay = "yes"
        If CurrentTime < EndClassTotSeconds And CurrentTime >= EndClassTotSeconds - lockSeconds Then stay = "yes"
        If stay <> StayInClass Then
            StayInClass = stay
            SetIconImages()
        End If
    End Sub

    Private Sub TmiClearGoldStars_Click(sender As Object, e As EventArgs) Handles TmiClearGoldStars.Click
        ClearGoldStars()
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()
    End Sub

#End Region

#Region "new day"

    ''' <summary>
    ''' A day off every cell and food ban; a ban ends at 0 days.
    ''' </summary>
    Public Sub DeductCellBans()
        For ss As Integer = 0 To 39
            If DtPoints(SelectedClass).Rows(ss)(13) > 0 Then
                DtPoints(SelectedClass).Rows(ss)(13) -= 1
                If DtPoints(SelectedClass).Rows(ss)(13) = 0 Then DtPoints(SelectedClass).Rows(ss)(12) = 0
            End If
            If DtPoints(SelectedClass).Rows(ss)(16) > 0 Then
                DtPoints(SelectedClass).Rows(ss)(16) -= 1
                If DtPoints(SelectedClass).Rows(ss)(16) = 0 Then DtPoints(SelectedClass).Rows(ss)(15) = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' The Class Norms points per day (DtConsequences 19) for every student in class with no
    ''' behaviour tracked that day.
    ''' </summary>
    Public Sub AddPoints()
        For ss As Integer = 0 To 39
            If StudentPresent(ss) And DtPoints(SelectedClass).Rows(ss)(27) = 0 Then
                DtPoints(SelectedClass).Rows(ss)(4) += Val(DtConsequences.Rows(SelectedClass)(19))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears the day's fields of the class: today's points and tracking, out of room, absence
    ''' (kept as absent yesterday), tardy, exit times and undo fields, bans of the day, labels.
    ''' </summary>
    Public Sub ResetDailyTracking()
        For ss As Integer = 0 To 39
            DtPoints(SelectedClass).Rows(ss)(10) = 0
            DtPoints(SelectedClass).Rows(ss)(25) = 0
            DtPoints(SelectedClass).Rows(ss)(27) = 0
            DtStudInt(SelectedClass).Rows(ss)(16) = DtStudInt(SelectedClass).Rows(ss)(1)
            For Each col As Integer In {1, 9, 10, 14, 15, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27}
                DtStudInt(SelectedClass).Rows(ss)(col) = 0
            Next
            DtStudStr(SelectedClass).Rows(ss)(12) = ""
            DtStudStr(SelectedClass).Rows(ss)(13) = ""
        Next
        ExitUndo = 0
        DtClassesInt.Rows(SelectedClass)(31) = CInt(computerDate.DayOfWeek)
        DtClassesStr.Rows(SelectedClass)(22) = "no"
    End Sub

    Public Sub ClearGoldStars()
        For ss As Integer = 0 To 39
            DtPoints(SelectedClass).Rows(ss)(26) = 0
        Next
    End Sub

#End Region

#Region "class norms menu"

    Private Sub TmiRules_Click(sender As Object, e As EventArgs) Handles TmiRules.Click
        PlaySoundEffect(18, 12)
        ClassRules.ShowDialog()
        ClassRules.BringToFront()
    End Sub

    ''' <summary>
    ''' Each student's tracked counts (those above 0) for the class.
    ''' </summary>
    Private Sub TmiViewPoints_Click(sender As Object, e As EventArgs) Handles TmiViewPoints.Click
        Dim cols() As Integer = {4, 0, 19, 11, 14, 17, 18, 24, 20, 28, 29, 30, 31, 32, 21, 8, 33, 22}
        Dim titles() As String = {"Points", "Selected", "Talking", "Cell Phone", "Food", "Prepared", "Task", "Clean", "Other", DtRules(SelectedClass).Rows(18)(0), DtRules(SelectedClass).Rows(19)(0), DtRules(SelectedClass).Rows(20)(0), DtRules(SelectedClass).Rows(21)(0), DtRules(SelectedClass).Rows(22)(0), "Stars", "Exits", "Tardies", "Absences"}
        Dim data As String = ""
        For ss As Integer = 0 To 39
            If DtStudStr(SelectedClass).Rows(ss)(1) <> "empty" Then
                data &= DtStudStr(SelectedClass).Rows(ss)(1) & ":"
                For i As Integer = 0 To cols.Length - 1
                    If DtPoints(SelectedClass).Rows(ss)(cols(i)) <> 0 Then data &= "  " & titles(i) & " " & DtPoints(SelectedClass).Rows(ss)(cols(i))
                Next
                data &= Environment.NewLine
            End If
        Next
        PlaySoundEffect(18, 12)
        MsgBox(data, , "Class Tracking Data " & DtClassesStr.Rows(SelectedClass)(0))
    End Sub

    Private Sub TmiClassAverages_Click(sender As Object, e As EventArgs) Handles TmiClassAverages.Click
        PlaySoundEffect(18, 12)
        CompareClasses.ShowDialog()
        CompareClasses.BringToFront()
    End Sub

    ''' <summary>
    ''' Who is absent and who was late today.
    ''' </summary>
    Private Sub TmiAttendanceToday_Click(sender As Object, e As EventArgs) Handles TmiAttendanceToday.Click
        Dim absent As String = ""
        Dim tardy As String = ""
        For ss As Integer = 0 To 39
            If DtStudStr(SelectedClass).Rows(ss)(1) <> "empty" Then
                If DtStudInt(SelectedClass).Rows(ss)(1) = 1 Then absent &= "     " & DtStudStr(SelectedClass).Rows(ss)(1) & Environment.NewLine
                If DtStudInt(SelectedClass).Rows(ss)(14) <> 0 Then tardy &= "     " & DtStudStr(SelectedClass).Rows(ss)(1) & Environment.NewLine
            End If
        Next
        PlaySoundEffect(18, 12)
        MsgBox("Absent:" & Environment.NewLine & absent & "Tardy:" & Environment.NewLine & tardy, , "Today's Attendance")
    End Sub

    Private Sub TmiAttendanceLog_Click(sender As Object, e As EventArgs) Handles TmiAttendanceLog.Click
        PlaySoundEffect(18, 12)
        AttendanceLog.ShowDialog()
        AttendanceLog.BringToFront()
    End Sub

    Private Sub TmiSignInOut_Click(sender As Object, e As EventArgs) Handles tmiSignInOut.Click
        PlaySoundEffect(18, 12)
        ExitLog.ShowDialog()
        ExitLog.BringToFront()
    End Sub

#End Region

End Class
