' Runs the main form's flash-card deck: it loads question/answer pairs from a .qna or .xml file
' into the parallel lists cards1, cards2 and cards3, shuffles them, and steps through them with
' the back and forward buttons. Selectcards picks a file and calls ReadCards, which fills the
' lists and resets the shared index q and the phase flag swap. StepThroughCards then uses q, swap,
' flop and PreviousDirection to show each card's front and then its back. The position is saved in
' column 84 of the selected DtClassesInt row on every step, and ReadCards reads it back when the
' row's flags ask to resume. Wrapping past an end can reshuffle through RandomCards, and a forward
' wrap also plays a sound and starts the TmrShuffle button animation.
Option Compare Text
Option Explicit On
Imports System
Imports System.IO
Imports System.Xml
Imports System.Text

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region " Declares "

#End Region

    ''' <summary>
    ''' Two presses show one card. With swap = 0 the front goes into RtfFlash1 and RtfFlash2 is
    ''' blanked; with swap = 1 the back goes into RtfFlash2 and only then does q move by direction
    ''' (1 or -1). flop picks the front list: cards1 when "normal", cards2 otherwise. All three
    ''' lists are indexed by the same q.
    ''' </summary>
    Public Sub StepThroughCards(ByVal direction)

        CurrentQ = q
        ' After a back-side press q can sit one past either end, so it is brought back into range
        ' before use.
        If q > cards1.Count - 1 Then
            q = 0
            PlaySoundEffect(30, 19)
            TmrShuffle.Start()
        End If
        If q < 0 Then
            q = cards1.Count - 1
        End If

        ' Under Option Compare Text these string flag comparisons ignore case.
        If flop = "normal" Then
            If swap = 0 Then
                ' On a change of direction at a front press, q already points one past the card
                ' just shown, so it moves two. Example: going forward, the back of card 3 was
                ' shown and q became 4; pressing back gives q = 4 - 2 = 2.
                If PreviousDirection <> direction Then
                    q += direction * 2
                    If q > cards1.Count - 1 Then
                        q = 0
                        PlaySoundEffect(30, 19)
                        TmrShuffle.Start()
                    End If
                    If q < 0 Then
                        q = cards1.Count - 1
                    End If
                End If
                ' This applies only when column 63 is 3 and no challenge is running. An enlarged
                ' view is undone first, and pictures are redrawn only if fullFlash, warmupsOn and
                ' TextAreaOn are all "no". Then either ShowFlashStudent(0) or SeatPicker runs,
                ' depending on fullFlash.
                If DtClassesInt.Rows(SelectedClass)(63) = 3 And Challenge = "no" And cards1.Count > 0 Then
                    If enlarged = "yes" Then
                        enlarged = "no"
                        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then
                            PictureSetter()
                        End If
                    End If
                    If fullFlash = "yes" Then
                        ShowFlashStudent(0)
                    Else
                        SeatPicker()
                    End If
                End If
                If cards1.Count > 0 Then
                    ' With SequenceNumbers = 1 the cards3 label is put in front of the text, so
                    ' label 12 and text "Paris" give "12) Paris".
                    If SequenceNumbers = 1 Then
                        RtfFlash1.Text = cards3(q) + ") " + cards1(q)
                    Else
                        RtfFlash1.Text = cards1(q)
                    End If
                End If
                ' In a challenge without TwoOnTwo, the seat in FlashPrevSS(1) is passed to
                ' PutSelectedSeatBackhidden on each new front side.
                If Challenge = "yes" And TwoOnTwo = "no" Then
                    PutSelectedSeatBackhidden(FlashPrevSS(1))
                End If
                RtfFlash2.Text = ""
                swap = 1
            Else
                If cards1.Count > 0 Then
                    If SequenceNumbers = 1 Then
                        RtfFlash2.Text = cards3(q) + ") " + cards2(q)
                    Else
                        RtfFlash2.Text = cards2(q)
                    End If
                End If
                swap = 0
                ' q advances only after the back is shown, which is why a change of direction
                ' above needs a double step.
                q += direction
                PreviousDirection = direction
            End If
        Else
            ' Flopped mode repeats the branch above with cards2 as the front and cards1 as the
            ' back.
            If swap = 0 Then
                If PreviousDirection <> direction Then
                    q += direction * 2
                    If q > cards1.Count - 1 Then
                        q = 0
                        PlaySoundEffect(30, 19)
                        TmrShuffle.Start()
                    End If
                    If q < 0 Then
                        q = cards1.Count - 1
                    End If
                End If
                If DtClassesInt.Rows(SelectedClass)(63) = 3 And Challenge = "no" And cards1.Count > 0 Then
                    If enlarged = "yes" Then
                        enlarged = "no"
                        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then
                            PictureSetter()
                        End If
                    End If
                    If fullFlash = "yes" Then
                        ShowFlashStudent(0)
                    Else
                        SeatPicker()
                    End If
                End If
                If cards1.Count > 0 Then
                    If SequenceNumbers = 1 Then
                        RtfFlash1.Text = cards3(q) + ") " + cards2(q)
                    Else
                        RtfFlash1.Text = cards2(q)
                    End If
                End If
                If Challenge = "yes" And TwoOnTwo = "no" Then
                    PutSelectedSeatBackhidden(FlashPrevSS(1))
                End If
                RtfFlash2.Text = ""
                swap = 1
            Else
                If cards1.Count > 0 Then
                    If SequenceNumbers = 1 Then
                        RtfFlash2.Text = cards3(q) + ") " + cards1(q)
                    Else
                        RtfFlash2.Text = cards1(q)
                    End If
                End If
                swap = 0
                q += direction
                PreviousDirection = direction
            End If
        End If
        ' q = Count means the last back side was just passed going forward. Column 64 chooses
        ' which flag governs: column 58 when it is 1, column 67 when it is 0. A flag of 0
        ' reshuffles before restarting at card 0, and a flag of 1 makes ReadCards resume from
        ' column 84.
        If q = cards1.Count Then
            If DtClassesInt.Rows(SelectedClass)(58) = 0 And DtClassesInt.Rows(SelectedClass)(64) = 1 Then
                RandomCards()
            End If
            If DtClassesInt.Rows(SelectedClass)(67) = 0 And DtClassesInt.Rows(SelectedClass)(64) = 0 Then
                RandomCards()
            End If
            q = 0
            PlaySoundEffect(30, 19)
            TmrShuffle.Start()
        End If
        ' Going back past card 0 applies the same reshuffle rule and wraps to the last card,
        ' without the sound or animation.
        If q < 0 Then
            If DtClassesInt.Rows(SelectedClass)(58) = 0 And DtClassesInt.Rows(SelectedClass)(64) = 1 Then
                RandomCards()
            End If
            If DtClassesInt.Rows(SelectedClass)(67) = 0 And DtClassesInt.Rows(SelectedClass)(64) = 0 Then
                RandomCards()
            End If
            q = cards1.Count - 1
        End If
        DtClassesInt.Rows(SelectedClass)(84) = q
        EditEnabled = "no"
        TmiSaveEdit.Enabled = False
    End Sub
    ''' <summary>
    ''' The right button opens the student selector menu at the pointer, but only when column 63 is
    ''' 3. The left button steps back one side.
    ''' </summary>
    Private Sub BtnBack_mousedown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnBack.MouseDown
        If e.Button = MouseButtons.Right And DtClassesInt.Rows(SelectedClass)(63) = 3 Then
            cmsStudentSelector.Show(Control.MousePosition.X, Control.MousePosition.Y)
            If fullFlash = "yes" Then
                ffPosition = "tl"
            Else
                ffPosition = "top"
            End If
        End If
        If e.Button = MouseButtons.Left Then
            StepThroughCards(-1)
            CurrentDirection = -1
            If DtClassesInt.Rows(SelectedClass)(63) = 3 Then
                ffPosition = "tl"
            Else
                ffPosition = "top"
            End If
        End If
    End Sub
    ''' <summary>
    ''' The left button goes through Forward, which also handles starting a challenge and scoring.
    ''' </summary>
    Private Sub BtnForward_mousedown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnForward.MouseDown
        If e.Button = MouseButtons.Right And DtClassesInt.Rows(SelectedClass)(63) = 3 Then
            If fullFlash = "yes" Then
                ffPosition = "tl"
            Else
                ffPosition = "top"
            End If
            cmsStudentSelector.Show(Control.MousePosition.X, Control.MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            If fullFlash = "yes" And DtClassesInt.Rows(SelectedClass)(63) = 3 Then
                ffPosition = "tl"
            Else
                ffPosition = "top"
            End If
            Forward()
        End If
    End Sub
    Private Sub Forward()
        If DtClassesInt.Rows(SelectedClass)(63) = 3 And Challenge = "no" Then
            ffPosition = "tl"
        End If
        ' The first forward press of a challenge round restarts the timer in mode 3 and swaps the
        ' playing audio for the challenge sounds. It also resets both scores to 0 and advances the
        ' counter in column 54, which cycles through 0 to 7 (7 + 1 = 8 wraps to 0). Setting
        ' musicStarted to "yes" stops later presses from repeating this.
        If musicStarted = "no" And Challenge = "yes" Then
            tmrTimer.Stop()
            UpdateTimers()
            TimerMode = 3
            SetTimerTimes()
            My.Computer.Audio.Stop()
            PlayChallengeWavs()
            musicStarted = "yes"
            DtClassesInt.Rows(SelectedClass)(54) += 1
            If DtClassesInt.Rows(SelectedClass)(54) >= 8 Then
                DtClassesInt.Rows(SelectedClass)(54) = 0
            End If
            btnLeftPoints.BackColor = Color.FromKnownColor(KnownColor.ControlLight)
            btnRightPoints.BackColor = Color.FromKnownColor(KnownColor.ControlLight)
            leftPoints = 0
            btnLeftPoints.Text = 0
            rightPoints = 0
            btnRightPoints.Text = 0

            tmrTimer.Start()
        End If
        ' In a single-side challenge, every forward press scores a left point, whether it shows a
        ' front or a back.
        If Challenge = "yes" And TwoOnTwo = "no" Then
            LeftPointup()
        End If
        StepThroughCards(1)
        CurrentDirection = 1
    End Sub
    Private Sub BtnGoal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGoal.Click
        TimerMode = 1
        If Challenge = "yes" Then
            ChallengeAnd2on2()
        End If
    End Sub
    Private Sub BtnPause_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPause.Click
        ' paused and the button picture toggle together, and the picture shows the action the next
        ' click will perform.
        If paused = "no" Then
            tmrFlash.Stop()
            paused = "yes"
            btnPause.BackgroundImage = My.Resources.Play
        Else
            ' Resuming with an empty deck leaves tmrFlash stopped but still clears paused.
            If cards1.Count > 0 Then
                tmrFlash.Start()
            End If
            paused = "no"
            btnPause.BackgroundImage = My.Resources.Pause
        End If
    End Sub
    Private Sub BtnReverse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReverse.Click
        If flop = "normal" Then
            flop = "flopped"
        Else
            flop = "normal"
        End If
        Swapper()
    End Sub
    ''' <summary>
    ''' Resets the flash counters, the phase and the orientation, so the next step shows a front
    ''' side taken from cards1.
    ''' </summary>
    Sub StopFlashTimer()
        tmrFlash.Stop()
        interval = 6
        seconds = 0
        swap = 0
        flop = "normal"
    End Sub
    Public Sub ReadCards()
        tmrFlash.Stop()
        RtfFlash1.Text = ""
        RtfFlash2.Text = ""
        swap = 0
        q = 0
        PlaySoundEffect(30, 19)
        TmrShuffle.Start()
        ' Resuming from column 84 follows the same flag rule as the reshuffle check in
        ' StepThroughCards: column 58 when column 64 is 1, column 67 when it is 0.
        If DtClassesInt.Rows(SelectedClass)(58) = 1 And DtClassesInt.Rows(SelectedClass)(64) = 1 Then
            q = DtClassesInt.Rows(SelectedClass)(84)
        End If
        If DtClassesInt.Rows(SelectedClass)(67) = 1 And DtClassesInt.Rows(SelectedClass)(64) = 0 Then
            q = DtClassesInt.Rows(SelectedClass)(84)
        End If
        CurrentQ = q
        Dim count As Integer
        Dim s As String = DtClassesStr.Rows(SelectedClass)(5)
        ' A stored path that begins with a backslash is relative to CD and is made absolute here.
        If s.StartsWith("\") Then
            s = CD + s
        End If
        If s.EndsWith(".qna") Then
            If My.Computer.FileSystem.FileExists(s) Then
                Try
                    Using f As StreamReader = File.OpenText(s)
                    Dim lines() As String = f.ReadToEnd().Split(Environment.NewLine)
                    ' An empty first line counts as no data, and the current deck is left as it
                    ' was.
                    If lines(0) = "" Then
                        MsgBox("The selected qna file contains no data.")
                    Else
                        ' UBound - 1 drops the last element, which is empty when the file ends with
                        ' a newline. A last line without one is kept.
                        count = UBound(lines) - 1
                        If lines(UBound(lines)).Trim().Length > 0 Then count = UBound(lines)
                        Dim tf() As String = lines(0).Split("|")
                        For x = 1 To count
                            lines(x) = lines(x).Remove(0, 1)
                        Next x
                        cards1.Clear()
                        cards2.Clear()
                        cards3.Clear()
                        For x = 0 To count
                            tf = lines(x).Split("|")
                            ' Only lines with exactly eight |-separated fields become cards, using
                            ' fields 4, 5 and 6 as front, back and label. The first line is
                            ' included if it qualifies, and any other line is skipped without a
                            ' message.
                            If tf.Count = 8 Then
                                cards1.Add(tf(4))
                                cards2.Add(tf(5))
                                cards3.Add(tf(6))
                            End If
                        Next
                    End If
                    End Using
                Catch
                    MsgBox("Selected qna flash card file not accessible")
                End Try
            Else
                MsgBox("Selected qna flash card file does not exist")
            End If
        ElseIf s.EndsWith(".xml") Then
            ' Unlike a missing .qna file, a missing .xml file shows no message and leaves the deck
            ' unchanged. A file with any other ending loads nothing.
            If My.Computer.FileSystem.FileExists(s) Then
                ' Both tables are emptied so the read does not add to rows left from an earlier
                ' file.
                DtQnA.Rows.Clear()
                DtQnAFlash.Rows.Clear()
                Try
                    DsQnA.ReadXml(s)
                    If DtQnA.Rows.Count = 0 Then
                        cards1.Clear()
                        cards2.Clear()
                        cards3.Clear()
                        MsgBox("Selected xml flash card may be corrupt or empty")
                    Else
                        ' Columns 0 to 6 of each row are copied into DtQnAFlash. The deck takes
                        ' columns 4, 5 and 6, the same layout as the .qna fields.
                        For qa = 0 To DtQnA.Rows.Count - 1
                            DtQnAFlash.Rows.Add(DtQnA.Rows(qa)(0), DtQnA.Rows(qa)(1), DtQnA.Rows(qa)(2), DtQnA.Rows(qa)(3), DtQnA.Rows(qa)(4), DtQnA.Rows(qa)(5), DtQnA.Rows(qa)(6)) 'only essentials needed
                        Next
                        cards1.Clear()
                        cards2.Clear()
                        cards3.Clear()
                        For x = 0 To DtQnAFlash.Rows.Count - 1
                            cards1.Add(DtQnA.Rows(x)(4))
                            cards2.Add(DtQnA.Rows(x)(5))
                            cards3.Add(DtQnA.Rows(x)(6))
                        Next x
                    End If
                Catch
                    MsgBox("Selected xml flash card file not accessible")
                End Try
            Else
            End If
        End If
        ' These flags are set on every call, whether or not anything loaded, so a fresh load
        ' always counts as unshuffled.
        CardsRead = "yes"
        Shuffled = "no"

    End Sub
    ''' <summary>
    ''' Returns True when the file cannot be opened for reading with no sharing, for example because
    ''' it is held open elsewhere or does not exist. Returns False when the open succeeds, and the
    ''' handle is closed again at once.
    ''' </summary>
    Function Test(ByRef sName As String) As Boolean
        Try
            Dim fs As FileStream
            fs = File.Open(sName, FileMode.Open, FileAccess.Read, FileShare.None)
            Test = False
            fs.Close()
        Catch ex As Exception
            Test = True
        End Try
    End Function
    ''' <summary>
    ''' Writes to flashUTF8.txt relative to the current working directory. The Boolean passed second
    ''' is StreamWriter's append flag, so False replaces any existing file.
    ''' </summary>
    Private Sub ConvertToUtf8(ByVal text As String)
        Dim includeBOM As Boolean = False
        Dim sw As New StreamWriter("flashUTF8.txt", includeBOM, Encoding.UTF8)
        sw.Write(text)
        sw.Close()
    End Sub
    ''' <summary>
    ''' Shuffles in place with 100001 random swaps (z runs from 0 to 100000), but only when there
    ''' are more than two cards. The three lists are swapped at the same indexes, so each card's
    ''' front, back and label stay together. Shuffled is set to "yes" even when nothing moved or an
    ''' error was swallowed.
    ''' </summary>
    Public Sub RandomCards()
        Try
            If cards1.Count > 2 Then
                Dim z As Integer
                While z <= 100000
                    Randomize()
                    ' Int(Count * Rnd() + 1) - 1 gives an index from 0 to Count - 1. For example,
                    ' 10 cards and Rnd() = 0.97 give Int(10.7) - 1 = 9.
                    c1 = Int((cards1.Count * Rnd()) + 1) - 1                             'adjust
                    c2 = Int((cards2.Count * Rnd()) + 1) - 1
                    holdCard1 = cards1(c1)
                    holdCard2 = cards2(c1)
                    holdcard3 = cards3(c1)
                    cards1(c1) = cards1(c2)
                    cards2(c1) = cards2(c2)
                    cards3(c1) = cards3(c2)
                    cards1(c2) = holdCard1
                    cards2(c2) = holdCard2
                    cards3(c2) = holdcard3
                    z += 1
                End While
            End If
        Catch
        End Try
        Shuffled = "yes"
    End Sub

    ''' <summary>
    ''' Each tick flips both arrow buttons between their two pictures, using Tag to track which one
    ''' is showing. The timer stops after 20 ticks, an even number, so buttons that started on their
    ''' normal pictures end on them.
    ''' </summary>
    Private Sub TmrShuffle_Tick(sender As Object, e As EventArgs) Handles TmrShuffle.Tick
        shuffleTicks += 1
        If btnForward.Tag = "forward" Then
            btnForward.BackgroundImage = My.Resources.Right2
            btnForward.Tag = "right2"
        Else
            btnForward.BackgroundImage = My.Resources.Forward
            btnForward.Tag = "forward"
        End If
        If btnBack.Tag = "back" Then
            btnBack.BackgroundImage = My.Resources.Left2
            btnBack.Tag = "left2"
        Else
            btnBack.BackgroundImage = My.Resources.Back
            btnBack.Tag = "back"
        End If
        If shuffleTicks = 20 Then
            TmrShuffle.Stop()
            shuffleTicks = 0
        End If

    End Sub

    Public Sub Selectcards()
        ' The placeholder "CourseDirectory" is replaced by a folder under CD\courses named after
        ' column 1. The folder is created if needed and stored relative to CD in columns 10 and 9.
        If DtClassesStr.Rows(SelectedClass)(10) = "CourseDirectory" Then
            If Not Directory.Exists(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1)) Then
                Directory.CreateDirectory(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1))
            End If
            DtClassesStr.Rows(SelectedClass)(10) = "\courses\" + DtClassesStr.Rows(SelectedClass)(1)
            DtClassesStr.Rows(SelectedClass)(9) = "\courses\" + DtClassesStr.Rows(SelectedClass)(1)
        End If
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.InitialDirectory = CD + DtClassesStr.Rows(SelectedClass)(10)
        With OpenFileDialog1
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim li As New FileInfo(OpenFileDialog1.FileName)
                If li.Name.EndsWith(".qna") Or li.Name.EndsWith(".xml") Then
                    ' Picking a different file resets the saved position to 0. It then copies the
                    ' path, column 8 and the position to every row among the first eight whose
                    ' column 1 matches. Picking the same file keeps the saved position.
                    If DtClassesStr.Rows(SelectedClass)(5) <> StoredPath(OpenFileDialog1.FileName) Then
                        DtClassesStr.Rows(SelectedClass)(5) = StoredPath(OpenFileDialog1.FileName)
                        DtClassesInt.Rows(SelectedClass)(84) = 0
                        For fs = 0 To 7
                            If DtClassesStr.Rows(fs)(1) = DtClassesStr.Rows(SelectedClass)(1) Then
                                DtClassesStr.Rows(fs)(5) = DtClassesStr.Rows(SelectedClass)(5)
                                DtClassesStr.Rows(fs)(8) = DtClassesStr.Rows(SelectedClass)(8)
                                DtClassesInt.Rows(fs)(84) = DtClassesInt.Rows(SelectedClass)(84)
                            End If
                        Next
                    End If
                    ' CD is removed from the chosen folder's path so the folder is stored relative
                    ' to CD, and the next dialog opens there.
                    DtClassesStr.Rows(SelectedClass)(10) = Path.GetDirectoryName(OpenFileDialog1.FileName).Replace(CD, "")
                    DtClassesStr.Rows(SelectedClass)(9) = Path.GetDirectoryName(OpenFileDialog1.FileName).Replace(CD, "")
                    ReadCards()
                Else
                    MsgBox("This file may not be a Question/Answer file (*.qna or *.xml)")
                End If
            Else
            End If
        End With

    End Sub

End Class
