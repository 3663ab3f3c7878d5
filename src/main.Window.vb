' Drives the main teaching window: it toggles flash-card numbering and direction, collapses the
' form into a small always-on-top strip and restores it, relays out the screen on resize, and
' loads and saves RTF text for the text area, whiteboard and lesson export. The handlers share
' form-level state with the rest of the class, such as per-class settings rows in DtClassesInt and
' DtClassesStr, string flags compared against "yes"/"no" and the card index q. Collapse and Expand
' rely on Main_Resize and the Collapsing flag to decide whether a window-state change triggers a
' full relayout. IsFileOpen sets thisFileInUse, which every file load or save checks before
' touching the file.
Option Compare Text

Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites the visible flash-card boxes so each begins with its entry from cards3 and ") ".
    ''' Whichever side appears in which box follows flop, and any box that is empty is left alone so
    ''' a hidden answer stays hidden.
    ''' </summary>
    Private Sub ShowFlashSequenceNumbers()
        Dim i As Integer 'iterator for most recently seen card
        'cards1 is a list of terms
        'cards2 is a list of definitions
        SequenceNumbers = 1
        ' While the second box is still empty, q already points at the card on screen; once it is
        ' filled, q has moved on, so the card is one back. For example, with q = 5 and both boxes
        ' showing, index 4 is used.
        If RtfFlash2.Text = "" Then
            i = q
        Else
            i = q - 1
        End If
        If i < 0 Then i = 0
        If flop = "normal" Then
            If Me.RtfFlash1.Text <> "" Then
                RtfFlash1.Text = cards3(i) + ") " + cards1(i)
            End If
            If Me.RtfFlash2.Text <> "" Then
                RtfFlash2.Text = cards3(i) + ") " + cards2(i)
            End If
        Else
            If Me.RtfFlash1.Text <> "" Then
                RtfFlash1.Text = cards3(i) + ") " + cards2(i)
            End If
            If Me.RtfFlash2.Text <> "" Then
                RtfFlash2.Text = cards3(i) + ") " + cards1(i)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Undoes ShowFlashSequenceNumbers by writing the bare card text back, picking the card index
    ''' and box sides by the same rules.
    ''' </summary>
    Private Sub HideFlashSequenceNumbers()
        Try
            SequenceNumbers = 0
            If Me.RtfFlash2.Text = "" Then
                qt = q
            Else
                qt = q - 1 'most recently seen card
            End If
            If qt < 0 Then qt = 0

            If flop = "normal" Then
                If Me.RtfFlash1.Text <> "" Then
                    Me.RtfFlash1.Text = CStr(cards1(qt))
                End If
                If Me.RtfFlash2.Text <> "" Then
                    Me.RtfFlash2.Text = CStr(cards2(qt))
                End If
            Else
                If Me.RtfFlash1.Text <> "" Then
                    Me.RtfFlash1.Text = CStr(cards2(qt))
                End If
                If Me.RtfFlash2.Text <> "" Then
                    Me.RtfFlash2.Text = CStr(cards1(qt))
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Flips the card direction. Which settings column records the choice depends on column 64: a
    ''' value of 0, 1, 2 or 3 sets column 69, 60, 73 or 77 respectively. Any other value changes no
    ''' column but still flips swap and flop.
    ''' </summary>
    Private Sub TmiReverse_Click(sender As Object, e As EventArgs) Handles TmiReverse.Click
        If Not tmiReverse.Checked Then
            tmiReverse.Checked = True
            If DtClassesInt.Rows(SelectedClass).Item(64) = 0 Then DtClassesInt.Rows(SelectedClass).Item(69) = 1
            If DtClassesInt.Rows(SelectedClass).Item(64) = 1 Then DtClassesInt.Rows(SelectedClass).Item(60) = 1
            If DtClassesInt.Rows(SelectedClass).Item(64) = 2 Then DtClassesInt.Rows(SelectedClass).Item(73) = 1
            If DtClassesInt.Rows(SelectedClass).Item(64) = 3 Then DtClassesInt.Rows(SelectedClass).Item(77) = 1
            swap = 1
            flop = "flopped"
        Else
            tmiReverse.Checked = False
            If DtClassesInt.Rows(SelectedClass).Item(64) = 0 Then DtClassesInt.Rows(SelectedClass).Item(69) = 0
            If DtClassesInt.Rows(SelectedClass).Item(64) = 1 Then DtClassesInt.Rows(SelectedClass).Item(60) = 0
            If DtClassesInt.Rows(SelectedClass).Item(64) = 2 Then DtClassesInt.Rows(SelectedClass).Item(73) = 0
            If DtClassesInt.Rows(SelectedClass).Item(64) = 3 Then DtClassesInt.Rows(SelectedClass).Item(77) = 0
            swap = 0
            flop = "normal"
        End If
        ' Swapper applies the new direction, the menu checks are rebuilt, and reopening the
        ' dropdown keeps the flash-card menu open after the click.
        Swapper()
        UncheckFlashMenu()
        CheckFlashMenu()
        tmiFlashCards.ShowDropDown()
    End Sub


    Private Sub TmiAdjustments_Click(sender As Object, e As EventArgs) Handles tmiAdjustments.Click
        WindowState = FormWindowState.Maximized
        Viewnormal()
        ' ShowDialog is modal, so BringToFront only runs after the Adjustments dialog closes.
        Adjustments.ShowDialog()
        Adjustments.BringToFront()
    End Sub
    ''' <summary>
    ''' Recomputes AutoWithStudent from scratch on every call. It becomes "yes" when column 63 is 2
    ''' and either column 64 is 1 or fullFlash is "yes". It also becomes "yes" when column 66 is 2,
    ''' column 64 is 0, fullFlash is "no" and FlashWhite is "flash".
    ''' </summary>
    Private Sub AutomatedWithRandomTest()
        AutoWithStudent = "no"
        If Me.DtClassesInt.Rows(SelectedClass).Item(63) = 2 Then
            If Me.DtClassesInt.Rows(SelectedClass).Item(64) = 1 Or fullFlash = "yes" Then
                AutoWithStudent = "yes"
            End If
        End If
        If Me.DtClassesInt.Rows(SelectedClass).Item(66) = 2 Then
            If Me.DtClassesInt.Rows(SelectedClass).Item(64) = 0 Then
                If fullFlash = "no" And FlashWhite = "flash" Then
                    AutoWithStudent = "yes"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A left click picks a seat and a right click opens the student menu at the cursor. Both are
    ''' blocked while AutomatedWithRandomTest reports automation.
    ''' </summary>
    Private Sub PicNameTop_MouseDown(sender As Object, e As MouseEventArgs) Handles picNameTop.MouseDown
        AutomatedWithRandomTest()
        If AutoWithStudent = "yes" Then
            MsgBox("Not available while automated")
        Else
            ffPosition = "top"
            wuPosition = "top"
            If e.Button = MouseButtons.Left Then
                ' Seat picking needs column 11 to be greater than 1; with 0 or 1 only the message
                ' is shown.
                If Me.DtClassesInt.Rows(SelectedClass).Item(11) > 1 Then
                    SeatPicker()
                    TxtStudentSS = selectedSeat
                Else
                    MsgBox("Must have at least 2 students")
                End If
            End If
            If e.Button = MouseButtons.Right Then
                ffPosition = "top"
                wuPosition = "top"
                Me.cmsStudentSelector.Show(MousePosition.X, MousePosition.Y)   'You can put MousPosition.X and MousePosition.Y for the place of Context Menu
            End If
        End If
    End Sub


    ''' <summary>
    ''' A left click toggles the countdown. The timer is only started when time remains, so 0
    ''' minutes and 0 seconds does nothing, and the start and stop sounds are skipped while music is
    ''' playing.
    ''' </summary>
    Private Sub PicTimer_MouseDown(sender As Object, e As MouseEventArgs) Handles PicTimer.MouseDown
        If e.Button = MouseButtons.Right Then Me.CmsTimer.Show(MousePosition.X, MousePosition.Y)
        If e.Button = MouseButtons.Left Then
            If Me.tmrTimer.Enabled = True Then
                If musicStarted = "no" Then PlaySoundEffect(20, 14)
                Me.tmrTimer.Stop()
            Else
                If Me.timerMinutes * 60 + Me.timerSeconds > 0 Then
                    If musicStarted = "no" Then PlaySoundEffect(21, 15)
                    Me.tmrTimer.Start()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drags the form by the amount the mouse moved since the last event. Screen coordinates are
    ''' used because the control moves with the form, so client coordinates would not register the
    ''' motion. Resetting StartPoint makes each step incremental: a move from screen x 500 to 510
    ''' shifts the form 10 pixels.
    ''' </summary>
    Private Sub PicMove_MouseMove(sender As Object, e As MouseEventArgs) Handles PicMove.MouseMove
        If IsDragging Then
            EndPoint = PicMove.PointToScreen(New Point(e.X, e.Y)) 'calculate distance 
            Me.Left = Me.Left + (EndPoint.X - StartPoint.X)
            Me.Top = Me.Top + (EndPoint.Y - StartPoint.Y)
            StartPoint = EndPoint
        End If
    End Sub


    Private Sub PicMove_MouseUp(sender As Object, e As MouseEventArgs) Handles PicMove.MouseUp
        IsDragging = False
    End Sub
    Private Sub PicMove_MouseDown(sender As Object, e As MouseEventArgs) Handles PicMove.MouseDown
        StartPoint = PicMove.PointToScreen(New Point(e.X, e.Y))
        IsDragging = True
    End Sub

    Private Sub TmiTest_Click(sender As Object, e As EventArgs) Handles TmiTest.Click
        MsgBox(qt)
    End Sub



    ''' <summary>
    ''' Records the form position, size and column 30, then zeroes that column and redraws the top
    ''' and bottom areas. It does the same bookkeeping as the collapse branch of PicCollapse_Click
    ''' but never shrinks the form.
    ''' </summary>
    Private Sub RestoreWindow()
        formX = Me.Location.X
        formy = Me.Location.Y
        ExtraSpacestored = Me.DtClassesInt.Rows(SelectedClass).Item(30)
        Me.DtClassesInt.Rows(SelectedClass).Item(30) = 0
        formw = Me.ClientSize.Width
        formh = Me.ClientSize.Height
        DisplayTopStuff()
        DisplayBottomStuff()
    End Sub
    ''' <summary>
    ''' The Tag holds the current state. Collapsing stashes column 30 in ExtraSpacestored and zeroes
    ''' it; expanding puts the stashed value back before Expand maximizes the window.
    ''' </summary>
    Private Sub PicCollapse_Click(sender As Object, e As EventArgs) Handles picCollapse.Click
        If Me.picCollapse.Tag = "collapsed" Then
            Me.picCollapse.Tag = "expanded"
            Me.DtClassesInt.Rows(SelectedClass).Item(30) = ExtraSpacestored
            ExtraSpacestored = 0
            Expand()
        Else
            formX = Me.Location.X
            formy = Me.Location.Y
            ExtraSpacestored = Me.DtClassesInt.Rows(SelectedClass).Item(30)
            Me.DtClassesInt.Rows(SelectedClass).Item(30) = 0
            formw = Me.ClientSize.Width
            formh = Me.ClientSize.Height
            Me.picCollapse.Tag = "collapsed"
            Collapse()
        End If
    End Sub
    ''' <summary>
    ''' Every maximize records the new geometry and, once a class is loaded, redraws only the parts
    ''' that match the current mode flags. While Collapse is running, Collapsing is "yes", so its
    ''' temporary maximize skips the relayout.
    ''' </summary>
    Private Sub Main_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        If Me.WindowState = FormWindowState.Maximized Then
            formX = Me.Location.X
            formy = Me.Location.Y
            formh = Me.ClientSize.Height
            formw = Me.ClientSize.Width
            Me.AutoScroll = False
            If classloaded = "yes" And Collapsing = "no" Then
                RecommendedSizing()
                If whiteboardloaded = "yes" Then

                End If
                DisplayTopStuff()
                If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()
                DisplayBottomStuff()
                If warmupsOn = "yes" Then ShowWarmups()
                If MultipleChoice = "yes" Then ShowMultipleChoice()
                If fullFlash = "yes" Then
                    ViewFlash()
                    If Challenge = "yes" Then ChallengeAnd2on2()
                End If
            End If
        End If

        ' When the window returns to normal and is not collapsing, scrolling is enabled and reset
        ' to the top-left. RestoreWindow runs only when SelectedClass is below 8.
        If Me.WindowState = FormWindowState.Normal Then
            If SelectedClass < 8 And Collapsing = "no" Then RestoreWindow()
            If Collapsing = "no" Then
                AutoScroll = True
                Me.HorizontalScroll.Value = 0
                Me.VerticalScroll.Value = 0
            Else
                AutoScroll = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the scroll position pinned at the origin whenever the form moves.
    ''' </summary>
    Private Sub Main_Move(sender As Object, e As EventArgs) Handles Me.Move
        Me.HorizontalScroll.Value = 0
        Me.VerticalScroll.Value = 0
    End Sub

    ''' <summary>
    ''' Picks a text size from the client width, then lowers it by 4 (at most twice) while it
    ''' exceeds 3.5% of the client height. For example, width 1366 and height 700 start at 28;
    ''' 28/700 = 0.04, so it drops to 24; 24/700 ≈ 0.034, so it stays.
    ''' </summary>
    Private Sub RecommendedSizing()
        Dim tbtext As Integer
        If Me.ClientSize.Width < 800 Then tbtext = 16
        If Me.ClientSize.Width >= 800 And Me.ClientSize.Width <= 1024 Then tbtext = 20
        If Me.ClientSize.Width > 1024 And Me.ClientSize.Width <= 1280 Then tbtext = 24
        If Me.ClientSize.Width > 1280 Then tbtext = 28

        If CDbl(tbtext) / CDbl(Me.ClientSize.Height) > 0.035 Then tbtext = tbtext - 4
        If CDbl(tbtext) / CDbl(Me.ClientSize.Height) > 0.035 Then tbtext = tbtext - 4

        Me.DtClassesInt.Rows(SelectedClass).Item(12) = tbtext
        Adjustments.CalculateTbTotal(tbtext)
        ' If the combined width from Adjustments is still wider than the client area, the stored
        ' size drops by another 4 before StretchShrink applies it.
        If Adjustments.TbTotalW > Me.ClientSize.Width Then
            Me.DtClassesInt.Rows(SelectedClass).Item(12) -= 4
        End If
        Adjustments.StretchShrink()
    End Sub

    ''' <summary>
    ''' Setting Maximized fires Main_Resize with Collapsing "no", which performs the full relayout.
    ''' Expanding stays "yes" only for the span of these steps.
    ''' </summary>
    Public Sub Expand()
        Expanding = "yes"
        PlaySoundEffect(18, 12)
        PicMoveWidth = 0
        picCollapse.Image = My.Resources.collapse2
        mnuMain.Visible = True
        FormBorderStyle = FormBorderStyle.Sizable
        TopMost = False
        collapsed = "no"
        WindowState = FormWindowState.Maximized
        Expanding = "no"
    End Sub
    ''' <summary>
    ''' Maximizes first so the layout is built at full size, then strips the menu and border and
    ''' shrinks the form to the right edge of PicHidden. It returns to the position saved before
    ''' collapsing, offset by 8 pixels, as an always-on-top normal window.
    ''' </summary>
    Private Sub Collapse()
        Collapsing = "yes"

        WindowState = FormWindowState.Maximized

        PlaySoundEffect(18, 12)
        PicMoveWidth = lblDate.Height
        picCollapse.Image = My.Resources.Expand2
        mnuMain.Visible = False
        mnuMain.Height = 0
        FormBorderStyle = FormBorderStyle.None

        titleBarHeight = Me.Height - Me.ClientSize.Height
        collapsed = "yes"

        If whiteboardloaded = "yes" Then

        End If
        DisplayTopStuff()

        'Autosize window

        Me.Size = New Size(Me.PicHidden.Location.X + Me.PicHidden.Width, Me.PicHidden.Height)

        Me.Location = New Point(formX, formy)
        Me.Location = New Point(Me.Location.X + 8, Me.Location.Y + 8)

        WindowState = FormWindowState.Normal
        AutoScroll = False
        TopMost = True
        Collapsing = "no"
    End Sub

    ''' <summary>
    ''' The file is looked up by its bare name, so it resolves against the process's current
    ''' directory. The sound and view-menu refresh run whatever the outcome of the load.
    ''' </summary>
    Private Sub TmiEmergencies_Click(sender As Object, e As EventArgs) Handles TmiEmergencies.Click
        Try
            IsFileOpen("EmergencyProcedures.rtf")
            If thisFileInUse = "yes" Then
                MsgBox("EmergencyProcedures.rtf is in use in another program")
            Else
                If File.Exists("EmergencyProcedures.rtf") Then
                    SetupRTF()
                    Me.rtbTextArea.Rtf = My.Computer.FileSystem.ReadAllText("EmergencyProcedures.rtf")
                    TextArea = 0
                    TextAreaOn = "yes"
                    ImposeZoomFactor()
                    ImposeRightMargin()
                Else
                    MsgBox("Create an RTF file called EmergencyProcedures.rtf" & Environment.NewLine & " and store it in " & CD)
                End If
            End If
        Catch ex As Exception
            MsgBox("Oops, something went wrong--TmiEmergencies()")
        End Try
        PlaySoundEffect(18, 12)
        UncheckViewMenu()
        CheckViewMenu()
    End Sub


    ''' <summary>
    ''' Loading turns off the whiteboard before filling the text area. TextArea is set to 4 and zoom
    ''' and margin are applied after the dialog closes, whether or not a file was chosen.
    ''' </summary>
    Private Sub TmiOpenRTF_Click(sender As Object, e As EventArgs) Handles tmiOpenRTF.Click
        Dim openFile As OpenFileDialog = New OpenFileDialog With {
            .InitialDirectory = CD,
            .Filter = "RTF Files|*.rtf"
        }

        If openFile.ShowDialog() = DialogResult.OK Then
            Try
                IsFileOpen(openFile.FileName)
                If thisFileInUse = "yes" Then
                    MsgBox("This file is in use in another program")
                Else
                    If File.Exists(openFile.FileName) Then
                        Me.WhiteBoard = "no"
                        SetupWhiteBoard()
                        SetupRTF()
                        Me.rtbTextArea.Rtf = My.Computer.FileSystem.ReadAllText(openFile.FileName)

                    End If
                End If
            Catch ex As Exception
                MsgBox("Oops, something went wrong--TmiOpenRTF()")
            End Try
        End If
        TextArea = 4
        ImposeZoomFactor()
        ImposeRightMargin()
    End Sub
    ''' <summary>
    ''' Reports a file as in use when it cannot be opened for read-write while sharing read-write,
    ''' for example when another process holds an exclusive lock. Any exception, including denied
    ''' access, is treated the same way. A missing file leaves the result "no".
    ''' </summary>
    Public Sub IsFileOpen(sFile As String)
        thisFileInUse = "no"
        If File.Exists(sFile) Then
            Try
                Using fs As New FileStream(sFile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
                    thisFileInUse = "no"
                End Using
            Catch
                thisFileInUse = "yes"
            End Try
        End If
    End Sub
    Private Sub TmiAbout_Click(sender As Object, e As EventArgs) Handles TmiAbout.Click
        System.Diagnostics.Process.Start("https://teacher-app.example/about/")
    End Sub
    Private Sub HideChallengeButtons()
        Me.picTL.Visible = False
        Me.picBL.Visible = False
        Me.picTR.Visible = False
        Me.picBR.Visible = False
        Me.btnLeftPoints.Visible = False
        Me.btnRightPoints.Visible = False
        Me.GbNudChallenge.Visible = False
        Me.btnGoal.Visible = False
        Me.BtnSkip.Visible = False
    End Sub

    ''' <summary>
    ''' Resets every display-mode flag, hides all mode-specific controls, then shows either normal
    ''' flash cards (column 64 = 0) or the whiteboard (column 64 = 5) according to FlashWhite. The
    ''' zoom factors are stored in columns 44 and 45 first so they survive the switch.
    ''' </summary>
    Public Sub Viewswap()
        ' Audio is only stopped when TmrCopyWait is not running.
        If TmrCopyWait.Enabled = False Then My.Computer.Audio.Stop()
        Me.DtClassesInt.Rows(SelectedClass).Item(44) = rtbTextArea.ZoomFactor
        Me.DtClassesInt.Rows(SelectedClass).Item(45) = rtbWhiteBoard.ZoomFactor
        wuPosition = "top"
        ffPosition = "top"
        musicStarted = "no"
        Challenge = "no"
        TwoOnTwo = "no"
        ffmulti = "no"
        fullFlash = "no"
        warmupsOn = "no"
        enlarged = "no"
        MultipleChoice = "no"
        RecolorMenus()
        HideSeats()
        HideWarmups()
        HideChallengeButtons()
        HideFlash()

        rtbTextArea.Visible = False
        Me.PicEditInstructions.Visible = False
        Me.PicFontPractice.Visible = False
        Me.Btn5050.Visible = False
        WhiteBoard = "no"
        ' The whiteboard is written to disk before switching away whenever it has been loaded.
        If whiteboardloaded = "yes" Then
            SaveWhiteBoard()
        End If
        TextAreaOn = "no"

        ChangeClockColors()
        If FlashWhite = "flash" Then
            rtbWhiteBoard.Visible = False
            FlashCardsNormal()
            Me.DtClassesInt.Rows(SelectedClass).Item(64) = 0
        Else
            Me.DtClassesInt.Rows(SelectedClass).Item(64) = 5
            ViewWhiteBoard()
        End If

        txtStudent.Text = ""
        txtStudent.BackColor = SystemColors.Window
        ' This is the same value TmiHideSelectedstudents writes into each wuPrevSS slot.
        TxtStudentSS = 40
    End Sub

    ''' <summary>
    ''' Clears the seat display and resets all ten remembered practice-slot entries.
    ''' </summary>
    Private Sub TmiHideSelectedstudents_Click(sender As Object, e As EventArgs) Handles TmiClearStudents.Click
        HideSeats()
        For j = 0 To 9
            wuPrevSS(j) = 40
        Next
        ' the practice slots' pictures go with them
        For j = 0 To 4
            picWuStudents(j).Image = Nothing
            picWuStudentsx(j).Image = Nothing
        Next
    End Sub

    Private Sub TmiYouTube_Click(sender As Object, e As EventArgs) Handles TmiYouTube.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/channel/EXAMPLE_CHANNEL_ID")
    End Sub

    ''' <summary>
    ''' Builds one RTF document containing every lesson of course cn. CreateRTF is called once per
    ''' lessonNumber, and its output1Lesson is appended followed by four line breaks and a page
    ''' break. The closing brace is added after the loop to match the opening group.
    ''' </summary>
    Private Sub TmiExportAll_Click(sender As Object, e As EventArgs) Handles tmiExportAll.Click
        outputRTF = ""
        outputRTF = "{\rtf1\ansi"
        For i = 0 To DtCourses(cn).Rows.Count() - 1
            lessonNumber = i
            CreateRTF()
            outputRTF = outputRTF & output1Lesson & "\line \line \line \line \page"
        Next
        outputRTF += "}"
        Me.rtbExport.Rtf = outputRTF.ToString
        SaveMyFile()
    End Sub


    ''' <summary>
    ''' Writes rtbExport only when the dialog returns OK with a non-empty file name.
    ''' </summary>
    Public Sub SaveMyFile()
        Dim s As SaveFileDialog = New SaveFileDialog With {
            .DefaultExt = "*.rtf",
            .Filter = "RTF Files|*.rtf"
        }
        If s.ShowDialog() = DialogResult.OK And s.FileName.Length > 0 Then _
        rtbExport.SaveFile(s.FileName)
    End Sub


    Public Sub SaveWhiteBoard()
        Dim s As SaveFileDialog = New SaveFileDialog With {
            .DefaultExt = "*.rtf",
            .Filter = "RTF Files|*.rtf"
        }
        ' The whiteboard file name is always forced to column 1 followed by "WhiteBoard.rtf", and
        ' column 34 is corrected if it differs. For example, a column 1 of "Period3" gives
        ' "Period3WhiteBoard.rtf" under CD.
        WbFile = Me.DtClassesStr.Rows(SelectedClass).Item(34)
        If WbFile <> Me.DtClassesStr.Rows(SelectedClass).Item(1) + "WhiteBoard.rtf" Then
            WbFile = Me.DtClassesStr.Rows(SelectedClass).Item(1) + "WhiteBoard.rtf"
            Me.DtClassesStr.Rows(SelectedClass).Item(34) = WbFile
        End If
        Dim fileName = CD & "\" & WbFile
        Try
            IsFileOpen(fileName)
            If thisFileInUse = "yes" Then
                MsgBox("The Whiteboard is open in another program")
            Else
                rtbWhiteBoard.SaveFile(fileName)
            End If
        Catch ex As Exception
            MsgBox("Oops, something went wrong--SaveWhiteBoard()")
        End Try

        ' Stores the line of the caret in column 43.
        Dim s1 As Integer = Me.rtbWhiteBoard.SelectionStart
        Me.DtClassesInt.Rows(SelectedClass).Item(43) = rtbWhiteBoard.GetLineFromCharIndex(s1)
    End Sub
    ''' <summary>
    ''' Counts ticks and, on the tenth, stops itself, resets the counter, marks VolReady and plays
    ''' AudioToPlay in the background.
    ''' </summary>
    Private Sub TmrResetVolume_Tick(sender As Object, e As EventArgs) Handles TmrResetVolume.Tick
        VolTime += 1
        If VolTime = 10 Then
            TmrResetVolume.Stop()
            VolReady = "yes"
            VolTime = 0
            My.Computer.Audio.Play(AudioToPlay, AudioPlayMode.Background)
        End If

    End Sub
    ''' <summary>
    ''' Writes the text area's RTF to CD plus column 1 plus " Lesson Plans.rtf". Any existing file
    ''' is deleted first, so opening the writer in append mode starts an empty file.
    ''' </summary>
    Public Sub SaveRTF()

        Dim path As String = ""

        Dim file As StreamWriter


        path = CD + "\" + DtClassesStr.Rows(SelectedClass).Item(1) + " Lesson Plans.rtf"
        MsgBox("saving " + path)
        If My.Computer.FileSystem.FileExists(path) Then My.Computer.FileSystem.DeleteFile(path)

        file = My.Computer.FileSystem.OpenTextFileWriter(path, True)
        path = ""
        path = rtbTextArea.Rtf
        file.WriteLine(path)
        file.Close()

    End Sub

End Class
