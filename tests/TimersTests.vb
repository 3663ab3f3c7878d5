' Clock, bell schedules, timers, activities and birthdays. Timer ticks are driven by hand (OnTick)
' inside one Run, so no test waits real minutes and the real clock cannot tick in between.
Public Class TimersTests

    Private Shared ReadOnly M As Func(Of GartaZo.main) = Function() TestApp.M

    ''' <summary>
    ''' Timer.OnTick is protected, so it is reached through reflection. Each Invoke raises the Tick
    ''' handlers at once on the calling thread, so times = 59 stands for 59 elapsed intervals
    ''' without any real waiting.
    ''' </summary>
    Private Shared Sub Tick(t As Timer, Optional times As Integer = 1)
        ' Without NonPublic Or Instance, GetMethod would return Nothing for the protected OnTick,
        ' and the Invoke below would throw.
        Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i = 1 To times
            ' The handlers finish before Invoke returns, so a label can be asserted on the very
            ' next line.
            onTick.Invoke(t, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>Class 0's row of today's schedule: begin class, begin break, end break, end class.</summary>
    Private Shared Sub Bells(times As String)
        ' Column 36 of class 0 is used as the index into DtSchedules, so the edit lands in
        ' whichever schedule table class 0 currently follows, and row 0 of that table is
        ' overwritten.
        Dim row = M().DtSchedules(M().DtClassesInt.Rows(0)(36)).Rows(0)
        ' The string must hold at least four "|"-separated parts, or parts(i) throws. For example,
        ' "08:00|00:00|00:00|09:00" writes a class from 08:00 to 09:00 with 00:00 in both break
        ' cells.
        Dim parts = times.Split("|"c)
        For i = 0 To 3
            row(i) = parts(i)
        Next
        ' AlarmSetup runs only after all four cells are written, so it reads the complete new row
        ' and never a half-edited one.
        M().AlarmSetup()
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeAndBellLabelTheNextBellOfTodaysSchedule()
        TestApp.StartMain()
        ' After 2.5 s, a label frozen at start-up would be at least two seconds behind Now and
        ' would fail the check below.
        TestApp.Wait(2500)
        TestApp.Run(Sub()
                        ' the clock ticks: it shows now, not the time of the start
                        Dim now1 = Now
                        ' Both Now and one second earlier are accepted, in case the clock ticks
                        ' between the label update and this read. "hh" is the 12-hour form, so
                        ' 14:05:07 is expected as "02:05:07".
                        Assert.Contains(M().lblClock.Text, {Format(now1, "hh:mm:ss"), Format(now1.AddSeconds(-1), "hh:mm:ss")})
                        ' the first-run schedule "Regular", class 0: 07:15 to 08:10, no break
                        Dim expected = If(M().CurrentTime < 7 * 3600 + 15 * 60, "07:15", "08:10")
                        Assert.Equal(expected, M().lblBell.Text)
                    End Sub)
        Assert.Empty(TestApp.Errors)
    End Sub

    <Fact>
    Public Sub ScheduleEditedInEditSchedulesIsUsedAndKeptAfterRestart()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        M().EditSchedulesToolStripMenuItem.PerformClick()
                        ' The test reads the default instance from My.MyProject.Forms and relies
                        ' on the menu item having shown that same instance.
                        Dim editor = GartaZo.My.MyProject.Forms.BellSchedules
                        editor.txtA0.Text = "00:01"
                        editor.txtB0.Text = "05:59"
                        editor.TxtA.Text = "Test day"
                        editor.BtnOK.PerformClick()
                        ' The editor must already be hidden and its values applied right after OK,
                        ' before any restart.
                        Assert.False(editor.Visible)
                        ' 05:59 is 17:59 on the schedules' clock: the class is in its last bell
                        Assert.Equal("05:59", M().lblBell.Text)
                        Assert.Equal("Test day", M().tmiScheduleA.Text)
                    End Sub)
        ' The same three values are checked again after a restart, so they must come back from
        ' storage rather than from the editor's memory.
        TestApp.Restart()
        TestApp.Run(Sub()
                        ' DtSchedules(0) is read directly, not through column 36, so the test
                        ' expects the edited schedule to be table 0. The cell keeps "00:01"
                        ' exactly as typed.
                        Assert.Equal("00:01", M().DtSchedules(0).Rows(0)(0))
                        Assert.Equal("05:59", M().lblBell.Text)
                        Assert.Equal("Test day", M().tmiScheduleA.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub BreakTimeNowStartsTheBreakTimerAndEndBreakNowEndsIt()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        M().TmiBreakTimeNow.PerformClick()
                        Assert.True(M().tmrTimer.Enabled)
                        ' Break Time Now is expected to load a five-minute countdown and start the
                        ' timer at once.
                        Assert.Equal("05:00", M().LblTimer.Text)
                        Assert.Equal(Color.PaleGreen, M().lblBell.BackColor)
                        ' One hand tick removes one second, 05:00 to 04:59, so each Tick event
                        ' counts as one second whatever the timer's interval.
                        Tick(M().tmrTimer)
                        Assert.Equal("04:59", M().LblTimer.Text)
                        ' Ending the break must both stop tmrTimer and return the bell label from
                        ' PaleGreen to Lavender.
                        M().TmiEndBreak.PerformClick()
                        Assert.False(M().tmrTimer.Enabled)
                        Assert.Equal(Color.Lavender, M().lblBell.BackColor)
                    End Sub)
    End Sub

    <Fact>
    Public Sub QuickSetOneMinuteCountsDownToZeroAndStops()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        M().Tmi1Min.PerformClick()
                        Assert.Equal("01:00", M().LblTimer.Text)
                        ' 01:00 minus 59 one-second ticks leaves 00:01 with the timer still
                        ' running.
                        Tick(M().tmrTimer, 59)
                        Assert.Equal("00:01", M().LblTimer.Text)
                        Assert.True(M().tmrTimer.Enabled)
                        ' The 60th tick reaches 00:00, and the timer is expected to disable itself
                        ' on that same tick.
                        Tick(M().tmrTimer)
                        Assert.Equal("00:00", M().LblTimer.Text)
                        Assert.False(M().tmrTimer.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CountUpCountsUp()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        M().tmiCountUp.PerformClick()
                        Assert.Equal("00:00", M().LblTimer.Text)
                        ' 61 ticks up from 00:00 are 61 seconds, shown as 01:01. Count-up has no
                        ' end, so the timer stays enabled.
                        Tick(M().tmrTimer, 61)
                        Assert.Equal("01:01", M().LblTimer.Text)
                        Assert.True(M().tmrTimer.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ActivityTimerCountsDownAndMovesToTheNextActivity()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        ' The lesson row holds activity names in columns 4 and 5 and their minutes
                        ' in columns 25 and 26. Here that is Warm-up for 1 minute and Notes for 2.
                        M().DtClassesInt.Rows(0)(37) = 0
                        Dim lesson = M().DtCourses(0).Rows(0)
                        lesson(4) = "Warm-up" : lesson(25) = 1
                        lesson(5) = "Notes" : lesson(26) = 2
                        ' DisplayBottomStuff redraws from the tables just edited, so the first
                        ' activity's 1 minute shows as 01:00.
                        M().DisplayBottomStuff()
                        Assert.Equal("01:00", M().LblActTimer.Text)
                        Bells("08:00|00:00|00:00|09:00")
                        ' 8 * 3600 + 600 is 08:10, inside the 08:00–09:00 class just written by
                        ' Bells.
                        M().CurrentTime = 8 * 3600 + 600
                        ' Stopping TmrActivities keeps it from firing on its own, so the left
                        ' click on the label is what must restart it.
                        M().TmrActivities.Stop()
                        Mouse(M().LblActTimer, MouseButtons.Left)
                        Assert.True(M().TmrActivities.Enabled)
                        ' 59 ticks take Warm-up from 01:00 to 00:01. The 60th tick ends it and
                        ' loads Notes at 02:00, and the next tick gives 01:59.
                        Tick(M().TmrActivities, 59)
                        Assert.Equal("00:01", M().LblActTimer.Text)
                        Tick(M().TmrActivities)
                        Assert.Equal("02:00", M().LblActTimer.Text)
                        Tick(M().TmrActivities)
                        Assert.Equal("01:59", M().LblActTimer.Text)
                        ' outside class hours it does not count
                        M().CurrentTime = 9 * 3600 + 60
                        Tick(M().TmrActivities)
                        Assert.Equal("01:59", M().LblActTimer.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub BirthdayEnteredInEnterBirthdaysShowsInTheListOnItsDay()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        M().DtStudStr(0).Rows(3)(1) = "Ana"
                        M().DtStudStr(0).Rows(4)(1) = "Bo"
                        ' The rows are filled before the menu click, so the dialog opens with Ana
                        ' and Bo already named.
                        M().DtClassesInt.Rows(0)(11) = 1
                    End Sub)
        ' Answer is registered before the Run that opens the dialog, because the dialog opens
        ' inside that Run and must be handled from there.
        TestApp.Answer(Sub(f)
                           Dim dialog = CType(f, GartaZo.EnterBirthdays)
                           ' The test expects grid row 0 to be Ana and row 1 to be Bo: the named
                           ' students in seat order.
                           dialog.dgvEnterBDays.Rows(0).Cells(1).Value = Format(Now, "MM/dd")
                           ' typed with the stored separator
                           dialog.dgvEnterBDays.Rows(1).Cells(1).Value = "12.25"
                           dialog.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() M().tmiEnterBdays.PerformClick())
        TestApp.Run(Sub()
                        Dim items = M().lbBdays.Items.Cast(Of String)().ToList()
                        ' The list entry is the month without a leading zero and a two-digit day,
                        ' so 5 March is expected as "3/05 Ana".
                        Assert.Contains(Now.Month & "/" & Format(Now.Day, "00") & " Ana", items)
                        Assert.Equal("1", M().DtStudInt(0).Rows(3)(8))
                        ' Bo's birthday in column 4 keeps the "12.25" text exactly as typed.
                        Assert.Equal("12.25", M().DtStudStr(0).Rows(4)(4))
                    End Sub)
    End Sub

    ' ---- the rules the jobs rest on ----

    <Theory>
    <InlineData("12:50|01:10|01:20|01:45", 12 * 3600, "12:50")>
    <InlineData("12:50|01:10|01:20|01:45", 13 * 3600, "01:10")>
    <InlineData("12:50|01:10|01:20|01:45", 13 * 3600 + 900, "01:20")>
    <InlineData("12:50|01:10|01:20|01:45", 13 * 3600 + 1800, "01:45")>
    <InlineData("00:30|00:00|00:00|01:00", 600, "00:30")>
    <InlineData("00:30|00:00|00:00|01:00", 3600, "01:00")>
    <InlineData("08:00|00:00|00:00|09:00", 8 * 3600 + 1800, "09:00")>
    Public Sub NextBellFollowsTheTwelveHourScheduleAndSkipsAMissingBreak(bells1 As String, time As Integer, expected As String)
        TestApp.StartMain()
        TestApp.Run(Sub()
                        ' Bells replaces class 0's row before the time is set, so SetBellTime
                        ' reads the new schedule.
                        Bells(bells1)
                        ' The time is in seconds since midnight, and the schedule uses 12-hour
                        ' times. With "12:50|01:10|01:20|01:45", 13 * 3600 (13:00) is past 12:50,
                        ' so 01:10 is read as 13:10 and becomes the next bell. At 8 * 3600 + 1800
                        ' with 00:00 break cells, the answer skips straight to 09:00.
                        M().CurrentTime = time
                        ' SetBellTime is called directly instead of waiting for the clock, so only
                        ' the CurrentTime set here matters.
                        M().SetBellTime()
                        Assert.Equal(expected, M().lblBell.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub IntervalsAlternateAllPurposeAndIntervalTimes()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        ' Columns 16 and 17 hold the all-purpose timer's minutes and seconds
                        ' (0:03), and columns 18 and 19 hold the interval's (0:02).
                        M().DtClassesInt.Rows(0)(16) = 0 : M().DtClassesInt.Rows(0)(17) = 3
                        M().DtClassesInt.Rows(0)(18) = 0 : M().DtClassesInt.Rows(0)(19) = 2
                        M().tmiIntervals.PerformClick()
                        Assert.Equal("00:03", M().LblTimer.Text)
                        ' Three ticks finish the 00:03 phase and load the 00:02 interval without
                        ' stopping the timer.
                        Tick(M().tmrTimer, 3)
                        Assert.Equal("00:02", M().LblTimer.Text)
                        Assert.True(M().tmrTimer.Enabled)
                        ' Two more ticks finish the interval and bring back 00:03, so the two
                        ' phases keep alternating.
                        Tick(M().tmrTimer, 2)
                        Assert.Equal("00:03", M().LblTimer.Text)
                        Assert.True(M().tmrTimer.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ResetAsksThenPutsTheTimerBackToItsStart()
        TestApp.StartMain()
        ' The handler answers Yes to the reset prompt, which TestApp.Dialogs records.
        TestApp.Answer(Sub(f) TestApp.Press(f, "Yes"))
        TestApp.Run(Sub()
                        M().Tmi2Min.PerformClick()
                        ' Five ticks take the two-minute timer to 01:55, so the reset has
                        ' something to undo.
                        Tick(M().tmrTimer, 5)
                        M().tmiResetTimer.PerformClick()
                        ' After the reset the timer is back at its start, 02:00, and stopped.
                        Assert.Equal("02:00", M().LblTimer.Text)
                        Assert.False(M().tmrTimer.Enabled)
                    End Sub)
        Assert.Contains(TestApp.Dialogs, Function(d) d.Contains("Do you want to reset the timer?"))
    End Sub

    <Fact>
    Public Sub TimerSetupWhileTheTimerRunsAppliesWhenItStopsAndKeepsBreakTakenApart()
        TestApp.StartMain()
        TestApp.Answer(Sub(f)
                           Dim setup = CType(f, GartaZo.TimerSetup)
                           ' The setup dialog asks for 7 minutes and ticks the breaks box.
                           setup.nudMinutes.Value = 7
                           setup.CbBreaks.Checked = True
                           setup.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub()
                        M().Tmi15Sec.PerformClick()
                        M().tmiSetStart.PerformClick()
                        ' The 15-second timer is still running, so right after OK column 16 is
                        ' expected to keep its old "0": the new minutes are held back.
                        Assert.Equal("0", M().DtClassesInt.Rows(0)(16))
                        ' Fifteen ticks run the 15-second timer to zero. Once it stops, the held 7
                        ' is expected in column 16.
                        Tick(M().tmrTimer, 15)
                        Assert.Equal("7", M().DtClassesInt.Rows(0)(16))
                        ' "This class takes breaks" is column 21; 22 is today's "break taken"
                        Assert.Equal("yes", M().DtClassesStr.Rows(0)(21))
                        Assert.Equal("no", M().DtClassesStr.Rows(0)(22))
                    End Sub)
    End Sub

    <Fact>
    Public Sub HalfBirthdayOfASummerBirthdayShowsSixMonthsOn()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        ' school ends on the 1st and starts on the 20th of the birthday's month
                        Dim birthMonth = (Now.Month + 5) Mod 12 + 1
                        M().DtClassesStr.Rows(0)(15) = "yes"
                        ' School ends on the 1st and restarts on the 20th of the birthday's month.
                        ' A birthday on the 10th therefore falls in the break, and the app shows
                        ' the half birthday instead of the birthday itself.
                        M().DtClassesStr.Rows(0)(12) = birthMonth & ".01"
                        M().DtClassesStr.Rows(0)(11) = birthMonth & ".20"
                        M().DtStudStr(0).Rows(3)(1) = "Ana"
                        ' The student's date is zero-padded ("09.10"), while the class dates above
                        ' use the bare month number.
                        M().DtStudStr(0).Rows(3)(4) = Format(birthMonth, "00") & ".10"
                        M().DisplayBottomStuff()
                        ' The expected entry uses the current month, six months after the
                        ' birthday, with "(½)" after the day. In March that is "3/10(½) Ana".
                        Assert.Contains(Now.Month & "/10(½) Ana", M().lbBdays.Items.Cast(Of String)())
                        Assert.Equal("1", M().DtStudInt(0).Rows(3)(8))
                    End Sub)
    End Sub
End Class
