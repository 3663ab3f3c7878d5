' Lays out and runs a form for editing eight rows of bell times, class names, schedule names and
' day flags held in main's tables. RelativeSizing scales fonts from a size value in the selected
' class's row and places the controls, and FillBoxes copies the stored values into them. Clicking
' OK runs two checks in order: first each time must be HH:MM with hours 0–12, then the times in
' each row must be in the right order. Only if both leave the shared invalid flag at "no" are the
' controls copied back, the dataset saved to DsSchedules.xml and main refreshed. Option Compare
' Text makes string comparisons in this file ignore case, so a stored "b" counts as "B".
Option Compare Text
Partial Public Class BellSchedules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Derives every size from column 12 of the selected class's row in main.DtClassesInt. With a
    ''' value of 20, textsize is 16, scheduletitlesize 14, radiosandlabels and scheduletext 12, and
    ''' margin 3 (16 × 0.2 = 3.2 rounded when converted to Integer). Row-0 controls are placed first
    ''' and later rows copy their X and size, so the order of these statements matters.
    ''' </summary>
    Private Sub RelativeSizing()
        PanSchedules.Location = New Point(0, 0)
        Dim textsize As Integer = (main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.8)
        Dim scheduletitlesize As Integer = (main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.7)
        Dim margin As Integer = textsize * 0.2
        Dim radiosandlabels As Integer = (main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6)
        Dim scheduletext As Integer = (main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6)

        lblTitle.Font = New Font("Microsoft Sans Serif", textsize, FontStyle.Bold)
        LblScheduleNames.Font = New Font("Microsoft Sans Serif", scheduletitlesize, FontStyle.Bold)
        cbSchedules.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Bold)
        ' Eight schedule rows (0–7) with five radio buttons each, so the control arrays must hold
        ' at least that many entries.
        For q = 0 To 7
            ClassNames(q).Font = New Font("Microsoft Sans Serif", scheduletext, FontStyle.Regular)
            BeginClassBoxes(q).Font = New Font("Microsoft Sans Serif", scheduletext, FontStyle.Regular)
            EndClassBoxes(q).Font = New Font("Microsoft Sans Serif", scheduletext, FontStyle.Regular)
            BeginBreakBoxes(q).Font = New Font("Microsoft Sans Serif", scheduletext, FontStyle.Regular)
            EndBreakBoxes(q).Font = New Font("Microsoft Sans Serif", scheduletext, FontStyle.Regular)
            ScheduleNames(q).Font = New Font("Microsoft Sans Serif", scheduletext, FontStyle.Regular)
            For r = 0 To 4
                RadButtons(q, r).Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
            Next
        Next
        For w = 0 To Labels.Length - 1
            Labels(w).Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        Next
        ' The header and row-0 controls are chained left to right. Each X is the previous
        ' control's right edge plus margin, so a control's position depends on the width of the
        ' one before it.
        lblTitle.Location = New Point(margin, margin * 2)
        cbSchedules.Location = New Point(margin, lblTitle.Location.Y + lblTitle.Height + (margin * 2))
        LblClass.Location = New Point(margin, cbSchedules.Location.Y + cbSchedules.Height + (margin * 2))
        TxtClass0.Location = New Point(margin, LblClass.Location.Y + LblClass.Height + margin)
        TxtClass0.Size = New Size(textsize * 6, TxtClass0.Height)
        LblBeginClass.Location = New Point(TxtClass0.Location.X + TxtClass0.Width + margin, LblClass.Location.Y)
        txtA0.Location = New Point(LblBeginClass.Location.X, TxtClass0.Location.Y)
        txtA0.Size = New Size(radiosandlabels * 6, txtA0.Height)
        LblBeginBreak.Location = New Point(txtA0.Location.X + txtA0.Width + margin, LblBeginClass.Location.Y)
        TxtBB0.Location = New Point(LblBeginBreak.Location.X, txtA0.Location.Y)
        TxtBB0.Size = txtA0.Size
        LblEndBreak.Location = New Point(TxtBB0.Location.X + TxtBB0.Width + margin, LblBeginBreak.Location.Y)
        TxtEB0.Location = New Point(LblEndBreak.Location.X, txtA0.Location.Y)
        TxtEB0.Size = txtA0.Size
        LblEndClass.Location = New Point(TxtEB0.Location.X + TxtEB0.Width + margin, LblEndBreak.Location.Y)
        txtB0.Location = New Point(LblEndClass.Location.X, txtA0.Location.Y)
        txtB0.Size = txtA0.Size
        ' Rows 1–7 stack below the previous class-name box, one TxtClass0 height plus margin
        ' lower. Each box takes its X and size from the row-0 box in the same column.
        For i = 1 To 7
            ClassNames(i).Location = New Point(margin, ClassNames(i - 1).Location.Y + TxtClass0.Height + margin)
            ClassNames(i).Size = New Size(TxtClass0.Width, TxtClass0.Height)
            BeginClassBoxes(i).Location = New Point(txtA0.Location.X, ClassNames(i).Location.Y)
            BeginClassBoxes(i).Size = txtA0.Size
            BeginBreakBoxes(i).Location = New Point(TxtBB0.Location.X, ClassNames(i).Location.Y)
            BeginBreakBoxes(i).Size = txtA0.Size
            EndBreakBoxes(i).Location = New Point(TxtEB0.Location.X, ClassNames(i).Location.Y)
            EndBreakBoxes(i).Size = New Size(txtA0.Width, txtA0.Height)
            EndClassBoxes(i).Location = New Point(txtB0.Location.X, ClassNames(i).Location.Y)
            EndClassBoxes(i).Size = New Size(txtA0.Width, txtA0.Height)
        Next
        ' PanSchedules is sized from txtB7's bottom-right corner, so txtB7 must already have its
        ' final position here. PanDays then starts at PanSchedules' right edge.
        PanSchedules.Size = New Size(txtB7.Location.X + txtB7.Width + margin, txtB7.Location.Y + txtB7.Height + (margin * 2))
        PanDays.Location = New Point(PanSchedules.Width, 0)
        LblScheduleNames.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Bold)
        LblDaysTitle.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Bold)
        LblScheduleNames.Location = New Point(margin, margin * 2)
        ' The schedule-name boxes form a second column, ten textsize units wide. Each is placed
        ' one box height plus margin below the previous one.
        ScheduleNames(0).Location = New Point(margin, LblScheduleNames.Location.Y + LblScheduleNames.Height + margin)
        ScheduleNames(0).Size = New Size(textsize * 10, ScheduleNames(0).Height)
        For n = 1 To 7
            ScheduleNames(n).Location = New Point(margin, ScheduleNames(n - 1).Location.Y + ScheduleNames(n - 1).Height + margin)
            ScheduleNames(n).Size = ScheduleNames(0).Size
        Next
        ' Day panels start half a margin above the first schedule name. They are tall enough to
        ' span from the top of txtB0 to the bottom of txtB7, plus half a margin. All five share
        ' PanMonday's size and sit one width plus margin apart, with each day label centred above
        ' its panel.
        PanMonday.Location = New Point(ScheduleNames(0).Location.X + ScheduleNames(0).Width + margin, ScheduleNames(0).Location.Y - margin / 2)
        PanMonday.Size = New Size(LblMon.Width + margin, txtB7.Location.Y + txtB7.Height - txtB0.Location.Y + margin / 2)
        PanTuesday.Size = New Size(PanMonday.Width, PanMonday.Height)
        PanWednesday.Size = New Size(PanMonday.Width, PanMonday.Height)
        PanThursday.Size = New Size(PanMonday.Width, PanMonday.Height)
        PanFriday.Size = New Size(PanMonday.Width, PanMonday.Height)
        LblMon.Location = New Point(PanMonday.Location.X + (PanMonday.Width - LblMon.Width) / 2, PanMonday.Location.Y - LblMon.Height)
        PanTuesday.Location = New Point(PanMonday.Location.X + PanMonday.Width + margin, PanMonday.Location.Y)
        LblTues.Location = New Point(PanTuesday.Location.X + (PanTuesday.Width - LblTues.Width) / 2, PanMonday.Location.Y - LblMon.Height)
        PanWednesday.Location = New Point(PanTuesday.Location.X + PanMonday.Width + margin, PanMonday.Location.Y)
        LblWed.Location = New Point(PanWednesday.Location.X + (PanWednesday.Width - LblWed.Width) / 2, PanMonday.Location.Y - LblMon.Height)
        PanThursday.Location = New Point(PanWednesday.Location.X + PanMonday.Width + margin, PanMonday.Location.Y)
        LblThurs.Location = New Point(PanThursday.Location.X + (PanThursday.Width - LblThurs.Width) / 2, PanMonday.Location.Y - LblMon.Height)
        PanFriday.Location = New Point(PanThursday.Location.X + PanMonday.Width + margin, PanMonday.Location.Y)
        LblFri.Location = New Point(PanFriday.Location.X + (PanFriday.Width - LblFri.Width) / 2, PanMonday.Location.Y - LblMon.Height)
        ' Every day column R gets the same point: X is centred on PanMonday's width, and Y is
        ' schedule name M's offset from the first name plus 1.5 margins. With margin 3 and a row
        ' pitch of 23, row 2 gets Y 46 + 4.5 = 50.5, which converts to 50.
        For M = 0 To 7
            For R = 0 To 4
                RadButtons(M, R).Location = New Point((PanMonday.Width - RadButtons(0, 0).Width) / 2, ScheduleNames(M).Location.Y - ScheduleNames(0).Location.Y + (margin * 1.5))
            Next
        Next
        PanDays.Size = New Size(PanFriday.Location.X + PanFriday.Width + margin, PanFriday.Location.Y + PanFriday.Height + margin)
        LblScheduleNames.Location = New Point(margin, margin)
        lblTitle.Location = New Point(LblScheduleNames.Location.X + LblScheduleNames.Width + margin, margin)
        PanClock.Location = New Point(PanSchedules.Width, PanDays.Height)
        LblMyClock.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        txtAdjust.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        LblFormat.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        LblMyClock.Location = New Point(margin, margin * 2)
        txtAdjust.Location = New Point(LblMyClock.Location.X + LblMyClock.Width + margin, LblMyClock.Location.Y)
        txtAdjust.Size = New Size(txtA0.Width, txtA0.Height)
        LblFormat.Location = New Point(txtAdjust.Location.X + txtAdjust.Width + margin, txtAdjust.Location.Y)
        RbAhead.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        RbAhead.Location = New Point(LblMyClock.Location.X, LblMyClock.Location.Y + LblMyClock.Height + margin)
        RbBehind.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        RbBehind.Location = New Point(RbAhead.Location.X + RbAhead.Width + margin, RbAhead.Location.Y)
        LblOurBell.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        LblOurBell.Location = New Point(RbBehind.Location.X + RbBehind.Width + margin, RbBehind.Location.Y + RbBehind.Height / 2 - LblOurBell.Height / 2)
        BtnOK.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        ' OK and Cancel each take half the height left below PanDays within PanSchedules' height,
        ' stacked at PanDays' right edge. PanClock fills the remaining width beside them.
        BtnOK.Size = New Size((radiosandlabels * 6), (PanSchedules.Height - PanDays.Height) / 2)
        BtnOK.Location = New Point(PanDays.Location.X + PanDays.Width - BtnOK.Width, PanDays.Height)
        BtnCancel.Font = New Font("Microsoft Sans Serif", radiosandlabels, FontStyle.Regular)
        BtnCancel.Location = New Point(BtnOK.Location.X, BtnOK.Location.Y + BtnOK.Height)
        BtnCancel.Size = BtnOK.Size
        ' These are the last assignments for the headings, so they decide where the headings
        ' appear. LblScheduleNames is centred over TxtA and raised above it, and lblTitle and
        ' cbSchedules are centred across PanSchedules. LblDaysTitle is centred over the span from
        ' PanMonday's left edge to PanFriday's right edge.
        LblScheduleNames.Location = New Point((TxtA.Width - LblScheduleNames.Width) / 2 + margin, TxtA.Location.Y - LblScheduleNames.Height - margin)
        lblTitle.Location = New Point((PanSchedules.Width / 2) - (lblTitle.Width / 2), margin)
        cbSchedules.Location = New Point((PanSchedules.Width / 2) - (cbSchedules.Width / 2), cbSchedules.Location.Y)
        LblDaysTitle.Location = New Point(((PanFriday.Location.X + PanFriday.Width) - PanMonday.Location.X - LblDaysTitle.Width) / 2 + PanMonday.Location.X, LblScheduleNames.Location.Y)
        PanClock.Size = New Size(PanDays.Width - BtnOK.Width, PanSchedules.Height - PanDays.Height)
    End Sub
    ''' <summary>
    ''' Copies stored values into the controls, the reverse of the copy-back in OK. Column 0 of
    ''' DtClassesStr and DtSchedulesOther holds the names, and DtSchedulesOther columns 2–6 hold one
    ''' flag per day column. DtSchedules(z) columns 0–3 hold begin class, begin break, end break and
    ''' end class.
    ''' </summary>
    Public Sub FillBoxes()
        For U = 0 To 7
            ClassNames(U).Text = main.DtClassesStr.Rows(U)(0)
            ScheduleNames(U).Text = main.DtSchedulesOther.Rows(U)(0)
            For N = 0 To 4
                ' Only the value 1 checks a button and anything else clears it, so checks left
                ' from an earlier fill are removed.
                If main.DtSchedulesOther.Rows(U)(N + 2) = 1 Then
                    RadButtons(U, N).Checked = True
                Else
                    RadButtons(U, N).Checked = False
                End If
            Next
        Next
        For W = 0 To 7
            BeginClassBoxes(W).Text = main.DtSchedules(z).Rows(W)(0)
            BeginBreakBoxes(W).Text = main.DtSchedules(z).Rows(W)(1)
            EndBreakBoxes(W).Text = main.DtSchedules(z).Rows(W)(2)
            EndClassBoxes(W).Text = main.DtSchedules(z).Rows(W)(3)
        Next
        ' Only "B", or "b" under Option Compare Text, selects behind; any other value selects
        ' ahead.
        If main.DtClassesStr.Rows(main.SelectedClass)(19) = "B" Then
            RbBehind.Checked = True
            RbAhead.Checked = False
        Else
            RbAhead.Checked = True
            RbBehind.Checked = False
        End If
        ' Column 13 holds the clock adjustment in the same HH:MM form that ValidateAdjusted
        ' checks.
        txtAdjust.Text = main.DtClassesStr.Rows(main.SelectedClass)(13)
    End Sub
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        OK()
    End Sub
    ''' <summary>
    ''' Checks the four time columns in order and stops at the first column that fails, so only one
    ''' message appears. ValidateAdjusted runs only when all four pass, and the result stays in the
    ''' shared invalid field for OK to read.
    ''' </summary>
    Private Sub ValidateTimes()
        Validator(0)
        If invalid = "yes" Then
            MsgBox("Please use a valid time or format for Begin Class")
        Else
            Validator(1)
            If invalid = "yes" Then
                MsgBox("Please use a valid time or format for Begin Break")
            Else
                Validator(2)
                If invalid = "yes" Then
                    MsgBox("Please use a valid time or format for End Break")
                Else
                    Validator(3)
                    If invalid = "yes" Then
                        MsgBox("Please use a valid time or format for End Class")
                    Else
                        ValidateAdjusted()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks all eight boxes of one column (0 begin class, 1 begin break, 2 end break, 3 end
    ''' class, matching the DtSchedules(z) columns). It sets invalid to "yes" at the first bad row.
    ''' Each value that passes is written to DtSchedules(z) as it is checked, so rows before a
    ''' failure are already stored.
    ''' </summary>
    Private Sub Validator(Col As Integer)
        invalid = "no"
        For R = 0 To 7
            If Col = 0 Then
                TestTime = BeginClassBoxes(R).Text
            End If
            If Col = 1 Then
                TestTime = BeginBreakBoxes(R).Text
            End If
            If Col = 2 Then
                TestTime = EndBreakBoxes(R).Text
            End If
            If Col = 3 Then
                TestTime = EndClassBoxes(R).Text
            End If
            If IsDate(TestTime) Then
                ' A time must be exactly five characters with a colon in the middle. "07:45"
                ' passes as hour 7, minute 45, while "7:45" fails on length. "13:00" passes IsDate
                ' but fails the hour range below.
                If TestTime.Length = 5 And TestTime(2) = ":" Then
                    Dim hr As String = "" & TestTime(0) & TestTime(1)
                    Dim mn As String = "" & TestTime(3) & TestTime(4)
                    ' The two-character strings convert implicitly to Integer, so "07" becomes 7.
                    Dim hrint As Integer = hr
                    Dim mnint As Integer = mn
                    ' Hours 0–12 are accepted because times are kept on a 12-hour clock;
                    ' ValidateGreaterThan later decides which hours are afternoon.
                    If hrint < 13 And hrint >= 0 And mnint < 60 And mnint >= 0 Then
                        main.DtSchedules(z).Rows(R)(Col) = TestTime
                    Else
                        invalid = "yes"
                        Exit For
                    End If
                Else
                    invalid = "yes"
                    Exit For
                End If
            Else
                invalid = "yes"
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the same rule to the adjustment box: five characters, hour 0–12, minute 0–59. The
    ''' value is stored in column 13 of the selected class only when it passes. This method shows
    ''' its own message on failure, so ValidateTimes does not add one.
    ''' </summary>
    Private Sub ValidateAdjusted()
        invalid = "no"
        Dim t = txtAdjust.Text
        If IsDate(t) Then
            If t.Length = 5 And t(2) = ":" Then
                Dim hr As String = "" & t(0) & t(1)
                Dim mn As String = "" & t(3) & t(4)
                Dim hrint As Integer = hr
                Dim mnint As Integer = mn
                If hrint < 13 And hrint >= 0 And mnint < 60 And mnint >= 0 Then
                    main.DtClassesStr.Rows(main.SelectedClass)(13) = txtAdjust.Text
                Else
                    MsgBox("Enter a valid time for adjustment")
                    invalid = "yes"
                End If
            Else
                MsgBox("Please use correct time format for adjustment")
                invalid = "yes"
            End If
        Else
            MsgBox("Please use correct time format for adjustment")
            invalid = "yes"
        End If
    End Sub
    ''' <summary>
    ''' Runs only after ValidateTimes has passed, so invalid starts at "no" and every box has the
    ''' HH:MM shape that the character indexing below relies on. Each time is turned into minutes
    ''' after midnight, treating hours 1–5 as afternoon.
    ''' </summary>
    Private Sub ValidateGreaterThan()
        Dim BeginClassS, EndClassS, BeginBreakS, EndBreakS As String
        Dim beginClassInt, endClassInt, beginBreakInt, endBreakInt As Integer
        For i = 0 To 7
            BeginClassS = BeginClassBoxes(i).Text
            EndClassS = EndClassBoxes(i).Text
            BeginBreakS = BeginBreakBoxes(i).Text
            EndBreakS = EndBreakBoxes(i).Text
            If IsDate(BeginClassS) And IsDate(EndClassS) Then
                Dim BeginClassHour As Integer = "" & BeginClassS(0) & BeginClassS(1)
                Dim BeginClassMin As Integer = "" & BeginClassS(3) & BeginClassS(4)
                Dim EndClassHour As Integer = "" & EndClassS(0) & EndClassS(1)
                Dim EndClassMin As Integer = "" & EndClassS(3) & EndClassS(4)
                Dim BeginBreakHour As Integer = "" & BeginBreakS(0) & BeginBreakS(1)
                Dim BeginBreakMin As Integer = "" & BeginBreakS(3) & BeginBreakS(4)
                Dim EndBreakHour As Integer = "" & EndBreakS(0) & EndBreakS(1)
                Dim EndBreakMin As Integer = "" & EndBreakS(3) & EndBreakS(4)
                ' "11:00" gives 660 and "01:30" gives (1 + 12) × 60 + 30 = 810, so a class from
                ' 11:00 to 01:30 passes. Hour 12 stays 720, and hours 0 and 6–11 are taken as
                ' written.
                If BeginClassHour > 0 And BeginClassHour < 6 Then 'is pm
                    beginClassInt = ((BeginClassHour + 12) * 60) + BeginClassMin
                Else
                    beginClassInt = (BeginClassHour * 60) + BeginClassMin
                End If
                If EndClassHour > 0 And EndClassHour < 6 Then 'is pm
                    endClassInt = ((EndClassHour + 12) * 60) + EndClassMin
                Else
                    endClassInt = (EndClassHour * 60) + EndClassMin
                End If
                If Not endClassInt > beginClassInt Then
                    invalid = "yes"
                    MsgBox("All class end times must be greater than beginning times--Line# " & i + 1)
                End If
                ' "00:00" in the begin-break box means the row has no break, so the break checks
                ' are skipped. They are also skipped once the class check has failed.
                If Not BeginBreakS = "00:00" And invalid = "no" Then
                    If BeginBreakHour > 0 And BeginBreakHour < 6 Then 'is pm
                        beginBreakInt = ((BeginBreakHour + 12) * 60) + BeginBreakMin
                    Else
                        beginBreakInt = (BeginBreakHour * 60) + BeginBreakMin
                    End If
                    If EndBreakHour > 0 And EndBreakHour < 6 Then 'is pm
                        endBreakInt = ((EndBreakHour + 12) * 60) + EndBreakMin
                    Else
                        endBreakInt = (EndBreakHour * 60) + EndBreakMin
                    End If
                    If Not endBreakInt > beginBreakInt Then
                        invalid = "yes"
                        MsgBox("All break end times must be greater than beginning times--line# " & i + 1)
                    End If

                    If invalid = "no" Then
                        ' Both break times must fall from class start up to, but not including,
                        ' class end. For a class spanning 660–810, a break starting at 810 fails.
                        If beginBreakInt < beginClassInt Or beginBreakInt >= endClassInt Then
                            invalid = "yes"
                            MsgBox("Beginning break time must be during class time--Line# " & i + 1)
                        End If
                    End If
                    If invalid = "no" Then
                        If endBreakInt < beginClassInt Or endBreakInt >= endClassInt Then
                            invalid = "yes"
                            MsgBox("Ending Break time must be during class time--Line# " & i + 1)
                        End If
                    End If
                End If
            Else
                MsgBox("Please use correct time format for start and end times")
            End If
            ' Setting the loop variable to 7 makes Next step past the end. Checking therefore
            ' stops at the first failing row, with one message.
            If invalid = "yes" Then
                i = 7
            End If
        Next
    End Sub
    ''' <summary>
    ''' Saves only when both checks leave invalid at "no"; otherwise the form stays open with the
    ''' user's edits. The steps after the copy-back rely on the tables already holding the new
    ''' values.
    ''' </summary>
    Private Sub OK()
        ValidateTimes()
        If invalid = "no" Then
            ValidateGreaterThan()
        Else
            Exit Sub
        End If
        If invalid = "no" Then
            For i = 0 To 7 'set schedules list
                main.DtSchedules(z).Rows(i)(0) = BeginClassBoxes(i).Text
                main.DtSchedules(z).Rows(i)(1) = BeginBreakBoxes(i).Text
                main.DtSchedules(z).Rows(i)(2) = EndBreakBoxes(i).Text
                main.DtSchedules(z).Rows(i)(3) = EndClassBoxes(i).Text
            Next
            ' Day flags are stored as 1 or 0, the form FillBoxes reads back.
            For U = 0 To 7
                main.DtClassesStr.Rows(U)(0) = ClassNames(U).Text
                main.DtSchedulesOther.Rows(U)(0) = ScheduleNames(U).Text
                For N = 0 To 4
                    If RadButtons(U, N).Checked Then
                        main.DtSchedulesOther.Rows(U)(N + 2) = 1
                    Else
                        main.DtSchedulesOther.Rows(U)(N + 2) = 0
                    End If
                Next
            Next
            main.DtClassesStr.Rows(main.SelectedClass)(13) = txtAdjust.Text
            ' If neither option is checked, column 19 keeps its previous value.
            If RbBehind.Checked Then
                main.DtClassesStr.Rows(main.SelectedClass)(19) = "B"
            End If
            If RbAhead.Checked Then
                main.DtClassesStr.Rows(main.SelectedClass)(19) = "A"
            End If
            ' The old file is deleted first so WriteXml writes a fresh one. The relative name
            ' resolves against the current working directory.
            If IO.File.Exists("DsSchedules.xml") Then
                IO.File.Delete("DsSchedules.xml")
            End If
            main.DsSchedules.WriteXml("DsSchedules.xml")
            ' AdjustAllClasses copies the adjustment and the ahead/behind choice to all eight
            ' class rows. The main refresh calls come after it so they see the updated tables.
            AdjustAllClasses()
            main.RenameTmiSchedules()
            main.DisplayTopStuff()
            main.AlarmSetup()
            main.SetBellTime()
            ' BSOpen is reset before closing, on both the OK and the Cancel paths.
            main.BSOpen = 0
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites columns 13 and 19 in every class row 0–7, including the selected row already set
    ''' in OK.
    ''' </summary>
    Private Sub AdjustAllClasses()
        For U = 0 To 7
            If RbBehind.Checked Then
                main.DtClassesStr.Rows(U)(19) = "B"
            End If
            If RbAhead.Checked Then
                main.DtClassesStr.Rows(U)(19) = "A"
            End If
            main.DtClassesStr.Rows(U)(13) = txtAdjust.Text
        Next
    End Sub
    ''' <summary>
    ''' Closes without copying the controls back or writing the file. Values that Validator stored
    ''' during an earlier failed OK remain in DtSchedules(z).
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        main.BSOpen = 0
        Me.Close()
    End Sub
End Class
