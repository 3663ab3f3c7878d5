' Behaviour tracking, norms, exits, attendance and class comparisons, on class 0 with three students.
Public Class TrackingTests

    ''' <summary>Ann, Ben and Cal in seats 0 to 2 of class 0.</summary>
    Private Shared Sub StartClass()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        For ss As Integer = 0 To 2
                            ' Seats 0, 1 and 2 get Ann, Ben and Cal in that order.
                            TestApp.M.DtStudStr(0).Rows(ss)(1) = {"Ann", "Ben", "Cal"}(ss)
                        Next
                        ' PictureSetter is called once, after all three names are written.
                        TestApp.M.PictureSetter()
                    End Sub)
    End Sub

    ''' <summary>The rows of a log dialog's grid as "cell0|cell1|...", read when it opens.</summary>
    Private Shared Function GridOf(open As Action, grid As Func(Of Form, DataGridView)) As List(Of String)
        ' The handler fills this list while the dialog is open, so it is complete when Run(open)
        ' returns.
        Dim rows As New List(Of String)
        TestApp.Answer(Sub(f)
                           For Each r As DataGridViewRow In grid(f).Rows
                               ' FormattedValue gives the text as the grid displays it, so the
                               ' tests compare strings such as "Ben".
                               rows.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.FormattedValue))))
                           Next
                           ' Closing the form ends the dialog, which lets Run(open) return.
                           f.Close()
                       End Sub)
        TestApp.Run(open)
        Return rows
    End Function

    <Fact>
    Public Sub TalkingTakesTheNormsPointAndACellPhoneBanTurnsTheBorderRed()
        StartClass()
        ' the talking icon starts at "One at a Time" (rules row 10); give that norm a point
        TestApp.Run(Sub() TestApp.M.DtRules(0).Rows(10)(2) = 1)
        OnSeat(1, Function(m) m.TmiTalking)
        ' Column 19 counts one talking mark. Column 4 drops by the norm's 1 point, and lblPart(1)
        ' is expected to show the same -1.
        Assert.Equal(1, Points(1, 19))
        Assert.Equal(-1, Points(1, 4))
        Assert.Equal("-1", TestApp.Run(Function() TestApp.M.lblPart(1).Text))
        OnSeat(1, Function(m) m.tmiCellPhone)
        ' A cell phone mark adds 1 to column 13, and the seat's back colour is expected to turn
        ' red.
        Assert.Equal(1, Points(1, 13))
        Assert.Equal(Color.Red, TestApp.Run(Function() TestApp.M.seats(1).BackColor))
    End Sub

    <Fact>
    Public Sub GoldStarsShineUntilCleared()
        StartClass()
        OnSeat(2, Function(m) m.TmiGoldStar)
        ' A seat's gold star shows as that seat's BackgroundImage.
        Assert.NotNull(TestApp.Run(Function() TestApp.M.seats(2).BackgroundImage))
        ' the toolbar star (left click) gives the whole class one
        TestApp.Answer(Sub(f) TestApp.Press(f, "Yes"))
        TestApp.Run(Sub() Mouse(TestApp.M.PicGoldStar, MouseButtons.Left))
        ' The whole-class star adds one to column 21 for each student, so Cal, who already had a
        ' star, reaches 2.
        Assert.Equal({1, 1, 2}, {Points(0, 21), Points(1, 21), Points(2, 21)})
        TestApp.Run(Sub() TestApp.M.TmiClearGoldStars.PerformClick())
        ' Clearing zeroes column 26 but leaves the 2 earned stars in column 21, and the seat's
        ' image is gone.
        Assert.Equal(0, Points(2, 26))
        Assert.Equal(2, Points(2, 21))
        Assert.Null(TestApp.Run(Function() TestApp.M.seats(2).BackgroundImage))
    End Sub

    <Fact>
    Public Sub UndoLastTrackingTakesItBack()
        StartClass()
        ' ItemArray returns a new Object array, so it keeps the row's values before the food/drink
        ' mark. Assert.Equal then compares the arrays item by item.
        Dim before = TestApp.Run(Function() TestApp.M.DtPoints(0).Rows(0).ItemArray)
        OnSeat(0, Function(m) m.TmiFoodDrink)
        Assert.Equal(1, Points(0, 14))
        OnSeat(0, Function(m) m.TmiUndoLast)
        Assert.Equal(before, TestApp.Run(Function() TestApp.M.DtPoints(0).Rows(0).ItemArray))
        ' Undo must also blank the text kept in student column 7.
        Assert.Equal("", TestApp.Run(Function() CStr(TestApp.M.DtStudStr(0).Rows(0)(7))))
    End Sub

    <Fact>
    Public Sub SignOutAndBackInIsInTheSignInOutLog()
        StartClass()
        ' no exit restriction at the start and end of class, whatever the time of day
        TestApp.Run(Sub() TestApp.M.DtConsequences.Rows(0)(8) = 0)
        ' The 1.1 s waits put the sign-out and the sign-in in different seconds.
        TestApp.Wait(1100)
        OnSeat(1, Function(m) m.TmiExit)
        Assert.Equal(1, Points(1, 10))
        TestApp.Wait(1100)
        OnSeat(1, Function(m) m.TmiExit)
        ' Column 10 goes 1 on the way out and back to 0 on return, while column 8 counts one
        ' finished exit.
        Assert.Equal(0, Points(1, 10))
        Assert.Equal(1, Points(1, 8))
        Dim rows = GridOf(Sub() TestApp.M.tmiSignInOut.PerformClick(), Function(f) CType(f, GartaZo.ExitLog).DgvExitLog)
        ' A single grid row is expected: Ben's name first and a non-empty time in cell 3.
        Dim cells = Assert.Single(rows).Split("|"c)
        Assert.Equal("Ben", cells(0))
        Assert.NotEqual("", cells(3))
    End Sub

    <Fact>
    Public Sub AbsentAndTardyAreInTheAttendanceLog()
        StartClass()
        OnSeat(0, Function(m) m.tmiAbsent)
        OnSeat(2, Function(m) m.TmiTardy)
        Dim rows = GridOf(Sub() TestApp.M.TmiAttendanceLog.PerformClick(), Function(f) CType(f, GartaZo.AttendanceLog).DgvAttendanceLog)
        ' The attendance rows are matched by name at the start and status at the end, whatever
        ' lies between.
        Assert.Contains(rows, Function(r) r.StartsWith("Ann|") And r.EndsWith("|Absent"))
        Assert.Contains(rows, Function(r) r.StartsWith("Cal|") And r.EndsWith("|Tardy"))
    End Sub

    <Fact>
    Public Sub TardyUndoneThenUntickedIsCountedOffOnce()
        StartClass()
        OnSeat(0, Function(m) m.TmiTardy)
        OnSeat(0, Function(m) m.TmiUndoLast)
        OnSeat(0, Function(m) m.TmiTardy)
        ' Tardy, undo, then tardy again is expected to leave column 33 and student column 14 at 0,
        ' as if tardy had been counted off only once.
        Assert.Equal(0, Points(0, 33))
        Assert.Equal(0, TestApp.Run(Function() TestApp.M.DtStudInt(0).Rows(0)(14)))
    End Sub

    <Fact>
    Public Sub TardyUntickedAfterAnotherNormIsTakenBackWhole()
        StartClass()
        TestApp.Run(Sub()
                        ' NormRow maps a tracking column to its rules row. Tardy (33) is worth 1
                        ' point and Prepared (17) is worth 2.
                        TestApp.M.DtRules(0).Rows(TestApp.M.NormRow(33))(2) = 1
                        TestApp.M.DtRules(0).Rows(TestApp.M.NormRow(17))(2) = 2
                    End Sub)
        OnSeat(0, Function(m) m.TmiTardy)
        OnSeat(0, Function(m) m.TmiPrepared)
        OnSeat(0, Function(m) m.TmiTardy)
        ' Column 4 ends at -2, the Prepared norm's 2 points alone. The later tardy untick
        ' therefore removes its own 1 point in full, even though another mark came between.
        Assert.Equal({0, -2, 2, 1}, {Points(0, 33), Points(0, 4), Points(0, 25), Points(0, 27)})
        Assert.Equal("-2", TestApp.Run(Function() TestApp.M.lblPart(0).Text))
    End Sub

    <Fact>
    Public Sub AnExitPromptedForInfoLogsTheTimesItCounts()
        StartClass()
        TestApp.Run(Sub()
                        TestApp.M.DtConsequences.Rows(0)(8) = 0
                        ' Exit restrictions are off (column 8), and consequences column 16 is set
                        ' to 1 for the prompt.
                        TestApp.M.DtConsequences.Rows(0)(16) = 1
                    End Sub)
        ' the teacher takes two seconds to answer the prompt
        TestApp.Answer(Sub(f) Threading.Thread.Sleep(2000))
        OnSeat(1, Function(m) m.TmiExit)
        TestApp.Wait(1100)
        OnSeat(1, Function(m) m.TmiExit)
        Dim log = TestApp.Run(Function() TestApp.M.DtExitLogs(0).Rows(0).ItemArray)
        ' Cells 2 and 3 of the first exit log row are parsed as times. Their difference must equal
        ' the "mm:ss" text in cell 4; for example, 10:00:01 to 10:00:04 gives "00:03".
        Dim logged = Date.Parse(CStr(log(3))) - Date.Parse(CStr(log(2)))
        Assert.Equal(logged.ToString("mm\:ss"), log(4))
    End Sub

    <Fact>
    Public Sub NormEditedInCoCreatedNormsIsKeptAfterRestart()
        TestApp.StartMain()
        TestApp.Answer(Sub(f)
                           Dim norms = CType(f, GartaZo.ClassRules)
                           norms.TxtTitle.Text = "Bathroom pass"
                           ' The title and points land in rules row 0 (columns 0 and 2), and the
                           ' fourth custom norm lands in row 22.
                           norms.NudPoints.Value = 2
                           norms.TxtCustom4.Text = "Kindness"
                           norms.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.TmiRules.PerformClick())
        ' Restart rebuilds the form, so the values below must come back from storage.
        TestApp.Restart()
        Assert.Equal({"Bathroom pass", "2", "Kindness"}, TestApp.Run(Function() New String() {TestApp.M.DtRules(0).Rows(0)(0), TestApp.M.DtRules(0).Rows(0)(2), TestApp.M.DtRules(0).Rows(22)(0)}))
    End Sub

    <Fact>
    Public Sub CompareClassesShowsTheClassAverages()
        StartClass()
        TestApp.Run(Sub()
                        ' Ann has 4 and Ben has 2 in column 4, and Cal is left at 0.
                        TestApp.M.DtPoints(0).Rows(0)(4) = 4
                        TestApp.M.DtPoints(0).Rows(1)(4) = 2
                    End Sub)
        Dim points As String = ""
        TestApp.Answer(Sub(f)
                           Dim compare = CType(f, GartaZo.CompareClasses)
                           compare.BtnAverages.PerformClick()
                           ' The value is read inside the handler because the form is closed on
                           ' the next line.
                           points = compare.DgvCompare.Rows(0).Cells(1).Value
                           f.Close()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.TmiClassAverages.PerformClick())
        ' 2.0 matches (4 + 2 + 0) / 3 over the three students, not (4 + 2) / 2 = 3.
        Assert.Equal(2.0, CDbl(points))
    End Sub

    <Fact>
    Public Sub NewWeekdayTakesABanDayAndAddsPointsToTheUntracked()
        StartClass()
        TestApp.Run(Sub()
                        TestApp.M.DtPoints(0).Rows(0)(12) = 1
                        TestApp.M.DtPoints(0).Rows(0)(13) = 2
                        ' Consequences column 19 holds the 3 points an untracked student gets on a
                        ' new day.
                        TestApp.M.DtConsequences.Rows(0)(18) = 1
                        TestApp.M.DtConsequences.Rows(0)(19) = 3
                    End Sub)
        ' Only Ben is tracked before the new day, so Ann is the untracked one.
        OnSeat(1, Function(m) m.TmiTalking)
        TestApp.Answer(Sub(f) TestApp.Press(f, "Yes"))
        TestApp.Run(Sub() TestApp.M.TmiNewDay.PerformClick())
        Assert.Equal(1, Points(0, 13))
        ' Ann's ban days in column 13 drop from 2 to 1, and she gets the 3 points in column 4.
        ' Ben, tracked for talking, stays at 0.
        Assert.Equal(3, Points(0, 4))
        Assert.Equal(0, Points(1, 4))
        Assert.Equal(0, Points(1, 27))
    End Sub

    <Fact>
    Public Sub BanDaysCountDownAndTheLastDayEndsTheBan()
        StartClass()
        TestApp.Run(Sub()
                        TestApp.M.DtPoints(0).Rows(0)(12) = 1
                        TestApp.M.DtPoints(0).Rows(0)(13) = 1
                        TestApp.M.DtPoints(0).Rows(1)(15) = 1
                        TestApp.M.DtPoints(0).Rows(1)(16) = 2
                    End Sub)
        TestApp.Answer(Sub(f) TestApp.Press(f, "Yes"))
        TestApp.Run(Sub() TestApp.M.TmiNewDay.PerformClick())
        ' Ann's one remaining ban day ends her ban, so columns 12 and 13 both reach 0. Ben's ban
        ' in columns 15 and 16 has two days, counts down to one, and stays on.
        Assert.Equal({0, 0, 1, 1}, {Points(0, 12), Points(0, 13), Points(1, 15), Points(1, 16)})
        ' With the ban over, Ann's seat returns to white.
        Assert.Equal(Color.White, TestApp.Run(Function() TestApp.M.seats(0).BackColor))
    End Sub

    <Fact>
    Public Sub UndoRestoresExactlyTheCountersBanAndLogOfBefore()
        StartClass()
        TestApp.Run(Sub()
                        TestApp.M.DtPoints(0).Rows(2)(12) = 1
                        TestApp.M.DtPoints(0).Rows(2)(13) = 2
                        TestApp.M.DtStudStr(0).Rows(2)(7) = "earlier"
                        TestApp.M.DtRules(0).Rows(4)(2) = 2
                        ' Rules row 4 is set to 2 points, and consequences column 9 is set to 1
                        ' incident a day.
                        TestApp.M.DtConsequences.Rows(0)(9) = 1
                    End Sub)
        Dim before = TestApp.Run(Function() TestApp.M.DtPoints(0).Rows(2).ItemArray)
        ' the cell phone mark reaches the incidents a day: the consequence is picked and saved
        TestApp.Answer(Sub(f) TestApp.Press(f, "Save/close"))
        OnSeat(2, Function(m) m.tmiCellPhone)
        ' The mark costs 2 points in column 4 and raises Cal's ban days in column 13 from 2 to 3.
        Assert.Equal({-2, 3}, {Points(2, 4), Points(2, 13)})
        Assert.Contains("Teacher calls home", TestApp.Run(Function() CStr(TestApp.M.DtStudStr(0).Rows(2)(7))))
        OnSeat(2, Function(m) m.TmiUndoLast)
        ' Undo must restore the whole row, ban included, and the earlier log text, not just the
        ' point.
        Assert.Equal(before, TestApp.Run(Function() TestApp.M.DtPoints(0).Rows(2).ItemArray))
        Assert.Equal("earlier", TestApp.Run(Function() CStr(TestApp.M.DtStudStr(0).Rows(2)(7))))
        ' A second undo finds nothing, says so, and leaves the row unchanged, so only one step is
        ' kept.
        OnSeat(2, Function(m) m.TmiUndoLast)
        Assert.Contains("Nothing to undo for this student", TestApp.Dialogs)
        Assert.Equal(before, TestApp.Run(Function() TestApp.M.DtPoints(0).Rows(2).ItemArray))
    End Sub

    <Fact>
    Public Sub ExitsAreRefusedWhileTheExitIconIsRed()
        StartClass()
        ' Setting column 35 of class 0 to 0 is the state the message calls a red exit icon.
        TestApp.Run(Sub() TestApp.M.DtClassesInt.Rows(0)(35) = 0)
        OnSeat(1, Function(m) m.TmiExit)
        Assert.Contains("No exits now: the exit icon is red.", TestApp.Dialogs)
        ' A refused exit sets no out flag, counts nothing and adds no exit log row.
        Assert.Equal({0, 0}, {Points(1, 10), Points(1, 8)})
        Assert.Equal(0, TestApp.Run(Function() TestApp.M.DtExitLogs(0).Rows.Count))
    End Sub

End Class
