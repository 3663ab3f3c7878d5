' Handles the main form's toolbar, menu items and rule icons: it starts and ends breaks, cleanup,
' prep and the all-purpose countdown or count-up timers, switches bell schedules, and cycles
' per-class rule states. Timed modes follow one order: set TimerMode and any flags, call
' SetTimerTimes, which stops tmrTimer and loads timerMinutes, timerSeconds and timerDirection from
' the selected class's DtClassesInt row, then call ChangeClockColors, then restart tmrTimer. Color
' and mode flags such as breakOn, Challenge, CleanUpOn and PrepTimeOn are shared fields that other
' handlers also read. Option Compare Text makes every comparison such as breakOn = "yes"
' case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.VisualBasic.FileIO
Imports System.Media
Imports System.Type
Imports System.Drawing.SystemIcons
Imports System.Drawing.Imaging
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks label colors by precedence. breakOn gives green on both labels. Challenge colors only
    ''' LblTimer light yellow and leaves lblClock as it was. Cleanup or prep gives purple, and
    ''' anything else gives the default window colors.
    ''' </summary>
    Private Sub ChangeClockColors()

        If breakOn = "yes" Then
            lblClock.BackColor = Color.Green
            lblClock.ForeColor = SystemColors.Control
            LblTimer.BackColor = Color.Green
            LblTimer.ForeColor = SystemColors.Control
        ElseIf Challenge = "yes" Then
            LblTimer.BackColor = Color.LightYellow
            LblTimer.ForeColor = SystemColors.ControlText
        ElseIf CleanUpOn = 1 Or PrepTimeOn = 1 Then
            lblClock.BackColor = Color.Purple
            lblClock.ForeColor = SystemColors.Control
            LblTimer.BackColor = Color.Purple
            LblTimer.ForeColor = SystemColors.Control
        Else
            lblClock.BackColor = SystemColors.Window
            lblClock.ForeColor = SystemColors.ControlText
            LblTimer.BackColor = SystemColors.Window
            LblTimer.ForeColor = SystemColors.ControlText
        End If

        ' Runs last so it overrides any mode color while CurrentTime is outside the class bounds.
        ' A time exactly equal to either bound still counts as in class. For example, a break
        ' still on after EndClassTotSeconds shows default colors.
        If CurrentTime > EndClassTotSeconds Or CurrentTime < BeginClassTotSeconds Then
            lblClock.BackColor = SystemColors.Window
            lblClock.ForeColor = SystemColors.ControlText
            LblTimer.BackColor = SystemColors.Window
            LblTimer.ForeColor = SystemColors.ControlText
        End If

    End Sub

    Private Sub TmiBreakTimeNow_Click(sender As Object, e As EventArgs) Handles TmiBreakNowRc.Click, TmiBreakTimeNow.Click
        BreakFromMenu()

    End Sub
    ''' <summary>
    ''' Starts a manual break from the menu. Mode 4 loads the break length from DtClassesInt columns
    ''' 21 and 22, and the break state is entered only if that length is nonzero.
    ''' </summary>
    Private Sub BreakFromMenu()
        ManualBreak = "yes"
        TimerMode = 4
        'calculates timer times for current mode
        'this includes converting total seconds to min and sec
        SetTimerTimes()
        ' For example, 5 min 0 s gives 300 > 0 and the break starts, while 0 and 0 give 0, so only
        ' the message appears and no flags change.
        If timerMinutes * 60 + timerSeconds > 0 Then
            breakOn = "yes"
            ' Marks the break in DtClassesStr, a different table from the DtClassesInt row the
            ' timer values came from.
            DtClassesStr.Rows(SelectedClass).Item(22) = "yes"
            ' breakOn is set just above, so this call takes the green branch.
            ChangeClockColors()
            tmrTimer.Start()       'starts computer clock
            lblBell.Text = ""
            lblBell.BackColor = Color.PaleGreen
            ' Activities are paused for the break, and EndBreak restarts them.
            TmrActivities.Stop()
            PlaySoundEffect(1, 1)
            SetIconImages()
        Else : MsgBox("Break timer not set")

        End If
    End Sub
    Private Sub TmiEndBreak_Click(sender As Object, e As EventArgs) Handles TmiEndBreakRc.Click, TmiEndBreak.Click
        EndBreak()
    End Sub
    ''' <summary>
    ''' Reverses Break and BreakFromMenu. The clock stays stopped afterwards, because SetTimerTimes
    ''' stops tmrTimer again and nothing here restarts it. The all-purpose timer values (mode 1) are
    ''' reloaded for display.
    ''' </summary>
    Sub EndBreak()
        'Setting breakOn to no ends the break flash

        TmrBreak.Stop()
        breakOn = "no"
        tmrTimer.Stop()      'stops computer clock
        ' The schedule table is chosen by the class's schedule number in DtClassesInt column 36
        ' and the row by SelectedClass. Column 3 is shown here, while Break shows column 2.
        lblBell.Text = DtSchedules(DtClassesInt.Rows(SelectedClass).Item(36)).Rows(SelectedClass).Item(3)
        lblBell.BackColor = Color.Lavender
        ' The flag is set before TmrActivities restarts, so it is already in place when that
        ' timer's handler next runs.
        SuppressActivitySound = "yes"
        TmrActivities.Start()
        PlaySoundEffect(2, 2)
        TimerMode = 1
        SetTimerTimes()
        ' Called after breakOn is "no", so the green colors are cleared.
        ChangeClockColors()
        SetIconImages()
    End Sub
    ''' <summary>
    ''' Starts a scheduled break. Unlike BreakFromMenu there is no zero-length check, so the break
    ''' state is entered even when the begin and end times are equal.
    ''' </summary>
    Sub Break()
        TimerMode = 7
        SetTimerTimes()
        breakOn = "yes"
        DtClassesStr.Rows(SelectedClass).Item(22) = "yes"
        ChangeClockColors()
        tmrTimer.Start()       'starts computer clock
        lblBell.Text = DtSchedules(DtClassesInt.Rows(SelectedClass).Item(36)).Rows(SelectedClass).Item(2)
        lblBell.BackColor = Color.PaleGreen
        TmrActivities.Stop()
        PlaySoundEffect(1, 1)
        SetIconImages()
    End Sub
    ''' <summary>
    ''' Challenge is cleared before ChangeClockColors because the Challenge branch is tested before
    ''' CleanUpOn. Left as "yes", it would stop the purple colors from appearing.
    ''' </summary>
    Private Sub Cleanup()

        tmrTimer.Stop()
        CleanUpOn = 1
        TimerMode = 5
        Challenge = "no"
        SetTimerTimes()
        ChangeClockColors()
        tmrTimer.Start()       'starts computer clock
        PlaySoundEffect(4, 3)
        SetIconImages()
    End Sub
    ''' <summary>
    ''' PrepTimeOn makes ChangeClockColors choose purple, and mode 0 loads either the full prep time
    ''' or what remains of it.
    ''' </summary>
    Private Sub Prep()

        PrepTimeOn = 1
        TimerMode = 0
        SetTimerTimes()
        ChangeClockColors()
        tmrTimer.Start()       'starts computer clock
        SuppressActivitySound = "yes"
        TmrActivities.Start()
        SetIconImages()
    End Sub
    ''' <summary>
    ''' Counts down from the class's all-purpose time in columns 16 and 17, and starts only when
    ''' that time is nonzero.
    ''' </summary>
    Private Sub TmiCountDown_Click(sender As Object, e As EventArgs) Handles tmiCountDown.Click, TmiCountDownRc.Click
        TimerMode = 1
        SetTimerTimes()
        If timerMinutes * 60 + timerSeconds > 0 Then
            tmrTimer.Start()       'starts computer clock
        Else
            MsgBox("All-purpose timer not set", MsgBoxStyle.OkOnly)
        End If
    End Sub
    ''' <summary>
    ''' Starts from 0:00 with direction +1, so there is no zero check.
    ''' </summary>
    Private Sub TmiCountUp_Click(sender As Object, e As EventArgs) Handles TmiCountUpRc.Click, tmiCountUp.Click
        TimerMode = 6
        SetTimerTimes()
        tmrTimer.Start()       'starts computer clock
    End Sub
    ''' <summary>
    ''' ShowDialog is modal, so BringToFront runs only after TimerSetup has closed.
    ''' </summary>
    Private Sub TmiSetStart_Click(sender As Object, e As EventArgs) Handles TmiSetTimersRc.Click, TmiSetTimer.Click, tmiSetStart.Click
        TimerSetup.ShowDialog()
        TimerSetup.BringToFront()
    End Sub

    ''' <summary>
    ''' Stops tmrTimer first so no tick changes the values while they are reloaded, and callers
    ''' restart it as needed. Each mode branch writes minutes, seconds and direction. A TimerMode
    ''' with no branch keeps the previous values, which DisplayTime then shows.
    ''' </summary>
    Private Sub SetTimerTimes()
        tmrTimer.Stop()
        UpdateTimers()

        '======================================================
        ' The variables are set so the timer will show the correct information
        '   beginning at these times
        '======================================================
        If TimerMode = 0 Then          'PREP
            ' Late start: with PrepTimeSeconds 130 and the class begun 0 s ago, PrepCountdown is
            ' 130, giving 10 s and (130-10)/60 = 2 min. With 100 s elapsed, 30 remain, giving 30 s
            ' and 0 min.
            If StartedClassLate = "yes" Then
                'Class started late, so start at amount of time left for prep (usually only several seconds)
                TimeDiffPrep = CurrentTime - BeginClassTotSeconds
                Dim PrepCountdown As Integer = PrepTimeSeconds - TimeDiffPrep
                timerSeconds = PrepCountdown Mod 60
                ' Subtracting the remainder first makes the division by 60 exact.
                timerMinutes = (PrepCountdown - timerSeconds) / 60
            Else : timerMinutes = DtClassesInt.Rows(SelectedClass).Item(48)
                timerSeconds = DtClassesInt.Rows(SelectedClass).Item(49)
            End If
            timerDirection = -1
        End If

        If TimerMode = 1 Then          'ALL-PURPOSE TIMER
            timerMinutes = DtClassesInt.Rows(SelectedClass).Item(16)
            timerSeconds = DtClassesInt.Rows(SelectedClass).Item(17)
            timerDirection = -1
        End If
        ' Mode 2 loads the same columns, 16 and 17, as mode 1.
        If TimerMode = 2 Then
            timerMinutes = DtClassesInt.Rows(SelectedClass).Item(16)
            timerSeconds = DtClassesInt.Rows(SelectedClass).Item(17)
            timerDirection = -1
        End If

        If TimerMode = 3 Then         'FULL FLASH
            timerMinutes = DtClassesInt.Rows(SelectedClass).Item(25)
            timerSeconds = DtClassesInt.Rows(SelectedClass).Item(26)
            timerDirection = -1
        End If

        If TimerMode = 4 Then        'MANUAL BREAK
            timerMinutes = DtClassesInt.Rows(SelectedClass).Item(21)
            timerSeconds = DtClassesInt.Rows(SelectedClass).Item(22)
            timerDirection = -1
        End If
        If TimerMode = 5 Then        'CLEAN UP
            timerMinutes = DtClassesInt.Rows(SelectedClass).Item(23)
            timerSeconds = DtClassesInt.Rows(SelectedClass).Item(24)
            timerDirection = -1
        End If

        If TimerMode = 6 Then                   'COUNT UP
            timerMinutes = 0
            timerSeconds = 0
            timerDirection = 1         'set timer to count UP
        End If
        If TimerMode = 7 Then                   'NORMAL BREAK
            ' Break length in seconds comes from the schedule bounds. For example, 36000 to 36900
            ' gives 900, so 900 Mod 60 = 0 s and 900 \ 60 = 15 min.
            timerSeconds = (EndBreakTotSeconds - BeginBreakTotSeconds) Mod 60
            timerMinutes = (EndBreakTotSeconds - BeginBreakTotSeconds) \ 60
            timerDirection = -1         'set timer to count down
        End If
        DisplayTime()
    End Sub

    ''' <summary>
    ''' Show is modeless, so BringToFront takes effect at once and BSOpen records that the window is
    ''' open.
    ''' </summary>
    Private Sub LblBell_Click(sender As Object, e As EventArgs) Handles lblBell.Click
        BellSchedules.Show()
        BellSchedules.BringToFront()
        BSOpen = 1
    End Sub

    Private Sub EditSchedulesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditSchedulesToolStripMenuItem.Click
        BellSchedules.Show()
        BellSchedules.BringToFront()
        BSOpen = 1
    End Sub
    ''' <summary>
    ''' The visibility of both controls follows PicCalendar alone. Exit Sub keeps the hide path from
    ''' falling through to the show path.
    ''' </summary>
    Private Sub HideDeadlines()
        If PicCalendar.Visible = True Then
            PicCalendar.Visible = False
            lbCalendar.Visible = False
            Exit Sub
        End If
        PicCalendar.Visible = True
        lbCalendar.Visible = True

    End Sub

    ''' <summary>
    ''' Needs a course name in DtClassesStr column 1. If it is empty, ClassSetUp opens and the
    ''' planner is not opened, even if a name is entered there.
    ''' </summary>
    Private Sub TmiLessonPlanner_Click(sender As Object, e As EventArgs) Handles tmiLessonPlanner.Click
        If DtClassesStr.Rows(SelectedClass).Item(1) = "" Then
            MsgBox("You must provide a course name in Class Options first")
            ClassSetUp.ShowDialog()
            ClassSetUp.BringToFront()
            Exit Sub
        End If
        PlaySoundEffect(18, 12)
        LessonPlanning.ShowDialog()
        LessonPlanning.BringToFront()
        ' Because ShowDialog is modal, LPOpen is set only once LessonPlanning has closed.
        LPOpen = 1
    End Sub
    Private Sub SetBuilderToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SetBuilderToolStripMenuItem1.Click
        PlaySoundEffect(18, 12)
        SetBuilder.ShowDialog()
        SetBuilder.BringToFront()
        SBOpen = 1
    End Sub

    ''' <summary>
    ''' Same course-name guard as the lesson planner, but it also plays a sound before ClassSetUp
    ''' opens.
    ''' </summary>
    Private Sub TmiQnA_Click(sender As Object, e As EventArgs) Handles tmiQnA.Click
        If DtClassesStr.Rows(SelectedClass).Item(1) = "" Then
            MsgBox("You must provide a course name in Class Options first")
            PlaySoundEffect(18, 12)
            ClassSetUp.ShowDialog()
            ClassSetUp.BringToFront()
            Exit Sub
        End If
        PlaySoundEffect(18, 12)
        QnA.ShowDialog()
        QnA.BringToFront()
        QnAOpen = 1
    End Sub
    ''' <summary>
    ''' Applies schedule s to all eight class rows (column 36), not only the selected class. s must
    ''' be 0 to 7 to index TmiSchedules. Alarms and the bell time are then recomputed for the new
    ''' schedule.
    ''' </summary>
    Private Sub ChangeSchedules(s As Integer)
        computerDate = CDate(Format(Now, "yyyy-MM-dd hh:mm:ss"))

        OverrideToday = computerDate.DayOfWeek
        RenameTmiSchedules()
        ' Every menu item is unchecked first, so exactly item s ends up checked. This requires
        ' DtClassesInt to hold at least eight rows.
        For i = 0 To 7
            TmiSchedules(i).Checked = False
            DtClassesInt.Rows(i).Item(36) = s
        Next

        TmiSchedules(s).Checked = True
        AlarmSetup()
        SetBellTime()
        PlaySoundEffect(18, 12)
    End Sub
    Private Sub TmiScheduleA_Click(sender As Object, e As EventArgs) Handles tmiScheduleA.Click
        ChangeSchedules(0)
    End Sub
    Private Sub TmiScheduleB_Click(sender As Object, e As EventArgs) Handles tmiScheduleB.Click
        ChangeSchedules(1)
    End Sub
    Private Sub TmiScheduleC_Click(sender As Object, e As EventArgs) Handles tmiScheduleC.Click
        ChangeSchedules(2)
    End Sub
    Private Sub TmiScheduleD_Click(sender As Object, e As EventArgs) Handles tmiScheduleD.Click
        ChangeSchedules(3)
    End Sub
    Private Sub TmiScheduleE_Click(sender As Object, e As EventArgs) Handles tmiScheduleE.Click
        ChangeSchedules(4)
    End Sub
    Private Sub TmiScheduleF_Click(sender As Object, e As EventArgs) Handles tmiScheduleF.Click
        ChangeSchedules(5)
    End Sub
    Private Sub TmiScheduleG_Click(sender As Object, e As EventArgs) Handles tmiScheduleG.Click
        ChangeSchedules(6)
    End Sub
    Private Sub TmiScheduleH_Click(sender As Object, e As EventArgs) Handles tmiScheduleH.Click
        ChangeSchedules(7)
    End Sub

    ''' <summary>
    ''' Toggles learning mode. Turning it off clears the student box and sets TxtStudentSS to 40,
    ''' and in both directions the box background is reset.
    ''' </summary>
    Private Sub TmiLearn_Click(sender As Object, e As EventArgs) Handles tmiLearn.Click
        ViewNormal()
        PlaySoundEffect(18, 12)
        If learning = "yes" Then
            learning = "no"
            tmiLearn.Checked = False
            txtStudent.Text = ""
            TxtStudentSS = 40
        Else
            learning = "yes"
            tmiLearn.Checked = True
            txtStudent.Text = "Who am I?"
        End If
        txtStudent.BackColor = SystemColors.Window
    End Sub
    Private Sub BtnSkip_Click(sender As Object, e As EventArgs) Handles BtnSkip.Click
        ' Raising a NumericUpDown Value above its Maximum throws an ArgumentOutOfRangeException.
        nudChallenge.Value += 1
        ' On the answer step it moves back to the question and steps one card. On any other step
        ' it calls Forward.
        If flashstep = "A" Then
            flashstep = "Q"
            StepThroughCards(1)


        Else
            Forward()
        End If
    End Sub
    Private Sub TxtStudent_MouseDown(sender As Object, e As MouseEventArgs) Handles txtStudent.MouseDown
        ' Called before the check so that AutoWithStudent is current when it is tested.
        AutomatedWithRandomTest()
        If AutoWithStudent = "yes" Then
            MsgBox("Not available while automated")
            Exit Sub
        End If

        ffPosition = "top"
        wuPosition = "top"
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Column 11 must exceed 1 before a seat is picked, and the picked seat is then stored
            ' in TxtStudentSS.
            If DtClassesInt.Rows(SelectedClass).Item(11) > 1 Then
                SeatPicker()
                TxtStudentSS = selectedSeat
            Else : MsgBox("Must have at least 2 students")
            End If
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ffPosition = "top"
            wuPosition = "top"
            ' Right-click opens the student selector at the cursor.
            CmsStudentSelector.Show(Control.MousePosition.X, Control.MousePosition.Y)
        End If
    End Sub
    Private Sub TxtStudent_MouseUp(sender As Object, e As MouseEventArgs) Handles txtStudent.MouseUp
        ' Moves the caret to the end of the text after any click.
        txtStudent.SelectionStart = txtStudent.Text.Length
    End Sub
    '================================ TOOL MENU ====================================
    Private Sub TmiRenameLayouts_Click(sender As Object, e As EventArgs) Handles tmiRenameLayouts.Click, TmiRenameA.Click, TmiRenameB.Click, TmiRenameC.Click, TmiRenameD.Click, TmiRenameE.Click, TmiRenameF.Click, TmiRenameG.Click, TmiRenameH.Click
        RenameLayouts.ShowDialog()
        RenameLayouts.BringToFront()
        RenameOpen = 1
    End Sub

    Private Sub PicBalloons_MouseDown(sender As Object, e As MouseEventArgs) Handles picBalloons.MouseDown
        'bday parties
        If e.Button = MouseButtons.Left Then
            ' The spinner toggles only with more than one birthday left, and the lbBdays color
            ' shows whether it is running.
            If BdaysLeft > 1 Then
                If bdaySpinner = "yes" Then
                    bdaySpinner = "no"
                    tmrBdays.Stop()
                    lbBdays.BackColor = Color.Silver
                Else
                    bdaySpinner = "yes"
                    tmrBdays.Start()
                    lbBdays.BackColor = Color.White
                End If
            End If
        End If
        ' The flash state is saved in column 87 (1 on, 0 off), so each class keeps its own
        ' setting.
        If e.Button = MouseButtons.Right Then
            If TmrBdayPicFlash.Enabled = True Then
                DtClassesInt.Rows(SelectedClass).Item(87) = 0
                TmrBdayPicFlash.Stop()
            Else : DtClassesInt.Rows(SelectedClass).Item(87) = 1
                TmrBdayPicFlash.Start()
            End If
        End If
    End Sub

    Private Sub PicBalloons_doubleclick(sender As Object, e As EventArgs) Handles picBalloons.DoubleClick
        If HappyBirthdaySong = "no" Then
            HappyBirthdaySong = "yes"
            PlaySoundEffect(29, 18)
        Else
            ' Stops any sound played through My.Computer.Audio.
            My.Computer.Audio.Stop()
            HappyBirthdaySong = "no"
        End If
    End Sub
    Private Sub PicExit_MouseDown(sender As Object, e As MouseEventArgs) Handles PicExit.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The icon changes only outside break, with StayInClass "no" and class in session. The
            ' message shows the minute count from DtConsequences column 8.
            If breakOn = "no" And StayInClass = "no" And ClassInSession = "yes" Then
                ToggleExit()
            Else : MsgBox("The exit icon can't be changed: " + Environment.NewLine + _
            "     during break," + Environment.NewLine + _
            "     when class is not in session," + Environment.NewLine + _
            "     or the first and last " & DtConsequences.Rows(SelectedClass).ItemArray(8) & " minute(s) of class" + Environment.NewLine + _
            "     as set in Class Norms)")

            End If
        End If
        If e.Button = MouseButtons.Right Then

            ' SelectedRule is set to the same number passed to RepopulateCmsDeduct. The menu is
            ' shown at X minus its width, so its right edge sits at the cursor; the other icons
            ' follow the same pattern with CmsDeduct.
            SelectedRule = 8
            RepopulateCmsDeduct(8)
            CmsExit.Show(Control.MousePosition.X - CmsExit.Width, Control.MousePosition.Y)
        End If
    End Sub

    ''' <summary>
    ''' Cycles column 35 through 0, 1, 2, 0 with red, yellow and green images. Nesting with Else
    ''' ensures one step per call, where separate Ifs would cascade from 0 to 1 to 2. Any other
    ''' value is left unchanged.
    ''' </summary>
    Private Sub ToggleExit()

        If DtClassesInt.Rows(SelectedClass).Item(35) = 0 Then
            DtClassesInt.Rows(SelectedClass).Item(35) = 1
            PicExit.Image = My.Resources.ExitYellow
        Else
            If DtClassesInt.Rows(SelectedClass).Item(35) = 1 Then
                DtClassesInt.Rows(SelectedClass).Item(35) = 2
                PicExit.Image = My.Resources.ExitGreen
            Else
                If DtClassesInt.Rows(SelectedClass).Item(35) = 2 Then
                    DtClassesInt.Rows(SelectedClass).Item(35) = 0
                    PicExit.Image = My.Resources.ExitRed
                End If
            End If
        End If
        ' The sound is skipped while music is playing.
        If musicStarted = "no" Then
            PlaySoundEffect(8, 6)
        End If
        'If "no challenge for the class", then set image to small at once
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()
    End Sub
    Private Sub PicCellPhone_mousedown(sender As Object, e As MouseEventArgs) Handles picCellPhone.MouseDown
        If e.Button = MouseButtons.Left Then
            ToggleCell()
        End If
        If e.Button = MouseButtons.Right Then
            SelectedRule = 11
            RepopulateCmsDeduct(11)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
    End Sub
    ''' <summary>
    ''' Same three-state cycle as ToggleExit, applied to column 32 with the cell images.
    ''' </summary>
    Sub ToggleCell()

        If DtClassesInt.Rows(SelectedClass).Item(32) = 0 Then
            DtClassesInt.Rows(SelectedClass).Item(32) = 1
            picCellPhone.Image = My.Resources.CellYellow
        Else
            If DtClassesInt.Rows(SelectedClass).Item(32) = 1 Then
                DtClassesInt.Rows(SelectedClass).Item(32) = 2
                picCellPhone.Image = My.Resources.CellGreen
            Else
                If DtClassesInt.Rows(SelectedClass).Item(32) = 2 Then
                    DtClassesInt.Rows(SelectedClass).Item(32) = 0
                    picCellPhone.Image = My.Resources.CellRed
                End If
            End If
        End If
        If musicStarted = "no" Then
            PlaySoundEffect(22, 16)
        End If
        'If "no challenge for the class", then set image to small at once
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()

    End Sub
    Private Sub PicFood_mousedown(sender As Object, e As MouseEventArgs) Handles PicFood.MouseDown
        If e.Button = MouseButtons.Left Then
            ToggleFood()
        End If
        If e.Button = MouseButtons.Right Then
            SelectedRule = 14
            RepopulateCmsDeduct(14)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
    End Sub
    ''' <summary>
    ''' Same three-state cycle on column 33, with the food images.
    ''' </summary>
    Private Sub ToggleFood()
        If DtClassesInt.Rows(SelectedClass).Item(33) = 0 Then
            DtClassesInt.Rows(SelectedClass).Item(33) = 1
            PicFood.Image = My.Resources.FoodYellow
        Else
            If DtClassesInt.Rows(SelectedClass).Item(33) = 1 Then
                DtClassesInt.Rows(SelectedClass).Item(33) = 2
                PicFood.Image = My.Resources.FoodGreen
            Else : If DtClassesInt.Rows(SelectedClass).Item(33) = 2 Then
                    DtClassesInt.Rows(SelectedClass).Item(33) = 0
                    PicFood.Image = My.Resources.FoodRed
                End If
            End If
        End If
        If musicStarted = "no" Then PlaySoundEffect(14, 10)
        'If "no challenge for the class", then set image to small at once
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()

    End Sub
    Private Sub PicTalk_mousedown(sender As Object, e As MouseEventArgs) Handles PicTalk.MouseDown
        If e.Button = MouseButtons.Left Then
            ToggleTalk()

        End If
        If e.Button = MouseButtons.Right Then
            SelectedRule = 19
            RepopulateCmsDeduct(19)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
    End Sub
    ''' <summary>
    ''' Four states, 0 to 1 to 2 to 3 and back to 0, in column 34. Only the step from 3 shows the
    ''' red image.
    ''' </summary>
    Private Sub ToggleTalk()
        If DtClassesInt.Rows(SelectedClass).Item(34) = 0 Then
            DtClassesInt.Rows(SelectedClass).Item(34) = 1
            PicTalk.Image = My.Resources.talking1
        Else
            If DtClassesInt.Rows(SelectedClass).Item(34) = 1 Then
                DtClassesInt.Rows(SelectedClass).Item(34) = 2
                PicTalk.Image = My.Resources.talkingG
            Else
                If DtClassesInt.Rows(SelectedClass).Item(34) = 2 Then
                    DtClassesInt.Rows(SelectedClass).Item(34) = 3
                    PicTalk.Image = My.Resources.talkingGreen
                Else
                    If DtClassesInt.Rows(SelectedClass).Item(34) = 3 Then
                        DtClassesInt.Rows(SelectedClass).Item(34) = 0
                        PicTalk.Image = My.Resources.talkingRed
                    End If
                End If
            End If
        End If
        If musicStarted = "no" Then PlaySoundEffect(19, 13)
        'If "no challenge for the class", then set image to small at once
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()

    End Sub
    Private Sub PicPrepared_mousedown(sender As Object, e As MouseEventArgs) Handles PicPrepared.MouseDown
        If e.Button = MouseButtons.Left Then
            ' While music is playing, a left click does nothing, and TimerSetup opens only when no
            ' music has started.
            If musicStarted = "no" Then
                PlaySoundEffect(10, 7)
                TimerSetup.ShowDialog()
            End If
        End If
        If e.Button = MouseButtons.Right Then

            SelectedRule = 17
            RepopulateCmsDeduct(17)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
    End Sub

    Private Sub PicTask_mousedown(sender As Object, e As MouseEventArgs) Handles PicTask.MouseDown
        ' A left click has no action, so only the right-click deduction menu responds.
        If e.Button = MouseButtons.Left Then

        End If
        If e.Button = MouseButtons.Right Then
            SelectedRule = 18
            RepopulateCmsDeduct(18)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
    End Sub
    Private Sub PicOther_mousedown(sender As Object, e As MouseEventArgs) Handles PicOther.MouseDown
        If e.Button = MouseButtons.Right Then
            SelectedRule = 20
            RepopulateCmsDeduct(20)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            ' Other2 opens modally.
            Other2.ShowDialog()
        End If
    End Sub

    Private Sub PicCleanUp_mousedown(sender As Object, e As MouseEventArgs) Handles PicCleanUp.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Only the sound depends on musicStarted, so TimerSetup opens on every left click.
            If musicStarted = "no" Then PlaySoundEffect(4, 3)
        End If
        If e.Button = MouseButtons.Left Then
            TimerSetup.ShowDialog()
        End If
        If e.Button = MouseButtons.Right Then

            SelectedRule = 24
            RepopulateCmsDeduct(24)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If

    End Sub
    Private Sub PicGoldStar_mousedown(sender As Object, e As MouseEventArgs) Handles PicGoldStar.MouseDown
        If e.Button = MouseButtons.Left Then
            ' GoldStarsAll opens modally.
            GoldStarsAll.ShowDialog()
        End If
        If e.Button = MouseButtons.Right Then
            SelectedRule = 21
            RepopulateCmsDeduct(21)
            CmsDeduct.Show(Control.MousePosition.X - CmsDeduct.Width, Control.MousePosition.Y)
        End If
    End Sub
    Private Sub PicBell__mousedown(sender As Object, e As MouseEventArgs) Handles picBell.MouseDown
        If e.Button = MouseButtons.Left Then
            NoBell()
        End If
        If e.Button = MouseButtons.Right Then
            BellSchedules.Show()
            BellSchedules.BringToFront()
            BSOpen = 1
        End If
    End Sub
    ''' <summary>
    ''' Toggles the bell flag in DtClassesStr column 16. Any value other than "yes" counts as off
    ''' and is switched to "yes". Turning the bell off also stops any sound playing through
    ''' My.Computer.Audio.
    ''' </summary>
    Public Sub NoBell()
        If DtClassesStr.Rows(SelectedClass).Item(16) = "yes" Then
            picBell.Image = My.Resources.NoBell
            DtClassesStr.Rows(SelectedClass).Item(16) = "no"
            My.Computer.Audio.Stop()
        Else
            picBell.Image = My.Resources.Bell
            DtClassesStr.Rows(SelectedClass).Item(16) = "yes"
            If musicStarted = "no" Then PlaySoundEffect(11, 8)
        End If
    End Sub

End Class
