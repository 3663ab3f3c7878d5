Partial Public Class main

    '================================ VIEWS ====================================

    ' this opens the seat chart, with the flash line or whiteboard line under the toolbar
    Private Sub ViewNormal()
        Viewswap()
        PictureSetter()
        PicLabelsToFront()
    End Sub
    Private Sub TmiNormal_Click(sender As Object, e As EventArgs) Handles tmiNormal.Click
        PlaySoundEffect(18, 12)
        ViewNormal()
        CheckViewMenu()
    End Sub
    Private Sub TmiView_Click(sender As Object, e As EventArgs) Handles tmiView.Click
        PopulateViewMenu()
        CheckViewMenu()
    End Sub
    Private Sub UncheckViewMenu()
        TmiEmergencies.Checked = False
        tmiNormal.Checked = False
        tmiLearn.Checked = False
        TmiStudentOrder.Checked = False
        tmiWhiteBoard.Checked = False
        TmiViewWhiteboardOrFlash.Checked = False
        tmiOpenRTF.Checked = False
        tmiShowLessonPlan.Checked = False
        TmiActivity1.Checked = False
        tmiActivity2.Checked = False
        tmiActivity3.Checked = False
        tmiActivity4.Checked = False
        tmiActivity5.Checked = False
        tmiActivity6.Checked = False
        tmiActivity7.Checked = False
        tmiActivity8.Checked = False
    End Sub
    ''' <summary>
    ''' TextArea tells what the text area shows: 0 emergency procedures, 1 lesson plan, 2 an
    ''' activity, 3 the whole whiteboard, 4 an RTF file, 7 the presentation order.
    ''' </summary>
    Private Sub CheckViewMenu()
        UncheckViewMenu()
        If TextAreaOn = "yes" Then
            If TextArea = 0 Then TmiEmergencies.Checked = True
            If TextArea = 1 Then tmiShowLessonPlan.Checked = True
            If TextArea = 4 Then tmiOpenRTF.Checked = True
            If TextArea = 7 Then TmiStudentOrder.Checked = True
        End If
        If WhiteBoard = "yes" Then tmiWhiteBoard.Checked = True
        If learning = "yes" Then tmiLearn.Checked = True
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then tmiNormal.Checked = True
    End Sub

    '================================ TEXT AREA ====================================

    ' the text area fills the space between the flash/whiteboard line and the bottom tool bar
    Private Sub SetupRTF()
        Viewswap()
        Dim top As Integer
        If FlashWhite = "flash" Then
            top = RtfFlash1.Location.Y + RtfFlash1.Height
        Else
            top = rtbWhiteBoard.Location.Y + rtbWhiteBoard.Height
        End If
        rtbTextArea.Location = New Point(0, top)
        rtbTextArea.Size = New Size(PicHidden.Location.X + PicHidden.Width, picTarget.Location.Y - top)
        rtbTextArea.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(13), FontStyle.Regular)
        rtbTextArea.Clear()
        rtbTextArea.Visible = True
        rtbTextArea.BringToFront()
        TextAreaOn = "yes"
    End Sub
    ' Viewswap keeps the text area zoom in column 44, so every text area view takes it from there
    Private Sub ImposeZoomFactor()
        Dim zoom As Single = DtClassesInt.Rows(SelectedClass).Item(44)
        If zoom <= 1 / 64 Or zoom >= 64 Then zoom = 1
        rtbTextArea.ZoomFactor = zoom
    End Sub
    Private Sub ImposeRightMargin()
        rtbTextArea.RightMargin = (rtbTextArea.ClientSize.Width - SystemInformation.VerticalScrollBarWidth) / rtbTextArea.ZoomFactor
    End Sub
    Private Sub TmiActivity_Click(sender As Object, e As EventArgs) Handles TmiActivity1.Click, tmiActivity2.Click, tmiActivity3.Click, tmiActivity4.Click, tmiActivity5.Click, tmiActivity6.Click, tmiActivity7.Click, tmiActivity8.Click
        ' "TmiActivity1" to "tmiActivity8": the number is the activity, its description is in
        ' column 11 + number of the lesson (cn and ln were set by PopulateViewMenu)
        Dim n As Integer = CInt(sender.Name.Substring(11))
        PlaySoundEffect(18, 12)
        SetupRTF()
        rtbTextArea.Text = DtCourses(cn).Rows(ln).Item(11 + n)
        TextArea = 2
        ImposeZoomFactor()
        ImposeRightMargin()
        CheckViewMenu()
        sender.Checked = True
    End Sub
    ' a new random order of the students present; DtStudInt column 13 keeps each one's turn
    Private Sub TmiStudentOrder_Click(sender As Object, e As EventArgs) Handles TmiStudentOrder.Click
        Dim present As New List(Of Integer)
        For ss As Integer = 0 To 39
            DtStudInt(SelectedClass).Rows(ss).Item(13) = 0
            If StudentPresent(ss) Then present.Add(ss)
        Next
        ReDim Order(present.Count)
        OrderNum = 0
        Randomize()
        While present.Count > 0
            Dim pick As Integer = Int(present.Count * Rnd())
            Order(OrderNum) = present(pick)
            OrderNum += 1
            DtStudInt(SelectedClass).Rows(present(pick)).Item(13) = OrderNum
            present.RemoveAt(pick)
        End While
        PlaySoundEffect(18, 12)
        SetupRTF()
        For i As Integer = 0 To OrderNum - 1
            rtbTextArea.AppendText(CStr(i + 1) & ".  " & DtStudStr(SelectedClass).Rows(Order(i)).Item(1) & Environment.NewLine)
        Next
        TextArea = 7
        ImposeZoomFactor()
        ImposeRightMargin()
        CheckViewMenu()
    End Sub

    '================================ WHITEBOARD ====================================

    ''' <summary>
    ''' Shows the whiteboard in the line under the toolbar, or over the whole work area while
    ''' WhiteBoard is "yes". The file (column 34) is read the first time only; SaveWhiteBoard
    ''' writes it back.
    ''' </summary>
    Private Sub ViewWhiteBoard()
        HideFlash()
        Dim top As Integer = PicHidden.Location.Y + PicHidden.Height
        PicFont.Size = New Size(PicHidden.Height / 2, PicHidden.Height)
        PicFont.Location = New Point(PicHidden.Location.X + PicHidden.Width - PicFont.Width, top)
        rtbWhiteBoard.Location = New Point(0, top)
        If WhiteBoard = "yes" Then
            rtbWhiteBoard.Size = New Size(PicFont.Location.X, picTarget.Location.Y - top)
        Else
            rtbWhiteBoard.Size = New Size(PicFont.Location.X, PicHidden.Height)
        End If
        If whiteboardloaded <> "yes" Then
            rtbWhiteBoard.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Regular)
            Dim fileName As String = CD & "\" & DtClassesStr.Rows(SelectedClass).Item(34)
            rtbWhiteBoard.Clear()
            Try
                If My.Computer.FileSystem.FileExists(fileName) Then rtbWhiteBoard.LoadFile(fileName)
            Catch ex As Exception
                MsgBox("Oops, something went wrong--ViewWhiteBoard()")
            End Try
            whiteboardloaded = "yes"
            ' back to the line the caret was on when it was saved (column 43)
            Dim line As Integer = DtClassesInt.Rows(SelectedClass).Item(43)
            If line < rtbWhiteBoard.Lines.Length Then
                rtbWhiteBoard.SelectionStart = rtbWhiteBoard.GetFirstCharIndexFromLine(line)
                rtbWhiteBoard.ScrollToCaret()
            End If
        End If
        ' Viewswap keeps the whiteboard zoom in column 45
        Dim zoom As Single = DtClassesInt.Rows(SelectedClass).Item(45)
        If zoom > 1 / 64 And zoom < 64 Then rtbWhiteBoard.ZoomFactor = zoom
        rtbWhiteBoard.Visible = True
        PicFont.Visible = True
        rtbWhiteBoard.BringToFront()
        PicFont.BringToFront()
    End Sub
    ''' <summary>
    ''' With WhiteBoard "no" the text area is wanted, and its SetupRTF (Viewswap) keeps what is on
    ''' the whiteboard and puts it back in its line, so nothing is left to do here.
    ''' </summary>
    Private Sub SetupWhiteBoard()
        If WhiteBoard = "yes" Then
            ViewWhiteBoard()
            TextArea = 3
            TextAreaOn = "yes"
            rtbWhiteBoard.Focus()
        End If
    End Sub
    Private Sub TmiWhiteBoard_Click(sender As Object, e As EventArgs) Handles tmiWhiteBoard.Click
        PlaySoundEffect(18, 12)
        Viewswap()
        WhiteBoard = "yes"
        SetupWhiteBoard()
        CheckViewMenu()
    End Sub
    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        If rtbWhiteBoard.SelectedText <> "" Then
            rtbWhiteBoard.Cut()
            TmrCopyWait.Start()
        End If
    End Sub
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        If rtbWhiteBoard.SelectedText <> "" Then
            rtbWhiteBoard.Copy()
            TmrCopyWait.Start()
        End If
    End Sub
    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        rtbWhiteBoard.Paste()
    End Sub
    ' a short wait after a copy, while Viewswap leaves the sound alone
    Private Sub TmrCopyWait_Tick(sender As Object, e As EventArgs) Handles TmrCopyWait.Tick
        TmrCopyWait.Stop()
    End Sub

    '================================ FLASH CARDS ====================================

    ''' <summary>
    ''' The one-line flash strip under the toolbar: buttons, front, back and the font box, one
    ''' toolbar line high. The one-line mode columns are 66 to 69.
    ''' </summary>
    Private Sub FlashCardsNormal()
        Dim top As Integer = PicHidden.Location.Y + PicHidden.Height
        If WhiteBoard <> "yes" Then rtbWhiteBoard.Visible = False
        btnBack.Size = New Size(PicHidden.Height, PicHidden.Height)
        btnBack.Location = New Point(0, top)
        Locateflashbuttons()
        PicEditF1.Size = New Size(PicHidden.Height / 2, PicHidden.Height)
        PicEditF2.Size = PicEditF1.Size
        PicFont.Size = PicEditF1.Size
        ' btnForward sits where btnPause is, so the cards start after it
        Dim left As Integer = btnForward.Location.X + btnForward.Width
        Dim w As Integer = PicHidden.Location.X + PicHidden.Width - left - PicEditF1.Width * 3
        RtfFlash1.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.75, FontStyle.Regular)
        RtfFlash2.Font = RtfFlash1.Font
        RtfFlash1.Location = New Point(left, top)
        RtfFlash1.Size = New Size(w / 2, PicHidden.Height)
        PicEditF1.Location = New Point(RtfFlash1.Location.X + RtfFlash1.Width, top)
        RtfFlash2.Location = New Point(PicEditF1.Location.X + PicEditF1.Width, top)
        RtfFlash2.Size = New Size(w - RtfFlash1.Width, PicHidden.Height)
        PicEditF2.Location = New Point(RtfFlash2.Location.X + RtfFlash2.Width, top)
        PicFont.Location = New Point(PicEditF2.Location.X + PicEditF2.Width, top)
        origFlashLineHeight = RtfFlash1.Height
        origFlashLineWidth = RtfFlash1.Width
        ShowFlashBoxes()
        ApplyFlashMode(66, 67, 68, 69)
    End Sub
    ''' <summary>
    ''' Full-size cards: the buttons on a line under the toolbar, the front over the back, and the
    ''' four student boxes (picTL, picBL, picTR, picBR) in the corners beside them.
    ''' </summary>
    Public Sub ViewFlash()
        fullFlash = "yes"
        If CardsRead <> "yes" Then ReadCards()
        tmiFlashCards.BackColor = Color.PaleGreen
        rtbWhiteBoard.Visible = False
        Dim h As Integer = PicHidden.Height
        Dim top As Integer = PicHidden.Location.Y + h
        Dim right As Integer = PicHidden.Location.X + PicHidden.Width
        Dim side As Integer = h * 2
        picTL.Size = New Size(side, side)
        picBL.Size = picTL.Size
        picTR.Size = picTL.Size
        picBR.Size = picTL.Size
        picTL.Location = New Point(0, top)
        picTR.Location = New Point(right - side, top)
        picBL.Location = New Point(0, picTarget.Location.Y - side)
        picBR.Location = New Point(right - side, picTarget.Location.Y - side)
        btnLeftPoints.Size = New Size(side, h)
        btnRightPoints.Size = btnLeftPoints.Size
        btnLeftPoints.Location = New Point(0, top + side)
        btnRightPoints.Location = New Point(right - side, top + side)
        btnBack.Size = New Size(h, h)
        btnBack.Location = New Point(side, top)
        Locateflashbuttons()
        btnGoal.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.75, FontStyle.Bold)
        btnGoal.Size = New Size(h * 3, h)
        btnGoal.Location = New Point(BtnSkip.Location.X + BtnSkip.Width, top)
        GbNudChallenge.Location = New Point(btnGoal.Location.X + btnGoal.Width, top)
        PicEditF1.Size = New Size(h / 2, h)
        PicEditF2.Size = PicEditF1.Size
        PicFont.Size = PicEditF1.Size
        PicFont.Location = New Point(right - side - PicFont.Width, top)
        Dim cardH As Integer = (picTarget.Location.Y - top - h) / 2
        RtfFlash1.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(14), FontStyle.Regular)
        RtfFlash2.Font = RtfFlash1.Font
        RtfFlash1.Location = New Point(side, top + h)
        RtfFlash1.Size = New Size(right - side * 2 - PicEditF1.Width, cardH)
        PicEditF1.Location = New Point(RtfFlash1.Location.X + RtfFlash1.Width, RtfFlash1.Location.Y)
        RtfFlash2.Location = New Point(side, RtfFlash1.Location.Y + RtfFlash1.Height)
        RtfFlash2.Size = RtfFlash1.Size
        PicEditF2.Location = New Point(RtfFlash2.Location.X + RtfFlash2.Width, RtfFlash2.Location.Y)
        ShowFlashBoxes()
        ' column 64: 1 full size, 2 challenge, 3 competition (the same columns as CheckFlashMenu)
        Select Case DtClassesInt.Rows(SelectedClass).Item(64)
            Case 2
                ApplyFlashMode(70, 71, 72, 73)
            Case 3
                ApplyFlashMode(74, 75, 76, 77)
            Case Else
                ApplyFlashMode(63, 58, 65, 60)
        End Select
    End Sub
    Private Sub ShowFlashBoxes()
        RtfFlash1.Visible = True
        RtfFlash2.Visible = True
        PicEditF1.Visible = True
        PicEditF2.Visible = True
        PicFont.Visible = True
        RtfFlash1.BringToFront()
        RtfFlash2.BringToFront()
        PicEditF1.BringToFront()
        PicEditF2.BringToFront()
        PicFont.BringToFront()
    End Sub
    ''' <summary>
    ''' Applies one mode's columns: m automation (0 automated, 1 manual, 2 automated with random
    ''' student, 3 manual with random student), r order (0 random, 1 sequential), s sequence
    ''' numbers, v reversed. Automated modes show pause and time, manual ones back and forward.
    ''' </summary>
    Private Sub ApplyFlashMode(m As Integer, r As Integer, s As Integer, v As Integer)
        StopFlashTimer()
        PreviousDirection = 1
        If DtClassesInt.Rows(SelectedClass).Item(v) = 1 Then flop = "flopped"
        SequenceNumbers = DtClassesInt.Rows(SelectedClass).Item(s)
        If DtClassesInt.Rows(SelectedClass).Item(r) = 0 And Shuffled <> "yes" Then
            RandomCards()
            RtfFlash1.Text = ""
            RtfFlash2.Text = ""
            q = 0
        End If
        btnTime.Text = interval
        btnReverse.Visible = True
        btnReverse.BringToFront()
        If DtClassesInt.Rows(SelectedClass).Item(m) = 0 Or DtClassesInt.Rows(SelectedClass).Item(m) = 2 Then
            btnBack.Visible = False
            btnForward.Visible = False
            btnTime.Visible = True
            btnPause.Visible = True
            btnTime.BringToFront()
            btnPause.BringToFront()
            paused = "no"
            btnPause.BackgroundImage = My.Resources.Pause
            If cards1.Count > 0 Then tmrFlash.Start()
        Else
            btnTime.Visible = False
            btnPause.Visible = False
            btnBack.Visible = True
            btnForward.Visible = True
            btnBack.BringToFront()
            btnForward.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' The column of the current mode (column 64) for kind 0 automation, 1 order, 2 sequence
    ''' numbers, 3 reversed.
    ''' </summary>
    Private Function FlashColumn(kind As Integer) As Integer
        Select Case DtClassesInt.Rows(SelectedClass).Item(64)
            Case 0
                Return 66 + kind
            Case 2
                Return 70 + kind
            Case 3
                Return 74 + kind
            Case Else
                Dim fullSize() As Integer = {63, 58, 65, 60}
                Return fullSize(kind)
        End Select
    End Function
    ' puts a changed mode to work on the flash view that is showing
    Private Sub RestartFlash()
        If Challenge = "no" And (fullFlash = "yes" Or FlashWhite = "flash") Then
            ApplyFlashMode(FlashColumn(0), FlashColumn(1), FlashColumn(2), FlashColumn(3))
        End If
    End Sub
    Private Sub HideFlash()
        RtfFlash1.Visible = False
        RtfFlash2.Visible = False
        btnBack.Visible = False
        btnReverse.Visible = False
        btnPause.Visible = False
        btnForward.Visible = False
        btnTime.Visible = False
        BtnSkip.Visible = False
        PicEditF1.Visible = False
        PicEditF2.Visible = False
        PicFont.Visible = False
        Hideffstudents()
        For i As Integer = 0 To 3
            FlashPrevSS(i) = 40
        Next
        StopFlashTimer()
    End Sub
    ''' <summary>
    ''' Challenge and competition: the cards are stepped by hand and scored with the point buttons.
    ''' </summary>
    Private Sub ManualFlash()
        tmrFlash.Stop()
        RtfFlash1.Text = ""
        RtfFlash2.Text = ""
        swap = 0
        flashstep = "Q"
        PreviousDirection = 1
        q = 0
        If DtClassesInt.Rows(SelectedClass).Item(FlashColumn(1)) = 1 Then q = DtClassesInt.Rows(SelectedClass).Item(84)
        If q > cards1.Count - 1 Then q = 0
        btnTime.Visible = False
        btnPause.Visible = False
        btnBack.Visible = True
        btnForward.Visible = True
        btnLeftPoints.Visible = True
        GbNudChallenge.Visible = True
        btnGoal.Visible = True
        BtnSkip.Visible = True
        ' a single challenge puts its student in slot 1 (picBL)
        picBL.Visible = True
        If TwoOnTwo = "yes" Then
            btnRightPoints.Visible = True
            picTL.Visible = True
            picTR.Visible = True
            picBR.Visible = True
        End If
        btnLeftPoints.BringToFront()
        btnRightPoints.BringToFront()
        GbNudChallenge.BringToFront()
        btnGoal.BringToFront()
        BtnSkip.BringToFront()
        picTL.BringToFront()
        picBL.BringToFront()
        picTR.BringToFront()
        picBR.BringToFront()
    End Sub
    Private Sub Hideffstudents()
        For i As Integer = 0 To 3
            FlashCorner(i).Image = My.Resources.Right2
            If FlashPrevSS(i) <> 40 Then PutSelectedSeatBackhidden(FlashPrevSS(i))
        Next
    End Sub
    ''' <summary>
    ''' Shows a student in corner slot 0 to 3 (picTL, picBL, picTR, picBR). SeatPicker has already
    ''' picked selectedSeat when column 63 is 2; otherwise a student not in a corner is picked here.
    ''' </summary>
    Private Sub ShowFlashStudent(slot As Integer)
        If DtClassesInt.Rows(SelectedClass).Item(63) <> 2 Then
            EnoughFlashStudents()
            Dim candidates As New List(Of Integer)
            For ss As Integer = 0 To 39
                If StudentAvailable(ss) And Array.IndexOf(FlashPrevSS, ss) < 0 Then candidates.Add(ss)
            Next
            If OutofFlashStudents = "yes" Or candidates.Count = 0 Then
                MsgBox("No more students available")
                Exit Sub
            End If
            Randomize()
            selectedSeat = candidates(Int(candidates.Count * Rnd()))
        End If
        If FlashPrevSS(slot) <> 40 And FlashPrevSS(slot) <> selectedSeat Then PutSelectedSeatBackhidden(FlashPrevSS(slot))
        FlashPrevSS(slot) = selectedSeat
        FlashCorner(slot).Image = StudentPicture(selectedSeat)
        FlashCorner(slot).Visible = True
        FlashCorner(slot).BringToFront()
        DtPoints(SelectedClass).Rows(selectedSeat).Item(0) += 1
        DtPoints(SelectedClass).Rows(selectedSeat).Item(4) += 1
        If Challenge = "yes" Then DtPoints(SelectedClass).Rows(selectedSeat).Item(2) += 1
        PlaySoundEffect(12, 9)
    End Sub
    ' present, not out of the room, not hidden and not set aside for today
    Private Function StudentAvailable(ss As Integer) As Boolean
        Return DtStudInt(SelectedClass).Rows(ss).Item(1) = 0 And DtStudStr(SelectedClass).Rows(ss).Item(1) <> "empty" And DtStudInt(SelectedClass).Rows(ss).Item(11) = 0 And DtStudInt(SelectedClass).Rows(ss).Item(12) = 0 And DtStudInt(SelectedClass).Rows(ss).Item(26) = 0 And DtPoints(SelectedClass).Rows(ss).Item(10) = 0
    End Function
    ' the photo as PictureSetter loads it
    Public Function StudentPicture(ss As Integer) As Image
        Dim path As String = DtStudStr(SelectedClass).Rows(ss).Item(0)
        If path.StartsWith("\") Or path.StartsWith("/") Then path = CD & path
        If My.Computer.FileSystem.FileExists(path) Then
            Return Image.FromFile(path)
        Else
            Return Image.FromFile("desk.jpg")
        End If
    End Function
    ''' <summary>
    ''' Redraws the card on show in the order flop gives. With the front alone showing, the next
    ''' step shows its back; with both showing, the next step goes to the next card.
    ''' </summary>
    Private Sub Swapper()
        If cards1.Count = 0 Or RtfFlash1.Text = "" Then
            swap = 0
            Exit Sub
        End If
        Dim i As Integer
        If RtfFlash2.Text = "" Then
            i = q
            swap = 1
        Else
            i = q - 1
            swap = 0
        End If
        If i < 0 Then i = cards1.Count - 1
        If i > cards1.Count - 1 Then i = 0
        Dim front As String = cards1(i)
        Dim back As String = cards2(i)
        If flop <> "normal" Then
            front = cards2(i)
            back = cards1(i)
        End If
        If SequenceNumbers = 1 Then
            front = cards3(i) + ") " + front
            back = cards3(i) + ") " + back
        End If
        RtfFlash1.Text = front
        If RtfFlash2.Text <> "" Then RtfFlash2.Text = back
    End Sub
    Private Sub TmiFlashMode_Click(sender As Object, e As EventArgs) Handles tmiAutomated.Click, tmiManual.Click, tmiAutoRandom.Click, tmiManualRandom.Click
        Dim mode As Integer
        If sender Is tmiManual Then mode = 1
        If sender Is tmiAutoRandom Then mode = 2
        If sender Is tmiManualRandom Then mode = 3
        DtClassesInt.Rows(SelectedClass).Item(FlashColumn(0)) = mode
        RestartFlash()
        UncheckFlashMenu()
        CheckFlashMenu()
        tmiFlashCards.ShowDropDown()
    End Sub
    Private Sub TmiFlashOrder_Click(sender As Object, e As EventArgs) Handles tmiFlashSequential.Click, tmiFlashRandom.Click
        If sender Is tmiFlashSequential Then
            DtClassesInt.Rows(SelectedClass).Item(FlashColumn(1)) = 1
            ' reading the file again puts the cards back in their order
            ReadCards()
        Else
            DtClassesInt.Rows(SelectedClass).Item(FlashColumn(1)) = 0
            Shuffled = "no"
        End If
        RestartFlash()
        UncheckFlashMenu()
        CheckFlashMenu()
        tmiFlashCards.ShowDropDown()
    End Sub
    ' sequentially, from where the cards were left (column 84) or from the first card
    Private Sub TmiContinue_Click(sender As Object, e As EventArgs) Handles TmiContinue.Click, TmiStartOver.Click
        DtClassesInt.Rows(SelectedClass).Item(FlashColumn(1)) = 1
        If sender Is TmiStartOver Then DtClassesInt.Rows(SelectedClass).Item(84) = 0
        ReadCards()
        RestartFlash()
        UncheckFlashMenu()
        CheckFlashMenu()
        tmiFlashCards.ShowDropDown()
    End Sub
    Private Sub TmrFlash_Tick(sender As Object, e As EventArgs) Handles tmrFlash.Tick
        seconds += 1
        If seconds >= interval Then
            seconds = 0
            ' automated with random student: a student for every new front
            If swap = 0 And DtClassesInt.Rows(SelectedClass).Item(FlashColumn(0)) = 2 And DtClassesInt.Rows(SelectedClass).Item(11) > 1 Then
                SeatPicker()
            End If
            StepThroughCards(1)
        End If
    End Sub
    Private Sub TmiFlashSpeed_Click(sender As Object, e As EventArgs) Handles tmiSlower.Click, tmiFaster.Click
        If sender Is tmiSlower Then
            interval += 2
        ElseIf interval > 2 Then
            interval -= 2
        End If
        btnTime.Text = interval
    End Sub
    ' left steps forward as btnForward does, right steps back
    Private Sub RtfFlash_MouseDown(sender As Object, e As MouseEventArgs) Handles RtfFlash1.MouseDown, RtfFlash2.MouseDown
        If EditEnabled = "yes" Then Exit Sub
        If e.Button = MouseButtons.Left Then Forward()
        If e.Button = MouseButtons.Right Then
            StepThroughCards(-1)
            CurrentDirection = -1
        End If
    End Sub
    ' left larger, right smaller: the whiteboard (its line or full size) zooms, full-size cards keep
    ' their size in column 14, the one-line cards until the line is laid out again
    Private Sub PicFont_MouseDown(sender As Object, e As MouseEventArgs) Handles PicFont.MouseDown
        Dim change As Integer = 2
        If e.Button = MouseButtons.Right Then change = -2
        If fullFlash = "no" And (FlashWhite = "white" Or WhiteBoard = "yes") Then
            If rtbWhiteBoard.ZoomFactor + change / 10 > 0.2 Then rtbWhiteBoard.ZoomFactor += change / 10
            ZoomChangedWb = "yes"
        ElseIf fullFlash = "yes" Then
            If DtClassesInt.Rows(SelectedClass).Item(14) + change > 2 Then DtClassesInt.Rows(SelectedClass).Item(14) += change
            RtfFlash1.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(14), FontStyle.Regular)
        Else
            If RtfFlash1.Font.Size + change > 2 Then RtfFlash1.Font = New Font(RtfFlash1.Font.FontFamily, RtfFlash1.Font.Size + change)
        End If
        RtfFlash2.Font = RtfFlash1.Font
    End Sub
    ' lays the flash line out again once its wait is over
    Private Sub TmrSort_Tick(sender As Object, e As EventArgs) Handles TmrSort.Tick
        SortTicks += 1
        If SortTicks >= 10 Then
            TmrSort.Stop()
            SortTicks = 0
            If fullFlash = "no" And FlashWhite = "flash" And collapsed = "no" Then FlashCardsNormal()
        End If
    End Sub

    '================================ PRACTICE ====================================

    Private Sub TmiPractice_Click(sender As Object, e As EventArgs) Handles tmiPractice.Click
        CheckPracticeMenu()
    End Sub
    ' the questions of the group, numbered; answers stay hidden until asked for
    Private Sub ViewWarmupText()
        ClearWarmups()
        EditEnabled = "no"
        TmiSaveEdit.Enabled = False
        For i As Integer = 0 To Endwith - 1
            If AddNofQ + i < warmups1.Count Then
                If DtClassesInt.Rows(SelectedClass).Item(59) = 1 Then
                    txtWarmups(i).Text = CStr(i + 1) & ".  " & warmups2(AddNofQ + i)
                Else
                    txtWarmups(i).Text = CStr(i + 1) & ".  " & warmups1(AddNofQ + i)
                End If
            End If
        Next
        cn = DtClassesInt.Rows(SelectedClass).Item(37)
        If DtClassesInt.Rows(SelectedClass).Item(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass).Item(28)
        End If
        RtbT1.Text = "#" & CStr(groupNumber) & "--" & DtCourses(cn).Rows(ln).Item(24)
        If ShowAllQuestions = "yes" Then ShowAllQuest()
        ' previous practice needs sequential order; PreviousPractice says so itself when asked
        If previousPrac = "yes" And DtClassesInt.Rows(SelectedClass).Item(57) = 1 Then PreviousPractice()
    End Sub
    ''' <summary>
    ''' Multiple choice: row 1 asks the question of one of the group's items (RandomAnswer), rows 2
    ''' to 5 offer the answers of the group's items lettered A to D.
    ''' </summary>
    Private Sub ViewMCWarmupText()
        ClearWarmups()
        ResetWUcolors()
        EditEnabled = "no"
        TmiSaveEdit.Enabled = False
        MCLetters = New String() {"A", "B", "C", "D"}
        Dim questions As ArrayList = warmups1
        Dim answers As ArrayList = warmups2
        If DtClassesInt.Rows(SelectedClass).Item(83) = 1 Then
            questions = warmups2
            answers = warmups1
        End If
        Dim choices As Integer = Endwith - 1
        If warmups1.Count - MCAddNofQ < choices Then choices = warmups1.Count - MCAddNofQ
        If choices > 0 Then
            Randomize()
            RandomAnswer = Int(choices * Rnd())
            txtWarmups(0).Text = CStr(MCGroupNumber) & ".  " & questions(MCAddNofQ + RandomAnswer)
            For k As Integer = 0 To choices - 1
                txtWarmups(k + 1).Text = MCLetters(k) & ".  " & answers(MCAddNofQ + k)
            Next
        End If
        cn = DtClassesInt.Rows(SelectedClass).Item(37)
        If DtClassesInt.Rows(SelectedClass).Item(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass).Item(28)
        End If
        RtbT1.Text = "#" & CStr(MCGroupNumber) & "--" & DtCourses(cn).Rows(ln).Item(24)
    End Sub
    Private Sub ResetWUcolors()
        For i As Integer = 0 To 4
            txtWarmups(i).BackColor = Color.LightYellow
            txtAnswers(i).BackColor = Color.Lavender
            picWuStudents(i).BackColor = Color.LightYellow
            picWuStudentsx(i).BackColor = Color.Lavender
            PicEditWs(i).BackColor = SystemColors.Control
            PicEditAs(i).BackColor = SystemColors.Control
        Next
    End Sub
    ''' <summary>
    ''' Puts a new student in practice slot whichWU, left or right (wuPrevSS whichWU or whichWU +
    ''' 5): one who is in no other slot and was not the slot's last one.
    ''' </summary>
    Private Sub ShowWUstudent()
        Dim slot As Integer = WuSlot()
        Dim pic As PictureBox = WuSlotPicture()
        Dim prev As Integer = wuPrevSS(slot)
        wuPrevSS(slot) = 40
        Dim candidates As New List(Of Integer)
        For ss As Integer = 0 To 39
            If StudentAvailable(ss) And Array.IndexOf(wuPrevSS, ss) < 0 And ss <> prev Then candidates.Add(ss)
        Next
        If candidates.Count = 0 Then
            OutofStudents = "yes"
            pic.Image = Nothing
            If SelectingStudents <> "yes" Then MsgBox("No more students available")
            Exit Sub
        End If
        OutofStudents = "no"
        Randomize()
        selectedSeat = candidates(Int(candidates.Count * Rnd()))
        wuPrevSS(slot) = selectedSeat
        pic.Image = StudentPicture(selectedSeat)
        DtPoints(SelectedClass).Rows(selectedSeat).Item(0) += 1
        DtPoints(SelectedClass).Rows(selectedSeat).Item(4) += 1
        If SelectingStudents <> "yes" Then PlaySoundEffect(12, 9)
    End Sub
    ''' <summary>
    ''' Shows or hides the answer of row n in the answer line under it. Multiple choice marks the
    ''' right choice instead.
    ''' </summary>
    Private Sub ShowAnswer(n As Integer, show As Boolean)
        If MultipleChoice = "yes" Then
            If show Then
                txtWarmups(RandomAnswer + 1).BackColor = Color.PaleGreen
            Else
                txtWarmups(RandomAnswer + 1).BackColor = Color.LightYellow
            End If
        ElseIf AddNofQ + n < warmups1.Count Then
            If Not show Then
                txtAnswers(n).Text = ""
            ElseIf DtClassesInt.Rows(SelectedClass).Item(59) = 1 Then
                txtAnswers(n).Text = CStr(n + 1) & ".  " & warmups1(AddNofQ + n)
            Else
                txtAnswers(n).Text = CStr(n + 1) & ".  " & warmups2(AddNofQ + n)
            End If
        End If
        If show Then
            ShowingAnswers(n) = 1
        Else
            ShowingAnswers(n) = 0
        End If
    End Sub
    ' right click toggles the answer of the row
    Private Sub TxtWarmup_MouseDown(sender As Object, e As MouseEventArgs) Handles txtW1.MouseDown, txtW2.MouseDown, txtW3.MouseDown, txtW4.MouseDown, txtW5.MouseDown, txtA1.MouseDown, txtA2.MouseDown, txtA3.MouseDown, txtA4.MouseDown, txtA5.MouseDown
        If e.Button = MouseButtons.Right And warmupsOn = "yes" And EditEnabled <> "yes" Then
            Dim n As Integer = CInt(sender.Name.Substring(4)) - 1
            If MultipleChoice = "yes" Then n = 0
            ShowAnswer(n, ShowingAnswers(n) = 0)
        End If
    End Sub
    Private Sub TmiReveal_Click(sender As Object, e As EventArgs) Handles TmiReveal.Click
        If warmupsOn = "yes" Then
            For n As Integer = 0 To Endwith - 1
                ShowAnswer(n, True)
            Next
        End If
    End Sub
    ' a click on the title shows all the answers, or hides them again
    Private Sub RtbT1_Click(sender As Object, e As EventArgs) Handles RtbT1.Click
        If warmupsOn = "yes" And EditEnabled <> "yes" Then
            Dim show As Boolean = (ShowingAnswers(0) = 0)
            For n As Integer = 0 To Endwith - 1
                ShowAnswer(n, show)
            Next
        End If
    End Sub
    Private Sub PicFontPractice_MouseDown(sender As Object, e As MouseEventArgs) Handles PicFontPractice.MouseDown
        If e.Button = MouseButtons.Left Then DtClassesInt.Rows(SelectedClass).Item(15) += 1
        If e.Button = MouseButtons.Right And DtClassesInt.Rows(SelectedClass).Item(15) > 2 Then DtClassesInt.Rows(SelectedClass).Item(15) -= 1
        LayoutWarmups()
    End Sub

    '================================ EDITING IN PLACE ====================================

    ' BoxEdit: 0-4 question rows, 5-9 answer rows, 10 front, 11 back, 12 practice instructions
    Private Sub PicEdit_Click(sender As Object, e As EventArgs) Handles PicEditW1.Click, PicEditW2.Click, PicEditW3.Click, PicEditW4.Click, PicEditW5.Click, PicEditA1.Click, PicEditA2.Click, PicEditA3.Click, PicEditA4.Click, PicEditA5.Click, PicEditF1.Click, PicEditF2.Click, PicEditInstructions.Click
        Select Case sender.Name
            Case "PicEditF1"
                BoxEdit = 10
            Case "PicEditF2"
                BoxEdit = 11
            Case "PicEditInstructions"
                BoxEdit = 12
            Case Else
                BoxEdit = CInt(sender.Name.Substring(8)) - 1
                If sender.Name.StartsWith("PicEditA") Then BoxEdit += 5
        End Select
        CmsEdit.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub
    Private Function EditBox() As RichTextBox
        Select Case BoxEdit
            Case 10
                Return RtfFlash1
            Case 11
                Return RtfFlash2
            Case 12
                Return RtbT1
            Case Is > 4
                Return txtAnswers(BoxEdit - 5)
            Case Else
                Return txtWarmups(BoxEdit)
        End Select
    End Function
    Private Sub TmiEnableEdit_Click(sender As Object, e As EventArgs) Handles TmiEnableEdit.Click
        ' an answer row shows its answer to be edited
        If BoxEdit > 4 And BoxEdit < 10 And MultipleChoice <> "yes" Then
            If ShowingAnswers(BoxEdit - 5) = 0 Then ShowAnswer(BoxEdit - 5, True)
        End If
        ' the cards wait while one is edited
        If tmrFlash.Enabled Then
            tmrFlash.Stop()
            paused = "yes"
            btnPause.BackgroundImage = My.Resources.Play
        End If
        EditEnabled = "yes"
        TmiSaveEdit.Enabled = True
        EditBox().Focus()
    End Sub
    ''' <summary>
    ''' Writes the edited text back to the card or question it came from, without the number or
    ''' letter it was shown with. The set file itself is not rewritten.
    ''' </summary>
    Private Sub TmiSaveEdit_Click(sender As Object, e As EventArgs) Handles TmiSaveEdit.Click
        If EditEnabled <> "yes" Then Exit Sub
        Dim edited As String = EditBox().Text
        Select Case BoxEdit
            Case 10, 11
                ' swap is 1 while only the front shows (card q), 0 once the back shows (card q - 1)
                Dim i As Integer = q
                If swap = 0 Then i = q - 1
                If i < 0 Then i = cards1.Count - 1
                If SequenceNumbers = 1 And edited.StartsWith(cards3(i) & ") ") Then edited = edited.Substring(CStr(cards3(i)).Length + 2)
                If (BoxEdit = 10) = (flop = "normal") Then
                    cards1(i) = edited
                Else
                    cards2(i) = edited
                End If
                FlashChanged = "yes"
            Case 12
                If edited.Contains("--") Then edited = edited.Substring(edited.IndexOf("--") + 2)
                DtCourses(cn).Rows(ln).Item(24) = edited
                PracticeChanged = "yes"
            Case Else
                If edited.Contains(".  ") Then edited = edited.Substring(edited.IndexOf(".  ") + 3)
                Dim questions As ArrayList = warmups1
                Dim answers As ArrayList = warmups2
                If MultipleChoice = "yes" Then
                    If DtClassesInt.Rows(SelectedClass).Item(83) = 1 Then
                        questions = warmups2
                        answers = warmups1
                    End If
                    If BoxEdit = 0 Then questions(MCAddNofQ + RandomAnswer) = edited
                    If BoxEdit > 0 And BoxEdit < 5 Then answers(MCAddNofQ + BoxEdit - 1) = edited
                Else
                    If DtClassesInt.Rows(SelectedClass).Item(59) = 1 Then
                        questions = warmups2
                        answers = warmups1
                    End If
                    If BoxEdit < 5 Then
                        questions(AddNofQ + BoxEdit) = edited
                    Else
                        answers(AddNofQ + BoxEdit - 5) = edited
                    End If
                End If
                PracticeChanged = "yes"
        End Select
        EditEnabled = "no"
        TmiSaveEdit.Enabled = False
    End Sub

    '================================ DIALOGS ====================================

    Private Sub TmiBackgrounds_Click(sender As Object, e As EventArgs) Handles TmiBackgrounds.Click
        PlaySoundEffect(18, 12)
        BgImagesColors.ShowDialog()
        BgImagesColors.BringToFront()
    End Sub

End Class
