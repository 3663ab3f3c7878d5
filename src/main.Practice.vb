' Runs the practice (warm-up) view of the main form. Questions from warmups1 or warmups2 are paged
' in groups of NumberOfQuestions rows, and each row pairs a question box, an answer box and
' student-pick pictures. ShowWarmups and ShowMultipleChoice load the list, set the page offset and
' button states, then call LayoutWarmups before the text is filled. Plain mode keeps its page in
' AddNofQ and groupNumber, and saves groupNumber in column 29 of the class row; multiple-choice
' mode uses MCAddNofQ and MCGroupNumber and always restarts at group 1. Seat slots in wuPrevSS and
' FlashPrevSS hold 40 for no student, since seats run 0 to 39, and Option Compare Text makes the
' string comparisons here case-insensitive.
Option Compare Text
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class main
    Inherits Form

    Private Sub BtnNextWU__MouseDown(sender As Object, e As MouseEventArgs) Handles btnNextWU.MouseDown
        ' These shared fields are left set to the last right-hand slot so that WuStudent, which
        ' reads them, acts on that slot next. Only a left click pages forward.
        whichWU = 4
        wuPosition = "right"
        If e.Button = MouseButtons.Left Then
            If MultipleChoice = "no" Then
                BtnNext()
            Else
                BtnMCNext()
            End If
        End If
    End Sub

    Private Sub BtnNext()
        ' The page advances only if items remain past the current page. With 12 items and 5 rows,
        ' an offset of 5 becomes 10 and the group becomes 3; at offset 10, 12 > 15 fails and
        ' nothing moves.
        If warmups1.Count > AddNofQ + NumberOfQuestions Then
            groupNumber += 1
            DtClassesInt.Rows(SelectedClass).Item(29) = groupNumber
            AddNofQ += NumberOfQuestions
        End If
        If AddNofQ > 0 Then
            btnPrevWU.Enabled = True
        End If

        ' Next is disabled once the current page reaches the end. From the example above, 10 + 5
        ' >= 12, so Next goes grey.
        If AddNofQ + NumberOfQuestions >= warmups1.Count Then
            btnNextWU.Enabled = False
        Else
            btnNextWU.Enabled = True
        End If
        ViewWarmupText()
    End Sub
    Private Sub BtnMCNext()
        If warmups1.Count > MCAddNofQ + NumberOfQuestions Then
            MCGroupNumber += 1
            ' Multiple-choice pages step by one less than the row count, so consecutive pages
            ' overlap. With 5 rows and 12 items, the offset goes 0, 4, 8, and Next is disabled at
            ' 8 because 8 + 5 >= 12.
            MCAddNofQ += NumberOfQuestions - 1
        End If
        If MCAddNofQ > 0 Then
            btnPrevWU.Enabled = True
        End If

        If MCAddNofQ + NumberOfQuestions >= warmups1.Count Then
            btnNextWU.Enabled = False
        Else
            btnNextWU.Enabled = True
        End If
        ' All ten picked-student slots (left 0-4, right 5-9) are reset to the 40 sentinel, so no
        ' student stays attached to the new questions.
        For x = 0 To 9
            wuPrevSS(x) = 40
        Next
        FiftyFiftyOn = "no"
        ViewMCWarmupText()
    End Sub
    Private Sub BtnPrevWU_Click(sender As Object, e As EventArgs) Handles btnPrevWU.Click
        If MultipleChoice = "no" Then
            PrevWU()
        Else
            PrevMC()
        End If
    End Sub
    Private Sub PrevWU()
        ' Group 1 is the floor. The new group is saved back to the class row so the page survives
        ' reopening through ShowWarmups.
        If groupNumber > 1 Then
            groupNumber -= 1
            DtClassesInt.Rows(SelectedClass).Item(29) = groupNumber
        End If
        ' The offset never drops below zero. A value smaller than one page is left as it is rather
        ' than made negative.
        If Not AddNofQ < NumberOfQuestions Then
            AddNofQ -= NumberOfQuestions
        End If
        If AddNofQ = 0 Then
            btnPrevWU.Enabled = False
        Else
            btnPrevWU.Enabled = True
        End If
        ViewWarmupText()

        ' Next stays enabled unless the view is on the first group and the list is shorter than
        ' one page.
        If groupNumber < 2 And warmups1.Count < NumberOfQuestions Then
            btnNextWU.Enabled = False
        Else
            btnNextWU.Enabled = True
        End If
    End Sub
    Private Sub PrevMC()
        If MCGroupNumber > 1 Then
            MCGroupNumber -= 1
        End If
        If Not MCAddNofQ < NumberOfQuestions - 1 Then
            MCAddNofQ -= NumberOfQuestions - 1
        End If
        ' Previous is disabled at offset 0 or group 1, whichever comes first, so the two
        ' multiple-choice counters can't walk past the start.
        If MCAddNofQ = 0 Or MCGroupNumber = 1 Then
            btnPrevWU.Enabled = False
        Else
            btnPrevWU.Enabled = True
        End If
        FiftyFiftyOn = "no"
        ViewMCWarmupText()
        If MCGroupNumber < 2 And warmups1.Count < NumberOfQuestions - 1 Then
            btnNextWU.Enabled = False
        Else
            btnNextWU.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Copies the current group to every one of the first eight class rows whose column 1 matches
    ''' the selected class's, so classes sharing that value share one page position.
    ''' </summary>
    Private Sub GroupNumberAll()
        For x = 0 To 7
            If DtClassesStr.Rows(x).Item(1) = DtClassesStr.Rows(SelectedClass).Item(1) Then
                DtClassesInt.Rows(x).Item(29) = groupNumber
            End If
        Next
    End Sub
    Public Sub LayoutWarmups()
        PicEditInstructions.Visible = True

        ' The toolbar row is sized from PicHidden's height. The prev, rev, next and 50/50 buttons
        ' are squares of that height, and the two small pictures are half as wide.
        PicEditInstructions.Size = New Size(PicHidden.Height / 2, PicHidden.Height)
        btnPrevWU.Visible = True
        btnPrevWU.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.8, FontStyle.Bold)
        btnPrevWU.Size = New Size(PicHidden.Height, PicHidden.Height)
        btnRevWu.Visible = True
        btnRevWu.Font = New Font("Wingdings 3", DtClassesInt.Rows(SelectedClass).Item(12) * 0.8, FontStyle.Bold)
        btnRevWu.Size = New Size(PicHidden.Height, PicHidden.Height)
        btnNextWU.Visible = True
        btnNextWU.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.8, FontStyle.Bold)
        btnNextWU.Size = New Size(PicHidden.Height, PicHidden.Height)
        PicFontPractice.Visible = True
        PicFontPractice.Size = New Size(btnPrevWU.Width / 2, PicHidden.Height)
        Btn5050.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.8, FontStyle.Bold)
        Btn5050.Size = btnPrevWU.Size
        Dim wbloc As Integer
        ' The toolbar sits directly under whichever panel is showing, the flash card or the
        ' whiteboard.
        If FlashWhite = "flash" Then
            wbloc = RtfFlash1.Location.Y + RtfFlash1.Height
        Else
            wbloc = rtbWhiteBoard.Location.Y + rtbWhiteBoard.Height
        End If
        RtbT1.Visible = True
        RtbT1.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.85, FontStyle.Bold)
        ' When column 78 is 0 the 50/50 button is hidden and the title box RtbT1 starts at x = 0.
        ' Otherwise the button takes the left edge and the title is narrowed by its width. In both
        ' cases the title fills whatever width the buttons to its right leave.
        If DtClassesInt.Rows(SelectedClass).Item(78) = 0 Then
            RtbT1.Location = New Point(0, wbloc)
            Btn5050.Visible = False
            RtbT1.Size = New Size(PicHidden.Location.X + PicHidden.Width - btnPrevWU.Width - btnRevWu.Width - btnNextWU.Width - PicFontPractice.Width - PicEditInstructions.Width, picCollapse.Height)
        Else
            Btn5050.Visible = True
            Btn5050.BringToFront()
            Btn5050.Location = New Point(0, wbloc)
            RtbT1.Location = New Point(Btn5050.Width, wbloc)
            RtbT1.Size = New Size(PicHidden.Location.X + PicHidden.Width - btnPrevWU.Width - btnRevWu.Width - btnNextWU.Width - PicFontPractice.Width - PicEditInstructions.Width - Btn5050.Width, picCollapse.Height)
        End If
        ' Each control is placed at the right edge of the one before it, in this order:
        ' instructions, prev, rev, next, font picture.
        PicEditInstructions.Location = New Point(RtbT1.Location.X + RtbT1.Width, RtbT1.Location.Y)
        btnPrevWU.Location = New Point(PicEditInstructions.Location.X + PicEditInstructions.Width, RtbT1.Location.Y)
        btnRevWu.Location = New Point(btnPrevWU.Location.X + btnPrevWU.Width, btnPrevWU.Location.Y)
        btnNextWU.Location = New Point(btnRevWu.Location.X + btnRevWu.Width, btnRevWu.Location.Y)
        PicFontPractice.Location = New Point(btnNextWU.Location.X + btnNextWU.Width, btnRevWu.Location.Y)
        ' Row height splits the space between the title bottom and picTarget evenly over the rows.
        ' For example, 500 pixels over 5 rows gives 100; the question box takes the top 50 and the
        ' answer box the bottom 50. Row width uses the ratio of class columns 5 and 6 scaled to
        ' that height.
        wuPicH = (picTarget.Location.Y - RtbT1.Location.Y - RtbT1.Height) / NumberOfQuestions
        wuPicW = DtClassesInt.Rows(SelectedClass).Item(5) / DtClassesInt.Rows(SelectedClass).Item(6) * wuPicH
        picSelectW = wuPicW / 4
        ' All five question-box positions are set even when fewer rows are shown, so later rows
        ' can be positioned relative to row 0.
        txtWarmups(0).Location = New Point(wuPicW + picSelectW, RtbT1.Location.Y + RtbT1.Height)
        txtWarmups(1).Location = New Point(txtWarmups(0).Location.X, txtWarmups(0).Location.Y + wuPicH)
        txtWarmups(2).Location = New Point(txtWarmups(0).Location.X, txtWarmups(1).Location.Y + wuPicH)
        txtWarmups(3).Location = New Point(txtWarmups(0).Location.X, txtWarmups(2).Location.Y + wuPicH)
        txtWarmups(4).Location = New Point(txtWarmups(0).Location.X, txtWarmups(3).Location.Y + wuPicH)
        ' Only the first Endwith rows are made visible. ShowWarmups clamps Endwith to the item
        ' count, so short lists show fewer rows.
        For x = 0 To Endwith - 1
            picWuStudents(x).Visible = True
            picWuStudents(x).Size = New Size(picSelectW, wuPicH / 2)
            picWuStudents(x).Location = New Point(wuPicW, txtWarmups(x).Location.Y)
            PicEditWs(x).Size = New Size(picSelectW, picWuStudents(x).Height)
            PicEditAs(x).Size = New Size(picSelectW, picWuStudents(x).Height)
            txtWarmups(x).Visible = True
            txtWarmups(x).Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(15), FontStyle.Bold)
            If MultipleChoice = "yes" Then
                txtWarmups(x).Size = New Size(RtbT1.Width + (btnPrevWU.Width * 4) + PicFontPractice.Width + PicEditInstructions.Width - (wuPicW * 2) - picWuStud1.Width - PicEditWs(x).Width, wuPicH / 2)
            Else
                txtWarmups(x).Size = New Size(RtbT1.Width + (btnPrevWU.Width * 3) + PicFontPractice.Width + PicEditInstructions.Width - (wuPicW * 2) - picWuStud1.Width - PicEditWs(x).Width, wuPicH / 2)
            End If
            PicEditWs(x).Location = New Point(txtWarmups(x).Location.X + txtWarmups(x).Width, txtWarmups(x).Location.Y)
            PicEditWs(x).Visible = True
            PicEditAs(x).Visible = True
            txtAnswers(x).Visible = True
            txtAnswers(x).Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(15), FontStyle.Bold)
            PicEditAs(x).Location = New Point(picWuStudents(x).Location.X, picWuStudents(x).Location.Y + picWuStudents(x).Height)

            txtAnswers(x).Size = New Size(txtWarmups(x).Width, txtWarmups(x).Height)
            txtAnswers(x).Location = New Point(txtWarmups(x).Location.X, txtWarmups(x).Location.Y + txtWarmups(x).Height)
            picWuStudentsx(x).Visible = True
            picWuStudentsx(x).Size = New Size(picSelectW, wuPicH / 2)
            picWuStudentsx(x).Location = New Point(PicEditWs(x).Location.X, txtAnswers(x).Location.Y)
            ' The Next state is recomputed here from whichever mode's offset is active. Every pass
            ' gives the same result.
            If (MultipleChoice = "yes" And MCAddNofQ + NumberOfQuestions >= warmups1.Count) Or (MultipleChoice <> "yes" And AddNofQ + NumberOfQuestions >= warmups1.Count) Then
                btnNextWU.Enabled = False
            Else
                btnNextWU.Enabled = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns every top menu item to the neutral colour, so only the highlighted section stands
    ''' out.
    ''' </summary>
    Private Sub RecolorMenus()
        tmiClasses.BackColor = SystemColors.ControlLight
        tmiBellSchedules.BackColor = SystemColors.ControlLight
        tmiLayouts.BackColor = SystemColors.ControlLight
        tmiFlashCards.BackColor = SystemColors.ControlLight
        tmiPractice.BackColor = SystemColors.ControlLight
        tmiView.BackColor = SystemColors.ControlLight
        TmiTimers.BackColor = SystemColors.ControlLight
        TmiPlanning.BackColor = SystemColors.ControlLight
        TmiClassNorms.BackColor = SystemColors.ControlLight
        TmiHelp.BackColor = SystemColors.ControlLight
    End Sub
    Public Sub ShowWarmups()
        Viewswap()
        tmiPractice.BackColor = Color.PaleGreen
        ' Rows per page come from column 56. The saved group in column 29 is turned into an item
        ' offset, so group 3 with 5 rows starts at item 10.
        NumberOfQuestions = DtClassesInt.Rows(SelectedClass).Item(56)
        Endwith = NumberOfQuestions
        groupNumber = DtClassesInt.Rows(SelectedClass).Item(29)
        AddNofQ = groupNumber * NumberOfQuestions - NumberOfQuestions
        warmupsOn = "yes"
        MultipleChoice = "no"
        Rollover = 0
        ' The list must be loaded before the randomising step and the count checks below. Column
        ' 57 = 0 selects random order, and PreviousPractice treats 1 as sequential mode.
        ReadWarmups()
        If DtClassesInt.Rows(SelectedClass).Item(57) = 0 Then
            RandomPractice()
        End If
        If AddNofQ = 0 Then
            btnPrevWU.Enabled = False
        Else
            btnPrevWU.Enabled = True
        End If
        ' Endwith is clamped so that LayoutWarmups never shows rows past the end of a short list.
        If warmups1.Count < Endwith Then
            Endwith = warmups1.Count
        End If
        If AddNofQ + NumberOfQuestions < warmups1.Count Then
            btnNextWU.Enabled = True
        Else
            btnNextWU.Enabled = False
        End If
        ' Columns 61 and 62 turn the previous-practice and show-all options into the "yes"/"no"
        ' flags used elsewhere.
        If DtClassesInt.Rows(SelectedClass).Item(61) = 1 Then
            previousPrac = "yes"
        Else
            previousPrac = "no"
        End If
        If DtClassesInt.Rows(SelectedClass).Item(62) = 1 Then
            ShowAllQuestions = "yes"
        Else
            ShowAllQuestions = "no"
        End If
        LayoutWarmups()
        ViewWarmupText()
        ResetWUcolors()
        PlaySoundEffect(18, 12)
    End Sub
    Public Sub ShowMultipleChoice()
        Viewswap()
        tmiPractice.BackColor = Color.PaleGreen
        ' Multiple choice always uses five rows and starts from the first group; its position is
        ' not read from the class row.
        NumberOfQuestions = 5
        Endwith = 5
        MCGroupNumber = 1
        MCAddNofQ = 0
        warmupsOn = "yes"
        Rollover = 0
        MultipleChoice = "yes"
        ShowAllQuestions = "no"
        previousPrac = "no"
        ReadWarmups()
        If DtClassesInt.Rows(SelectedClass).Item(82) = 0 Then
            RandomPractice()
        End If
        btnPrevWU.Enabled = False
        ' A list shorter than five items fills one page at most, so Next starts disabled.
        If warmups1.Count < Endwith Then
            Endwith = warmups1.Count
            btnNextWU.Enabled = False
        Else
            btnNextWU.Enabled = True
        End If

        LayoutWarmups()
        ViewMCWarmupText()
        ResetWUcolors()
        PlaySoundEffect(18, 12)
    End Sub
    Private Sub ClearWarmups()
        For x = 0 To 4
            txtWarmups(x).Text = ""
            txtAnswers(x).Text = ""
            ' Clears the per-row shown-answer flags together with the text, so no row keeps an
            ' answer state from the previous questions.
            ShowingAnswers(x) = 0
        Next
    End Sub
    Private Sub Main_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The test menu toggles only when exactly Ctrl and Shift are held with T. Any extra
        ' modifier breaks the equality.
        If e.KeyCode = Keys.T AndAlso e.Modifiers = (Keys.Shift Or Keys.Control) Then
            If TmiTest.Visible = False Then
                TmiTest.Visible = True
            Else
                TmiTest.Visible = False
            End If
        End If
    End Sub
    Private Sub ShowAllQuest()
        ' The course row index from column 28 is reset to 0, and saved, when it points past the
        ' rows of DtCourses(cn).
        If DtClassesInt.Rows(SelectedClass).Item(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
            DtClassesInt.Rows(SelectedClass).Item(28) = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass).Item(28)
        End If
        If warmupsOn = "yes" Then
            Dim lnumber As Integer = 1
            For x = 0 To NumberOfQuestions - 1
                ' Two pages are shown at once: item x+AddNofQ goes in the question box and the
                ' matching item one page later goes in the answer box. Rows whose second item
                ' doesn't exist are left untouched.
                If ShowAllQuestions = "yes" And x + AddNofQ + NumberOfQuestions < warmups1.Count Then
                    If DtClassesInt.Rows(SelectedClass).Item(59) = 0 Then
                        ' Because lnumber rises each pass, row x is numbered 2x+1 and its answer
                        ' 2x+2. Row 0 gives 1 and 2, and row 1 gives 3 and 4. Column 59 picks
                        ' warmups2 instead of warmups1.
                        txtWarmups(x).Text = CStr(x + lnumber) + ".  " + warmups1(x + AddNofQ)
                        txtAnswers(x).Text = CStr(x + lnumber + 1) + ".  " + warmups1(x + AddNofQ + NumberOfQuestions)
                    Else
                        txtWarmups(x).Text = CStr(x + lnumber) + ".  " + warmups2(x + AddNofQ)
                        txtAnswers(x).Text = CStr(x + lnumber + 1) + ".  " + warmups2(x + AddNofQ + NumberOfQuestions)
                    End If
                    lnumber += 1
                    RtbT1.Text = "#" + CStr(groupNumber) + ", & #" + CStr(groupNumber + 1) + "--" + DtCourses(cn).Rows(ln).Item(24)
                End If
            Next
        End If
    End Sub
    Private Sub PreviousPractice()
        ' This shows only in sequential mode with warm-ups open. Any other case gets the message,
        ' even when the only problem is that warm-ups are closed.
        If DtClassesInt.Rows(SelectedClass).Item(57) = 1 And warmupsOn = "yes" Then
            Dim ppgn As Integer
            If groupNumber > 1 Then
                ' The offset of the page before the current one is used. Group 3 with 5 rows gives
                ' 5, so items 5-9 fill the answer boxes, numbered 1-5. Group 1 has no earlier page
                ' and returns silently.
                ppgn = NumberOfQuestions * (groupNumber - 2)
            Else
                Exit Sub
            End If
            For b = 0 To NumberOfQuestions - 1
                txtAnswers(b).Text = CStr(b + 1) + ".  " + warmups1(b + ppgn)
            Next
        Else
            MsgBox("This feature requires sequential mode", vbOKOnly)
            Exit Sub
        End If
    End Sub
    Private Sub HidePreviousPractice()
        For x = 0 To NumberOfQuestions - 1
            txtAnswers(x).Text = ""
        Next
    End Sub
    Private Sub HideWarmups()
        ' Clearing warmupsOn makes ShowAllQuest and PreviousPractice do nothing. Both lists are
        ' emptied, so the next Show call must reload them.
        warmupsOn = "no"
        For x = 0 To txtWarmups.Count - 1

            txtWarmups(x).Visible = False
            txtAnswers(x).Visible = False
            picWuStudents(x).Visible = False
            picWuStudentsx(x).Visible = False
            PicEditAs(x).Visible = False
            PicEditWs(x).Visible = False
        Next
        RtbT1.Visible = False
        Btn5050.Visible = False
        PicEditInstructions.Visible = False
        btnPrevWU.Visible = False
        btnRevWu.Visible = False
        btnNextWU.Visible = False
        PicFontPractice.Visible = False
        warmups1.Clear()
        warmups2.Clear()
    End Sub
    Private Sub HideSeat(s)
        ' Setting column 12 marks the student hidden. The eligibility counts below skip such rows,
        ' and the three menus are rebuilt to reflect it.
        DtStudInt(SelectedClass).Rows(s).Item(12) = 1
        GbSeats(s).Visible = False
        PopulateCMSRandom()
        PopulateTmiUnhide()
        PopulateCmsStudentSelector()

    End Sub
    ''' <summary>
    ''' Only the seat boxes are hidden here; student data is unchanged.
    ''' </summary>
    Private Sub HideSeats()
        For x = 0 To 39
            GbSeats(x).Visible = False
        Next
    End Sub
    Private Sub EnoughFlashStudents()
        OutofFlashStudents = "no"
        TotalFlashPresent = 0
        TotalFlashSelected = 0
        For x = 0 To 39
            ' A student counts as available only if the column 1 flag is 0, the name isn't
            ' "empty", columns 11 and 12 (hidden) are 0, and points column 10 is 0.
            If DtStudInt(SelectedClass).Rows(x).Item(1) = 0 And DtStudStr(SelectedClass).Rows(x).Item(1) <> "empty" And DtStudInt(SelectedClass).Rows(x).Item(11) = 0 And DtStudInt(SelectedClass).Rows(x).Item(12) = 0 And DtPoints(SelectedClass).Rows(x).Item(10) = 0 Then
                TotalFlashPresent += 1
            End If
        Next

        ' Students already in the four flash slots are subtracted. With 6 available and 4 slots
        ' filled, 2 remain and the flag stays "no"; it becomes "yes" only at 0 or fewer.
        For x = 0 To 3
            If FlashPrevSS(x) <> 40 Then
                TotalFlashSelected += 1
            End If
        Next
        If TotalFlashPresent - TotalFlashSelected <= 0 Then
            OutofFlashStudents = "yes"
        End If
    End Sub
    Private Sub EnoughWUStudents()
        OutofStudents = "no"
        TotalPresent = 0
        TotalSelected = 0
        For x = 0 To 39
            If DtStudInt(SelectedClass).Rows(x).Item(1) = 0 And DtStudStr(SelectedClass).Rows(x).Item(1) <> "empty" And DtStudInt(SelectedClass).Rows(x).Item(11) = 0 And DtStudInt(SelectedClass).Rows(x).Item(12) = 0 And DtPoints(SelectedClass).Rows(x).Item(10) = 0 Then
                TotalPresent += 1
            End If
        Next
        ' Each shown row has a left slot x and a right slot x+5, and both are counted as taken
        ' when they differ from 40.
        For x = 0 To NumberOfQuestions - 1
            If wuPrevSS(x) <> 40 Then
                TotalSelected += 1
            End If
            If wuPrevSS(x + 5) <> 40 Then
                TotalSelected += 1
            End If
        Next
        If TotalPresent - TotalSelected <= 0 Then
            OutofStudents = "yes"
        End If
    End Sub
    Public Sub WuStudent()
        ' On the left or right side, a student already in the slot loses one from points column 4,
        ' and also from column 0 unless losePoint is "yes". Their seat is then put back before
        ' ShowWUstudent runs.
        If wuPosition = "left" Then
            If wuPrevSS(whichWU) <> 40 Then
                If losePoint = "yes" Then
                    DtPoints(SelectedClass).Rows(wuPrevSS(whichWU)).Item(4) -= 1
                Else
                    DtPoints(SelectedClass).Rows(wuPrevSS(whichWU)).Item(4) -= 1
                    DtPoints(SelectedClass).Rows(wuPrevSS(whichWU)).Item(0) -= 1
                End If
                PutSelectedSeatBackhidden(wuPrevSS(whichWU))
            End If
            ShowWUstudent()
        End If
        If wuPosition = "right" Then
            If wuPrevSS(whichWU + 5) <> 40 Then
                If losePoint = "yes" Then
                    DtPoints(SelectedClass).Rows(wuPrevSS(whichWU + 5)).Item(4) -= 1
                Else
                    DtPoints(SelectedClass).Rows(wuPrevSS(whichWU + 5)).Item(4) -= 1
                    DtPoints(SelectedClass).Rows(wuPrevSS(whichWU + 5)).Item(0) -= 1
                End If
                PutSelectedSeatBackhidden(wuPrevSS(whichWU + 5))
            End If
            ShowWUstudent()
        End If
        If wuPosition = "top" Then
            ' Column 4 is capped at 999. At 998 one more click gives 999, and later clicks change
            ' nothing. The student shows light blue when column 16 is 1.
            If DtPoints(SelectedClass).Rows(selectedSeat).Item(4) < 999 Then
                DtPoints(SelectedClass).Rows(selectedSeat).Item(4) += 1
                DtPoints(SelectedClass).Rows(selectedSeat).Item(0) += 1
                txtStudent.Text = DtStudStr(SelectedClass).Rows(selectedSeat).Item(1)
                If DtStudInt(SelectedClass).Rows(selectedSeat).Item(16) = 1 Then
                    txtStudent.BackColor = Color.LightBlue
                Else
                    txtStudent.BackColor = SystemColors.Window
                End If
                TxtStudentSS = selectedSeat
            End If
        End If
    End Sub
    ''' <summary>
    ''' Finds the seat whose column 1 name equals RCStudent. Setting x to 39 ends the loop, so a
    ''' duplicated name resolves to the lowest seat, and no match leaves selectedSeat unchanged.
    ''' </summary>
    Public Sub FindRCStudent()
        For x = 0 To 39
            If RCStudent = DtStudStr(SelectedClass).Rows(x).Item(1) Then
                selectedSeat = x
                x = 39
            End If
        Next
    End Sub
End Class
