' Runs the challenge and competition flash card modes and the warm-up student slots on the main
' form. The Challenge, Competition, full-size and one-line menu items write a mode code into
' column 64 of the selected class row in DtClassesInt, plus option columns. Challenge and
' Competition then call ChallengeAnd2on2 to reset scores, timers and view, and every path finishes
' with CheckFlashMenu, which rebuilds the menu check marks from that row. The warm-up slot
' handlers set the shared fields whichWU, wuPosition and selectedSeat before calling WuStudent.
' Option Compare Text makes the "yes"/"no" flag comparisons case-insensitive.
Option Compare Text
Imports System.ComponentModel 'This allows referring to 'Backgroundworker
Imports System.Threading 'This allows referring to 'Sleep
Imports System.IO 'this allows deleting files and folders
Imports System.Data.OleDb 'This describes the database
Imports System.Text 'this allows the soundrecoder to work correctly
Imports System.Data.SqlClient
Imports System.Media
Partial Public Class main
    Inherits System.Windows.Forms.Form

    '    ''register variables, the shared program variables

    ' this opens the students view when selected
    Private Sub TmiViewNormal_Click(sender As Object, e As EventArgs) Handles tmiViewNormal.Click
        ' Redraws the student picture only when no full-screen flash, warm-up or text area view is
        ' showing; otherwise the click does nothing.
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then
            PictureSetter()
        End If
    End Sub
    Private Sub TmiProfile_Click(sender As Object, e As EventArgs) Handles tmiProfile.Click
        ShowStudentProfile()
    End Sub

    Private Sub TmiMultipleStudents_Click(sender As Object, e As EventArgs)
        ' Sets the same multi-student flag that ChallengeAnd2on2 sets when a challenge starts.
        ffmulti = "yes"
    End Sub
    ' this used to manage when you select the teacher's button AKA left panel
    Private Sub LeftPointup()
        ' flashstep alternates between "A" and "Q" on each call, and a point is added only on the
        ' step from "A" to "Q". Starting at "Q", the first call just moves to "A" and the second
        ' call scores, so a point needs two calls.
        Select Case flashstep
            Case Is = "A"
                flashstep = "Q"

                leftPoints += 1
                btnLeftPoints.Text = leftPoints

                ' The button text is converted to a number for this comparison, so the win branch
                ' fires only when the count equals the target exactly; going from 5 to 6 against a
                ' target of 5 does not fire it again.
                If btnLeftPoints.Text = nudChallenge.Value Then
                    My.Computer.Audio.Stop()
                    tmrTimer.Stop()
                    UpdateTimers()
                    ' Yellow marks the winning side; nothing in this file sets the colour back.
                    btnLeftPoints.BackColor = Color.Yellow
                    PlayChallengeSucceed()
                    musicStarted = "no"

                End If
            Case Else
                flashstep = "A" ' this tells the program that the next step should be answers, so clicking on the captain will cause the card to be answers
        End Select
    End Sub
    Private Sub Btnleftpoints_mousedown(sender As Object, e As MouseEventArgs) Handles btnLeftPoints.MouseDown
        ' A right click takes a point away with no lower limit, so the score can go below zero.
        ' The win check runs only on left clicks.
        If (e.Button = MouseButtons.Right) Then
            leftPoints -= 1
            btnLeftPoints.Text = leftPoints
        End If
        If (e.Button = MouseButtons.Left) Then
            leftPoints += 1
            btnLeftPoints.Text = leftPoints

            ' Reaching the target here stops the music and colours the button but leaves the timer
            ' running, unlike LeftPointup.
            If btnLeftPoints.Text = nudChallenge.Value Then
                My.Computer.Audio.Stop()
                musicStarted = "no"
                btnLeftPoints.BackColor = Color.Yellow

            End If
        End If

    End Sub

    Private Sub Btnrightpoints_mousedown(sender As Object, e As MouseEventArgs) Handles btnRightPoints.MouseDown
        ' Mirrors the left button, but a win also plays sound effect 6.
        If (e.Button = MouseButtons.Right) Then
            rightPoints -= 1
            btnRightPoints.Text = rightPoints
        End If
        If (e.Button = MouseButtons.Left) Then
            rightPoints += 1
            btnRightPoints.Text = rightPoints

            If btnRightPoints.Text = nudChallenge.Value Then
                My.Computer.Audio.Stop()
                musicStarted = "no"
                PlaySoundEffect(6, 4)
                btnRightPoints.BackColor = Color.Yellow
            End If
        End If

    End Sub

    Private Sub nudChallenge_mousedown(sender As Object, e As MouseEventArgs) Handles nudChallenge.MouseDown
        If (e.Button = MouseButtons.Right) Then
            ' Assigning an empty ContextMenuStrip stops the control's default edit menu from
            ' showing on right click.
            nudChallenge.ContextMenuStrip = New ContextMenuStrip()
            ' A right click sets the target to the number of cards in the set. NumericUpDown
            ' throws if the count lies outside the control's Minimum to Maximum range.
            nudChallenge.Value = cards1.Count
        End If
    End Sub

    Public Sub ChallengeAnd2on2()
        ' Refuses to start while the timer shows zero. Callers have already written the mode
        ' columns and view flags before this check, so an early exit leaves those changes in
        ' place.
        If LblTimer.Text = "00:00" Then
            MsgBox("please set your timer first")
            Exit Sub
        End If
        If fullFlash = "no" Then
            Viewswap()
            ViewFlash()
        End If

        My.Computer.Audio.Stop()

        Hideffstudents()

        For i As Integer = 0 To 3
            ' 40 is the value this code treats as an empty seat slot, as the warm-up handlers
            ' below skip it, so this clears the four remembered flash students.
            FlashPrevSS(i) = 40
        Next
        HideChallengeButtons()
        tmrTimer.Stop()
        UpdateTimers()
        ' TimerMode is assigned before SetTimerTimes is called.
        TimerMode = 3
        SetTimerTimes()

        musicStarted = "no"
        ' The button text and its counter are reset together because the win checks compare the
        ' text, not the counter.
        btnLeftPoints.Text = 0
        leftPoints = 0
        btnRightPoints.Text = 0
        rightPoints = 0
        ffmulti = "yes"
        Challenge = "yes"
        ' Every new round starts with a target of 5 points. A right click on the target box
        ' changes it to the card count.
        nudChallenge.Value = 5

        ' TwoOnTwo is derived again from column 64, so it overwrites the value the menu handlers
        ' set just before calling here. Mode 3 (Competition) gives "yes", and mode 2 (Challenge)
        ' gives "no".
        If DtClassesInt.Rows(SelectedClass).ItemArray(64) = 3 Then
            TwoOnTwo = "yes"
        Else : TwoOnTwo = "no"
        End If

        ManualFlash()
        ChangeClockColors()
        btnForward.BackgroundImage = My.Resources.Forward
        btnBack.BackgroundImage = My.Resources.Back
        PlaySoundEffect(18, 12)
    End Sub

    Private Sub TmiChallenge_Click(sender As Object, e As EventArgs) Handles tmiChallenge.Click
        If cards1.Count > 0 Then
            TwoOnTwo = "no"
            Challenge = "yes"
            fullFlash = "yes"
            Viewswap()
            ViewFlash()

            ' Column 64 is written before ChallengeAnd2on2 runs so that its TwoOnTwo test sees
            ' mode 2. In mode 2, CheckFlashMenu reads its options from columns 70 to 73, so the
            ' values put into 63 and 66 don't change the menu marks.
            DtClassesInt.Rows(SelectedClass)(64) = 2 'challenge
            DtClassesInt.Rows(SelectedClass)(63) = 1 'Automated
            DtClassesInt.Rows(SelectedClass)(66) = 1 ' Random

            ChallengeAnd2on2()
            UncheckFlashMenu()

            CheckFlashMenu()

            ' Reopens the drop-down so the user sees the new check marks straight away.
            tmiFlashCards.ShowDropDown()


        Else


        End If
    End Sub

    Private Sub TmiCompetition_Click(sender As Object, e As EventArgs) Handles TmiCompetition.Click
        ' Same sequence as the Challenge item, but it stores mode 3, which CheckFlashMenu reads
        ' from columns 74 to 77. Unlike Challenge, it warns the user when no card set is loaded.
        If cards1.Count > 0 Then
            TwoOnTwo = "yes"
            Challenge = "yes"
            fullFlash = "yes"
            Viewswap()
            ViewFlash()
            DtClassesInt.Rows(SelectedClass)(64) = 3
            DtClassesInt.Rows(SelectedClass)(63) = 1
            DtClassesInt.Rows(SelectedClass)(66) = 1
            ChallengeAnd2on2()
            UncheckFlashMenu()
            CheckFlashMenu()

            tmiFlashCards.ShowDropDown()
        Else
            MsgBox("Select a flash card set file in the Lesson Planner")


        End If
    End Sub

    Private Sub PicCalendar_Click(sender As Object, e As EventArgs) Handles picCalendar.Click
        ' Clicking the calendar picture starts or stops the date timer.
        If tmrDates.Enabled = True Then
            tmrDates.Stop()
        Else
            tmrDates.Start()
        End If
    End Sub
    Private Sub SelectLeftStudents()
        If warmupsOn = "yes" Then
            SelectingStudents = "yes"
            ' Fills each left warm-up slot in turn. A slot with a remembered seat (not 40)
            ' preselects that seat; otherwise selectedSeat keeps its last value. When WuStudent
            ' reports no students left, the counter jumps to the last index so Next ends the loop.
            ' For example, with 5 questions and no students left at i = 1, i becomes 4, then 5,
            ' and the loop exits.
            For i As Integer = 0 To (NumberOfQuestions - 1)
                whichWU = i
                wuPosition = "left"
                If wuPrevSS(whichWU) <> 40 Then
                    selectedSeat = wuPrevSS(whichWU)
                End If
                WuStudent()
                If OutofStudents = "yes" Then
                    i = (NumberOfQuestions - 1)
                End If
            Next
            ' SelectingStudents is "yes" only while the batch runs, and the sound plays once after
            ' all slots are filled.
            SelectingStudents = "no"
            PlaySoundEffect(12, 9)
        End If
    End Sub
    Private Sub SelectRightStudents()
        If warmupsOn = "yes" Then
            SelectingStudents = "yes"
            For i As Integer = 0 To (NumberOfQuestions - 1)
                whichWU = i
                wuPosition = "right"
                ' Right-side slots keep their remembered seats at offset 5, so wuPrevSS holds left
                ' slots in 0 to 4 and right slots in 5 to 9.
                If wuPrevSS(whichWU + 5) <> 40 Then
                    selectedSeat = wuPrevSS(whichWU + 5)
                End If
                WuStudent()
                If OutofStudents = "yes" Then
                    i = (NumberOfQuestions - 1)
                End If
            Next
            SelectingStudents = "no"
            PlaySoundEffect(12, 9)
        End If
    End Sub
    Private Sub PicWuStud1_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud1.MouseDown
        whichWU = 0
        wuPosition = "left"
        ' Slot state is set before checking the button, so both the context menu and WuStudent act
        ' on this slot.
        If wuPrevSS(whichWU) <> 40 Then
            selectedSeat = wuPrevSS(whichWU)
        End If
        If e.Button = MouseButtons.Right Then
            ' A right click opens the student selector at the cursor, and a left click fills the
            ' slot directly.
            cmsStudentSelector.Show(MousePosition.X, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud2_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud2.MouseDown
        whichWU = 1
        wuPosition = "left"
        If wuPrevSS(whichWU) <> 40 Then
            selectedSeat = wuPrevSS(whichWU)
        End If
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud3_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud3.MouseDown
        whichWU = 2
        wuPosition = "left"
        If wuPrevSS(whichWU) <> 40 Then
            selectedSeat = wuPrevSS(whichWU)
        End If
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud4_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud4.MouseDown
        whichWU = 3
        wuPosition = "left"
        If wuPrevSS(whichWU) <> 40 Then
            selectedSeat = wuPrevSS(whichWU)
        End If
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud5_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud5.MouseDown
        whichWU = 4
        wuPosition = "left"
        If wuPrevSS(whichWU) <> 40 Then
            selectedSeat = wuPrevSS(whichWU)
        End If
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud1x_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud1x.MouseDown
        whichWU = 0
        wuPosition = "right"
        ' Right-side slots read the remembered seat at index whichWU + 5.
        If wuPrevSS(whichWU + 5) <> 40 Then
            selectedSeat = wuPrevSS(whichWU + 5)
        End If
        If e.Button = MouseButtons.Right Then
            ' The menu is moved left by its own width so it opens toward the centre of the form
            ' rather than past the right edge.
            cmsStudentSelector.Show(MousePosition.X - cmsStudentSelector.Width, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud2x_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud2x.MouseDown
        whichWU = 1
        ' Here wuPosition is set after the remembered seat is read, but still before either button
        ' action.
        If wuPrevSS(whichWU + 5) <> 40 Then
            selectedSeat = wuPrevSS(whichWU + 5)
        End If
        wuPosition = "right"
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X - cmsStudentSelector.Width, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud3x_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud3x.MouseDown
        whichWU = 2
        If wuPrevSS(whichWU + 5) <> 40 Then
            selectedSeat = wuPrevSS(whichWU + 5)
        End If
        wuPosition = "right"
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X - cmsStudentSelector.Width, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub PicWuStud4x_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud4x.MouseDown
        whichWU = 3
        If wuPrevSS(whichWU + 5) <> 40 Then
            selectedSeat = wuPrevSS(whichWU + 5)
        End If
        wuPosition = "right"
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X - cmsStudentSelector.Width, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub

    Private Sub PicWuStud5x_MouseDown(sender As Object, e As MouseEventArgs) Handles picWuStud5x.MouseDown
        whichWU = 4
        If wuPrevSS(whichWU + 5) <> 40 Then
            selectedSeat = wuPrevSS(whichWU + 5)
        End If
        wuPosition = "right"
        If e.Button = MouseButtons.Right Then
            cmsStudentSelector.Show(MousePosition.X - cmsStudentSelector.Width, MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            WuStudent()
        End If
    End Sub
    Private Sub UncheckFlashMenu()
        ' Clears every mode and option check mark and disables only the option items. The four
        ' mode items stay enabled, and Continue/Start Over are left to CheckFlashMenu.
        tmiFullSize.Checked = False
        TmiFlash1Line.Checked = False
        tmiChallenge.Checked = False
        TmiCompetition.Checked = False
        tmiAutomated.Checked = False
        tmiManual.Checked = False
        tmiAutoRandom.Checked = False
        tmiManualRandom.Checked = False
        tmiFlashSequential.Checked = False
        tmiFlashRandom.Checked = False
        TmiShowSequenceNumbers.Checked = False
        TmiHideSequenceNumbers.Checked = False
        TmiReverse.Checked = False

        tmiAutomated.Enabled = False
        tmiManual.Enabled = False
        tmiAutoRandom.Enabled = False
        tmiManualRandom.Enabled = False
        tmiFlashSequential.Enabled = False
        tmiFlashRandom.Enabled = False
        TmiShowSequenceNumbers.Enabled = False
        TmiHideSequenceNumbers.Enabled = False
        TmiReverse.Enabled = False
    End Sub
    Private Sub EnableFlashMenus()
        ' Re-enables the option items that UncheckFlashMenu disabled.
        TmiReverse.Enabled = True
        tmiAutomated.Enabled = True
        tmiManual.Enabled = True
        tmiAutoRandom.Enabled = True
        tmiManualRandom.Enabled = True
        tmiFlashSequential.Enabled = True
        tmiFlashRandom.Enabled = True
        TmiShowSequenceNumbers.Enabled = True
        TmiHideSequenceNumbers.Enabled = True
        TmiReverse.Enabled = True
    End Sub
    Private Sub CheckFlashMenu()
        ' Every rebuild starts from a cleared and disabled menu, so any mode code not matched
        ' below leaves only Continue or Start Over checked. This includes 5 (whiteboard) and 0
        ' when FlashWhite is "white".
        UncheckFlashMenu()

        ' Column 84 is 0 for Start Over; any other value checks Continue.
        If DtClassesInt.Rows(SelectedClass).Item(84) = 0 Then
            TmiContinue.Checked = False
            TmiStartOver.Checked = True
        Else
            TmiStartOver.Checked = False
            TmiContinue.Checked = True
        End If
        ' Mode 0, the one-line view, keeps its options in column 66 (advance mode 0 to 3), 67 (0
        ' random, 1 sequential), 68 (sequence numbers) and 69 (reverse). A value outside the
        ' listed ones leaves that group unchecked.
        If (DtClassesInt.Rows(SelectedClass)(64) = 0 And (FlashWhite = "flash")) Then
            TmiFlash1Line.Checked = True
            EnableFlashMenus()
            If DtClassesInt.Rows(SelectedClass)(66) = 0 Then tmiAutomated.Checked = True
            If DtClassesInt.Rows(SelectedClass)(66) = 1 Then tmiManual.Checked = True
            If DtClassesInt.Rows(SelectedClass)(66) = 2 Then tmiAutoRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(66) = 3 Then tmiManualRandom.Checked = True

            If DtClassesInt.Rows(SelectedClass)(67) = 0 Then tmiFlashRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(67) = 1 Then tmiFlashSequential.Checked = True

            If DtClassesInt.Rows(SelectedClass)(68) = 0 Then TmiHideSequenceNumbers.Checked = True
            If DtClassesInt.Rows(SelectedClass)(68) = 1 Then TmiShowSequenceNumbers.Checked = True

            If DtClassesInt.Rows(SelectedClass)(69) = 1 Then TmiReverse.Checked = True
        End If
        ' Full-size mode 1 uses its own columns: 58 for order, 60 for reverse, 63 for advance mode
        ' and 65 for sequence numbers.
        If DtClassesInt.Rows(SelectedClass)(64) = 1 Then
            EnableFlashMenus()

            tmiFullSize.Checked = True
            If DtClassesInt.Rows(SelectedClass)(58) = 0 Then tmiFlashRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(58) = 1 Then tmiFlashSequential.Checked = True

            If DtClassesInt.Rows(SelectedClass)(60) = 0 Then TmiReverse.Checked = False
            If DtClassesInt.Rows(SelectedClass)(60) = 1 Then TmiReverse.Checked = True

            If DtClassesInt.Rows(SelectedClass)(63) = 0 Then tmiAutomated.Checked = True
            If DtClassesInt.Rows(SelectedClass)(63) = 1 Then tmiManual.Checked = True
            If DtClassesInt.Rows(SelectedClass)(63) = 2 Then tmiAutoRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(63) = 3 Then tmiManualRandom.Checked = True

            If DtClassesInt.Rows(SelectedClass)(65) = 0 Then TmiHideSequenceNumbers.Checked = True
            If DtClassesInt.Rows(SelectedClass)(65) = 1 Then TmiShowSequenceNumbers.Checked = True
        End If
        ' Challenge mode 2 keeps its options in columns 70 to 73, using the same value meanings as
        ' mode 0.
        If DtClassesInt.Rows(SelectedClass)(64) = 2 Then
            EnableFlashMenus()
            tmiChallenge.Checked = True
            If DtClassesInt.Rows(SelectedClass)(70) = 0 Then tmiAutomated.Checked = True
            If DtClassesInt.Rows(SelectedClass)(70) = 1 Then tmiManual.Checked = True
            If DtClassesInt.Rows(SelectedClass)(70) = 2 Then tmiAutoRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(70) = 3 Then tmiManualRandom.Checked = True

            If DtClassesInt.Rows(SelectedClass)(71) = 0 Then tmiFlashRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(71) = 1 Then tmiFlashSequential.Checked = True

            If DtClassesInt.Rows(SelectedClass)(72) = 0 Then TmiHideSequenceNumbers.Checked = True
            If DtClassesInt.Rows(SelectedClass)(72) = 1 Then TmiShowSequenceNumbers.Checked = True

            If DtClassesInt.Rows(SelectedClass)(73) = 1 Then TmiReverse.Checked = True
        End If
        ' Competition mode 3 reads columns 74 to 77 but does not call EnableFlashMenus, so its
        ' option items are checked while still disabled.
        If DtClassesInt.Rows(SelectedClass)(64) = 3 Then
            TmiCompetition.Checked = True
            If DtClassesInt.Rows(SelectedClass)(74) = 0 Then tmiAutomated.Checked = True
            If DtClassesInt.Rows(SelectedClass)(74) = 1 Then tmiManual.Checked = True
            If DtClassesInt.Rows(SelectedClass)(74) = 2 Then tmiAutoRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(74) = 3 Then tmiManualRandom.Checked = True

            If DtClassesInt.Rows(SelectedClass)(75) = 0 Then tmiFlashRandom.Checked = True
            If DtClassesInt.Rows(SelectedClass)(75) = 1 Then tmiFlashSequential.Checked = True

            If DtClassesInt.Rows(SelectedClass)(76) = 0 Then TmiHideSequenceNumbers.Checked = True
            If DtClassesInt.Rows(SelectedClass)(76) = 1 Then TmiShowSequenceNumbers.Checked = True

            If DtClassesInt.Rows(SelectedClass)(77) = 1 Then TmiReverse.Checked = True
        End If
    End Sub
  
    Private Sub TmiFlashCards_Click(sender As Object, e As EventArgs) Handles tmiFlashCards.Click
        CheckFlashMenu()
    End Sub

    Private Sub TmiFullSize_Click(sender As Object, e As EventArgs) Handles tmiFullSize.Click
        If cards1.Count > 0 Then
            Viewswap()
            fullFlash = "yes"
            ' Stores mode 1 so CheckFlashMenu marks the full-size item and reads the full-size
            ' option columns.
            DtClassesInt.Rows(SelectedClass)(64) = 1
            ViewFlash()
            UncheckFlashMenu()
            CheckFlashMenu()
            tmiFlashCards.ShowDropDown()
            ' The sound plays only when column 58 is 1, the value CheckFlashMenu shows as
            ' sequential order.
            If DtClassesInt.Rows(SelectedClass)(58) = 1 Then
                PlaySoundEffect(18, 12)
            End If
        Else
            MsgBox("Select a flash card set file in the Lesson Planner")


        End If
    End Sub
    Private Sub FlashWhite1Line()

        If cards1.Count > 0 Then
            ' Switches between the one-line flash view and the whiteboard. The mode code in column
            ' 64 (0 or 5), string column 14 and FlashWhite are changed together, because
            ' CheckFlashMenu needs both mode 0 and FlashWhite "flash" to mark the one-line item.
            If (FlashWhite = "white") Then
                DtClassesInt.Rows(SelectedClass)(64) = 0
                DtClassesStr.Rows(SelectedClass)(14) = "flash"
                FlashWhite = "flash"
                FlashCardsNormal()
            Else
                DtClassesInt.Rows(SelectedClass)(64) = 5
                DtClassesStr.Rows(SelectedClass)(14) = "white"
                FlashWhite = "white"

                ViewWhiteBoard()
            End If
            ' Uses the same test as the Normal view item, so the student picture is redrawn only
            ' when no other full view is active.
            If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then
                PictureSetter()
            End If
            UncheckFlashMenu()
            CheckFlashMenu()
            tmiFlashCards.ShowDropDown()

        Else
            MsgBox("Select a flash card set file in the Lesson Planner")


        End If
    End Sub
    ''' <summary>
    ''' The one-line item and the whiteboard-or-flash item share this handler, so either one toggles
    ''' the view.
    ''' </summary>
    Private Sub TmiFlash1Line_Click(sender As Object, e As EventArgs) Handles TmiFlash1Line.Click, TmiViewWhiteboardOrFlash.Click
        FlashWhite1Line()
    End Sub

    Private Sub TmiHideSequenceNumbers_Click(sender As Object, e As EventArgs) Handles TmiHideSequenceNumbers.Click
        ' Writes the setting to the column of the current mode (0 to 68, 1 to 65, 2 to 72, 3 to
        ' 76). For any other mode no column changes, but SequenceNumbers is still set below.
        If DtClassesInt.Rows(SelectedClass)(64) = 0 Then DtClassesInt.Rows(SelectedClass)(68) = 0
        If DtClassesInt.Rows(SelectedClass)(64) = 1 Then DtClassesInt.Rows(SelectedClass)(65) = 0
        If DtClassesInt.Rows(SelectedClass)(64) = 2 Then DtClassesInt.Rows(SelectedClass)(72) = 0
        If DtClassesInt.Rows(SelectedClass)(64) = 3 Then DtClassesInt.Rows(SelectedClass)(76) = 0
        UncheckFlashMenu()
        CheckFlashMenu()
        SequenceNumbers = 0
        tmiFlashCards.ShowDropDown()

    End Sub

    Private Sub TmiShowSequenceNumbers_Click(sender As Object, e As EventArgs) Handles TmiShowSequenceNumbers.Click
        ' Same column mapping as the Hide handler, storing 1 instead of 0, and it sets the global
        ' SequenceNumbers to 1.
        If DtClassesInt.Rows(SelectedClass)(64) = 0 Then DtClassesInt.Rows(SelectedClass)(68) = 1
        If DtClassesInt.Rows(SelectedClass)(64) = 1 Then DtClassesInt.Rows(SelectedClass)(65) = 1
        If DtClassesInt.Rows(SelectedClass)(64) = 2 Then DtClassesInt.Rows(SelectedClass)(72) = 1
        If DtClassesInt.Rows(SelectedClass)(64) = 3 Then DtClassesInt.Rows(SelectedClass)(76) = 1
        UncheckFlashMenu()
        CheckFlashMenu()
        SequenceNumbers = 1
        tmiFlashCards.ShowDropDown()

    End Sub

End Class
