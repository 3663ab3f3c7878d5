Partial Public Class main

    ''' <summary>
    ''' "yes" while TimerSetup has left new lengths in hold45 to hold63 because a timer was running.
    ''' </summary>
    Public TimersHeld As String

#Region "bells"

    ''' <summary>
    ''' Today's bells for the selected class, as seconds since midnight, from row SelectedClass of the
    ''' schedule in column 36. The clock (ClockTime) is already shifted to the school bell, so the
    ''' times are taken as written. A break begin of "00:00" leaves both break times 0: no break.
    ''' </summary>
    Public Sub AlarmSetup()
        Dim bells As DataRow = DtSchedules(DtClassesInt.Rows(SelectedClass).Item(36)).Rows(SelectedClass)
        BeginClassTotSeconds = BellSeconds(bells.Item(0))
        EndClassTotSeconds = BellSeconds(bells.Item(3))
        If bells.Item(1) = "00:00" Then
            BeginBreakTotSeconds = 0
            EndBreakTotSeconds = 0
        Else
            BeginBreakTotSeconds = BellSeconds(bells.Item(1))
            EndBreakTotSeconds = BellSeconds(bells.Item(2))
        End If
        BreakTime = EndBreakTotSeconds - BeginBreakTotSeconds

        BegBellHours = BeginClassTotSeconds \ 3600 : BegBellMinutes = BeginClassTotSeconds \ 60 Mod 60 : BegBellSeconds = 0
        BegBreakHours = BeginBreakTotSeconds \ 3600 : BegBreakMinutes = BeginBreakTotSeconds \ 60 Mod 60 : BegBreakSeconds = 0
        EndBreakHours = EndBreakTotSeconds \ 3600 : EndBreakMinutes = EndBreakTotSeconds \ 60 Mod 60 : EndBreakSeconds = 0
        EndBellHours = EndClassTotSeconds \ 3600 : EndBellMinutes = EndClassTotSeconds \ 60 Mod 60 : EndBellSeconds = 0
        BegBellDt = Today.AddSeconds(BeginClassTotSeconds)
        BegBreakDt = Today.AddSeconds(BeginBreakTotSeconds)
        EndBreakDt = Today.AddSeconds(EndBreakTotSeconds)
        EndBellDt = Today.AddSeconds(EndClassTotSeconds)
    End Sub

    ''' <summary>
    ''' "HH:MM" on the schedules' 12-hour clock: hours 1 to 5 are afternoon, as BellSchedules
    ''' validates them, so "01:45" is 13:45 and "12:50" stays 12:50.
    ''' </summary>
    Private Function BellSeconds(bell As String) As Integer
        Dim parts() As String = Split(bell, ":")
        Dim hours As Integer = parts(0)
        If hours > 0 And hours < 6 Then hours += 12
        Return hours * 3600 + parts(1) * 60
    End Function

    ''' <summary>
    ''' lblBell shows the next bell of today's schedule: class begin, break begin, break end (during
    ''' the break) or class end.
    ''' </summary>
    Public Sub SetBellTime()
        Dim bells As DataRow = DtSchedules(DtClassesInt.Rows(SelectedClass).Item(36)).Rows(SelectedClass)
        If CurrentTime < BeginClassTotSeconds Then
            lblBell.Text = bells.Item(0)
        ElseIf BeginBreakTotSeconds < EndBreakTotSeconds And CurrentTime < BeginBreakTotSeconds Then
            lblBell.Text = bells.Item(1)
        ElseIf BeginBreakTotSeconds < EndBreakTotSeconds And CurrentTime < EndBreakTotSeconds Then
            lblBell.Text = bells.Item(2)
        Else
            lblBell.Text = bells.Item(3)
        End If
        If breakOn = "yes" Then
            lblBell.BackColor = Color.PaleGreen
        Else
            lblBell.BackColor = Color.Lavender
        End If
    End Sub

    ''' <summary>
    ''' The Bell Schedules items take the schedule names edited in BellSchedules.
    ''' </summary>
    Public Sub RenameTmiSchedules()
        For i As Integer = 0 To 7
            TmiSchedules(i).Text = DtSchedulesOther.Rows(i).Item(0)
        Next
    End Sub

#End Region

#Region "timers"

    ''' <summary>
    ''' Puts the lengths TimerSetup held while a timer ran into the class row, in Save's columns.
    ''' </summary>
    Private Sub UpdateTimers()
        If TimersHeld = "yes" Then
            DtClassesInt.Rows(SelectedClass).Item(16) = hold45
            DtClassesInt.Rows(SelectedClass).Item(17) = hold46
            DtClassesInt.Rows(SelectedClass).Item(18) = hold47
            DtClassesInt.Rows(SelectedClass).Item(19) = hold48
            DtClassesInt.Rows(SelectedClass).Item(21) = hold56
            DtClassesInt.Rows(SelectedClass).Item(22) = hold57
            DtClassesInt.Rows(SelectedClass).Item(23) = hold58
            DtClassesInt.Rows(SelectedClass).Item(24) = hold59
            DtClassesInt.Rows(SelectedClass).Item(25) = hold60
            DtClassesInt.Rows(SelectedClass).Item(26) = hold61
            DtClassesInt.Rows(SelectedClass).Item(48) = hold62
            DtClassesInt.Rows(SelectedClass).Item(49) = hold63
            TimersHeld = "no"
        End If
    End Sub

    ''' <summary>
    ''' LblTimer shows "MM:SS"; a late prep below zero shows "-MM:SS".
    ''' </summary>
    Public Sub DisplayTime()
        Dim total As Integer = timerMinutes * 60 + timerSeconds
        Dim sign As String = ""
        If total < 0 Then sign = "-"
        total = Math.Abs(total)
        LblTimer.Text = sign & MinutesSeconds(total)
    End Sub

    Private Sub TmrTimer_Tick(sender As Object, e As EventArgs) Handles tmrTimer.Tick
        Dim total As Integer = timerMinutes * 60 + timerSeconds + timerDirection
        timerMinutes = total \ 60
        timerSeconds = total Mod 60
        DisplayTime()
        If timerDirection = -1 And total <= 0 Then
            tmrTimer.Stop()
            UpdateTimers()
            ' a break ends with its own sound, and the timer goes back to the all-purpose time
            If TimerMode = 4 Or TimerMode = 7 Then
                EndBreak()
                Exit Sub
            End If
            If TimerMode = 3 Then
                My.Computer.Audio.Stop()
                musicStarted = "no"
            End If
            PlaySoundEffect(20, 14)
            If TimerMode = 0 Then PrepTimeOn = 0
            If TimerMode = 5 Then CleanUpOn = 0
            If TimerMode = 2 Then
                ' intervals alternate the all-purpose time (16, 17) with the interval time (18, 19)
                IntervalRound += 1
                If IntervalRound Mod 2 = 1 Then
                    timerMinutes = DtClassesInt.Rows(SelectedClass).Item(18)
                    timerSeconds = DtClassesInt.Rows(SelectedClass).Item(19)
                Else
                    timerMinutes = DtClassesInt.Rows(SelectedClass).Item(16)
                    timerSeconds = DtClassesInt.Rows(SelectedClass).Item(17)
                End If
                DisplayTime()
                If timerMinutes * 60 + timerSeconds > 0 Then tmrTimer.Start()
            End If
            ChangeClockColors()
            SetIconImages()
        End If
    End Sub

    Private Sub LblTimer_MouseDown(sender As Object, e As MouseEventArgs) Handles LblTimer.MouseDown
        ' left: start/stop as the timer icon does; right: Quick Set
        If e.Button = MouseButtons.Left Then PicTimer_MouseDown(sender, e)
        If e.Button = MouseButtons.Right Then CmsLblTimer.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Quick Set: the item name gives the all-purpose time (Tmi15Sec, Tmi1Min ...), which then counts
    ''' down as Count Down does.
    ''' </summary>
    Private Sub TmiQuickSet_Click(sender As Object, e As EventArgs) Handles Tmi15Sec.Click, Tmi30Sec.Click, Tmi45Sec.Click,
            Tmi1Min.Click, Tmi2Min.Click, Tmi3Min.Click, Tmi4Min.Click, Tmi5Min.Click, Tmi6Min.Click, Tmi7Min.Click, Tmi8Min.Click,
            Tmi9Min.Click, Tmi10Min.Click, Tmi15Min.Click, Tmi20Min.Click, Tmi30Min.Click, Tmi40Min.Click, Tmi50Min.Click, Tmi60Min.Click
        Dim amount As Integer = Val(sender.Name.Substring(3))
        tmrTimer.Stop()
        UpdateTimers()
        If sender.Name.EndsWith("Sec") Then
            DtClassesInt.Rows(SelectedClass).Item(16) = 0
            DtClassesInt.Rows(SelectedClass).Item(17) = amount
        Else
            DtClassesInt.Rows(SelectedClass).Item(16) = amount
            DtClassesInt.Rows(SelectedClass).Item(17) = 0
        End If
        TimerMode = 1
        SetTimerTimes()
        tmrTimer.Start()
    End Sub

    Private Sub TmiIntervals_Click(sender As Object, e As EventArgs) Handles tmiIntervals.Click, TmiIntervalRc.Click
        TimerMode = 2
        IntervalRound = 0
        SetTimerTimes()
        If timerMinutes * 60 + timerSeconds > 0 Then
            tmrTimer.Start()
        Else
            MsgBox("All-purpose timer not set", MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub TmiResetTimer_Click(sender As Object, e As EventArgs) Handles tmiResetTimer.Click, TmiResetRc.Click, tmiReset.Click
        PlaySoundEffect(18, 12)
        TimerResetConfirm.TimerReset = "no"
        TimerResetConfirm.ShowDialog()
        If TimerResetConfirm.TimerReset = "yes" Then
            IntervalRound = 0
            SetTimerTimes()
        End If
    End Sub

    Private Sub TmiSkipBreak_Click(sender As Object, e As EventArgs) Handles TmiSkipBreak.Click
        ' the scheduled break only starts while BreakTaken (22) is not "yes"
        DtClassesStr.Rows(SelectedClass).Item(22) = "yes"
        If breakOn = "yes" Then EndBreak()
    End Sub

    Private Sub TmiTimers_Click(sender As Object, e As EventArgs) Handles TmiTimers.Click
        tmiCountDown.Checked = (TimerMode = 1)
        tmiCountUp.Checked = (TimerMode = 6)
        tmiIntervals.Checked = (TimerMode = 2)
        TmiEndBreak.Enabled = (breakOn = "yes")
    End Sub

#End Region

#Region "bottom bar"

    Private Sub TmrActivities_Tick(sender As Object, e As EventArgs) Handles TmrActivities.Tick
        ' counts only in class hours
        If ActivitySeconds > 0 And CurrentTime >= BeginClassTotSeconds And CurrentTime < EndClassTotSeconds Then
            ActivitySeconds -= 1
            LblActTimer.Text = MinutesSeconds(ActivitySeconds)
            If ActivitySeconds = 0 Then
                If SuppressActivitySound <> "yes" Then PlaySoundEffect(0, 0)
                NextActivity(1)
            End If
        End If
        SuppressActivitySound = "no"
    End Sub

    Private Sub LblActTimer_MouseDown(sender As Object, e As MouseEventArgs) Handles LblActTimer.MouseDown
        If e.Button = MouseButtons.Left Then
            If TmrActivities.Enabled = True Then
                TmrActivities.Stop()
                ActTimerPaused = "yes"
            Else
                TmrActivities.Start()
                ActTimerPaused = "no"
            End If
        End If
        If e.Button = MouseButtons.Right Then SetupActivitiesTimer()
    End Sub

    Private Sub TmrTargets_Tick(sender As Object, e As EventArgs) Handles TmrTargets.Tick
        ' shows the next target every three seconds, as TmrDates does for the dates
        NextTargetseconds += 1
        If NextTargetseconds >= 3 And LbTargets.Items.Count > 0 Then
            NextTargetseconds = 0
            If NextTarget > LbTargets.Items.Count - 1 Then
                NextTarget = 0
            End If
            LbTargets.SetSelected(NextTarget, True)
            LbTargets.SetSelected(NextTarget, False)
            NextTarget += 1
        End If
    End Sub

    Private Sub TmrBdayPicFlash_Tick(sender As Object, e As EventArgs) Handles TmrBdayPicFlash.Tick
        ' the balloons flash every half second
        Flasher += 1
        If Flasher >= 5 Then
            Flasher = 0
            If picBalloons.BackColor = Color.Yellow Then
                picBalloons.BackColor = SystemColors.Window
            Else
                picBalloons.BackColor = Color.Yellow
            End If
        End If
    End Sub

    Private Sub BtnVolume_MouseDown(sender As Object, e As MouseEventArgs) Handles btnVolume.MouseDown
        ' left: the program's sound effects on/off; right: the system's mute (it toggles)
        If e.Button = MouseButtons.Left Then
            If mute = "yes" Then
                mute = "no"
            Else
                mute = "yes"
            End If
        End If
        If e.Button = MouseButtons.Right Then
            SendMessage(Handle, WM_APPCOMMAND, Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE * &H10000))
        End If
    End Sub

#End Region

#Region "sounds"

    ''' <summary>
    ''' Plays the sound of one DtSounds event (settingColumn) unless the effects are muted. Sounds(n, 0)
    ''' keeps the resource name: the event's column name, with "Sound" added where a picture has that
    ''' name. A resource stream is used up by one play, so each play gets a new one.
    ''' </summary>
    Private Sub PlaySoundEffect(soundIndex As Integer, settingColumn As Integer)
        If mute = "yes" Then Exit Sub
        If Sounds Is Nothing Then ReDim Sounds(30, 0)
        If Sounds(soundIndex, 0) Is Nothing Then
            Sounds(soundIndex, 0) = Dtsounds.Columns(settingColumn).ColumnName
            If TypeOf My.Resources.ResourceManager.GetObject(Sounds(soundIndex, 0)) Is Image Then Sounds(soundIndex, 0) &= "Sound"
        End If
        My.Computer.Audio.Play(My.Resources.ResourceManager.GetStream(Sounds(soundIndex, 0)), AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Loops challenge music number column 54 (Challenge1 to Challenge8) until Audio.Stop.
    ''' </summary>
    Private Sub PlayChallengeWavs()
        If ChallengeWavs Is Nothing Then
            ReDim ChallengeWavs(7, 0)
            For i As Integer = 0 To 7
                ChallengeWavs(i, 0) = "Challenge" & i + 1
            Next
        End If
        My.Computer.Audio.Play(My.Resources.ResourceManager.GetStream(ChallengeWavs(DtClassesInt.Rows(SelectedClass).Item(54), 0)), AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub PlayChallengeSucceed()
        If mute = "yes" Then Exit Sub
        If ChallengeSucceed Is Nothing Then ChallengeSucceed = New Object(,) {{"ChallengeSucceed"}}
        My.Computer.Audio.Play(My.Resources.ResourceManager.GetStream(ChallengeSucceed(0, 0)), AudioPlayMode.Background)
    End Sub

#End Region

#Region "birthdays"

    ''' <summary>
    ''' BdayMonth (DtStudInt 8, the sparkle) is 1 for a student whose birthday, or half birthday
    ''' (column 11) when the class uses them, falls in this month and is not yet celebrated.
    ''' </summary>
    Private Sub BirthdayChecker()
        Dim bday As String
        For ss As Integer = 0 To 39
            bday = DtStudStr(SelectedClass).Rows(ss).Item(4)
            If DtClassesStr.Rows(SelectedClass).Item(15) = "yes" Then bday = DtStudStr(SelectedClass).Rows(ss).Item(11)
            If DtStudStr(SelectedClass).Rows(ss).Item(1) <> "empty" And DtStudStr(SelectedClass).Rows(ss).Item(3) <> "√" And Int(Val(bday)) = Now.Month Then
                DtStudInt(SelectedClass).Rows(ss).Item(8) = 1
            Else
                DtStudInt(SelectedClass).Rows(ss).Item(8) = 0
            End If
        Next
    End Sub

#End Region

End Class
