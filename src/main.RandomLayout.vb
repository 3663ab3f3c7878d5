' Handles the seating chart on the main form: double-clicking a seat opens its profile, a random
' student is picked and enlarged, and students are shuffled into a random layout that keeps chosen
' partners apart, then slid into place by a timer. The code shares state through form fields:
' selectedSeat, the enlarged, learning and view flags (warmupsOn, fullFlash, TextAreaOn), and
' per-class tables indexed by SelectedClass, where rows 0 to 39 line up with seats, GbSeats and
' the label arrays. A layout run must count seats and record the current positions before
' RandomLayout, with LoopCount reset, because RandomLayout retries by calling itself. Option
' Compare Text makes every string test here, such as "yes" or "empty", ignore case.
Option Compare Text

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "SEATING"

    ''' <summary>
    ''' Each seatNN double-click stores NN as selectedSeat, the index shared by seats, GbSeats and
    ''' the per-class table rows 0 to 39, then opens the profile (seat00's is in main.Seats.vb).
    ''' </summary>
    Private Sub Seat01_doubleclick(sender As Object, e As EventArgs) Handles seat01.DoubleClick
        selectedSeat = 1
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat02_doubleclick(sender As Object, e As EventArgs) Handles seat02.DoubleClick
        selectedSeat = 2
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat03_doubleclick(sender As Object, e As EventArgs) Handles seat03.DoubleClick
        selectedSeat = 3
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat04_doubleclick(sender As Object, e As EventArgs) Handles seat04.DoubleClick
        selectedSeat = 4
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat05_doubleclick(sender As Object, e As EventArgs) Handles seat05.DoubleClick
        selectedSeat = 5
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat06_doubleclick(sender As Object, e As EventArgs) Handles seat06.DoubleClick
        selectedSeat = 6
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat07_doubleclick(sender As Object, e As EventArgs) Handles seat07.DoubleClick
        selectedSeat = 7
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat08_doubleclick(sender As Object, e As EventArgs) Handles seat08.DoubleClick
        selectedSeat = 8
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat09_doubleclick(sender As Object, e As EventArgs) Handles seat09.DoubleClick
        selectedSeat = 9
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat10_doubleclick(sender As Object, e As EventArgs) Handles seat10.DoubleClick
        selectedSeat = 10
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat11_doubleclick(sender As Object, e As EventArgs) Handles seat11.DoubleClick
        selectedSeat = 11
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat12_doubleclick(sender As Object, e As EventArgs) Handles seat12.DoubleClick
        selectedSeat = 12
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat13_doubleclick(sender As Object, e As EventArgs) Handles seat13.DoubleClick
        selectedSeat = 13
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat14_doubleclick(sender As Object, e As EventArgs) Handles seat14.DoubleClick
        selectedSeat = 14
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat15_doubleclick(sender As Object, e As EventArgs) Handles seat15.DoubleClick
        selectedSeat = 15
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat16_doubleclick(sender As Object, e As EventArgs) Handles seat16.DoubleClick
        selectedSeat = 16
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat17_doubleclick(sender As Object, e As EventArgs) Handles seat17.DoubleClick
        selectedSeat = 17
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat18_doubleclick(sender As Object, e As EventArgs) Handles seat18.DoubleClick
        selectedSeat = 18
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat19_doubleclick(sender As Object, e As EventArgs) Handles seat19.DoubleClick
        selectedSeat = 19
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat20_doubleclick(sender As Object, e As EventArgs) Handles seat20.DoubleClick
        selectedSeat = 20
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat21_doubleclick(sender As Object, e As EventArgs) Handles seat21.DoubleClick
        selectedSeat = 21
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat22_doubleclick(sender As Object, e As EventArgs) Handles seat22.DoubleClick
        selectedSeat = 22
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat23_doubleclick(sender As Object, e As EventArgs) Handles seat23.DoubleClick
        selectedSeat = 23
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat24_doubleclick(sender As Object, e As EventArgs) Handles seat24.DoubleClick
        selectedSeat = 24
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat25_doubleclick(sender As Object, e As EventArgs) Handles seat25.DoubleClick
        selectedSeat = 25
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat26_doubleclick(sender As Object, e As EventArgs) Handles seat26.DoubleClick
        selectedSeat = 26
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat27_doubleclick(sender As Object, e As EventArgs) Handles seat27.DoubleClick
        selectedSeat = 27
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat28_doubleclick(sender As Object, e As EventArgs) Handles seat28.DoubleClick
        selectedSeat = 28
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat29_doubleclick(sender As Object, e As EventArgs) Handles seat29.DoubleClick
        selectedSeat = 29
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat30_doubleclick(sender As Object, e As EventArgs) Handles seat30.DoubleClick
        selectedSeat = 30
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat31_doubleclick(sender As Object, e As EventArgs) Handles seat31.DoubleClick
        selectedSeat = 31
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat32_doubleclick(sender As Object, e As EventArgs) Handles seat32.DoubleClick
        selectedSeat = 32
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat33_doubleclick(sender As Object, e As EventArgs) Handles seat33.DoubleClick
        selectedSeat = 33
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat34_doubleclick(sender As Object, e As EventArgs) Handles seat34.DoubleClick
        selectedSeat = 34
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat35_doubleclick(sender As Object, e As EventArgs) Handles seat35.DoubleClick
        selectedSeat = 35
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat36_doubleclick(sender As Object, e As EventArgs) Handles seat36.DoubleClick
        selectedSeat = 36
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat37_doubleclick(sender As Object, e As EventArgs) Handles seat37.DoubleClick
        selectedSeat = 37
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat38_doubleclick(sender As Object, e As EventArgs) Handles seat38.DoubleClick
        selectedSeat = 38
        Call ShowStudentProfile()
    End Sub

    Private Sub Seat39_doubleclick(sender As Object, e As EventArgs) Handles seat39.DoubleClick
        selectedSeat = 39
        Call ShowStudentProfile()
    End Sub


    ''' <summary>
    ''' ShowDialog is modal, so BringToFront runs only after the profile window has been closed.
    ''' </summary>
    Sub ShowStudentProfile()
        StudentProfile.ShowDialog()             'shows seat information
        StudentProfile.BringToFront()
    End Sub

    ''' <summary>
    ''' Only acts once MainLoad is "yes"; before that the class tables may not be filled, so nothing
    ''' is checked or saved.
    ''' </summary>
    Private Sub Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'This is an incomplete system flow to make sure students are put away
        If MainLoad = "yes" Then
            ' Starts at "no" and becomes "yes" if any of the 40 rows has column 10 set to 1, the
            ' same flag SelectParticipant treats as making a student unavailable.
            ClassClosedStudentsOut = "no"
            For z = 0 To 39
                If DtPoints(SelectedClass).Rows(z)(10) = 1 Then ClassClosedStudentsOut = "yes"
            Next
            ' The whiteboard is saved only if it was loaded; the class is saved on every close
            ' that passes the MainLoad check.
            If whiteboardloaded = "yes" Then SaveWhiteBoard()
            SaveClass()
        End If
    End Sub

    Private Sub ResizePicturesDown_Click(sender As Object, e As EventArgs)
        Call ResizePics(-0.1)                                       'resizes the seats in seating chart View down by one tenth
    End Sub

    ''' <summary>
    ''' Mirror of the resize-down handler, growing the seats by one tenth instead.
    ''' </summary>
    Private Sub TmiResizeUp_Click(sender As Object, e As EventArgs)
        Call ResizePics(0.1)
    End Sub

    Public Sub PicLabelsToFront()                                   'puts all the picture and label on the top of the layer
        ' Within each seat the picture goes up first and the three labels after it, so the labels
        ' end up drawn on top of the picture.
        For a = 0 To 39
            seats(a).BringToFront()
            lblPart(a).BringToFront()
            lblSelected(a).BringToFront()
            lblName(a).BringToFront()
        Next
    End Sub

#End Region

#Region " SEAT PICKER "

    Public Sub SeatPicker()                                         'picks the next seat with a student available to do the randomized layout
        ' Column 11 holds the student count that CountSeats writes; with 0 or 1 students a random
        ' pick is refused.
        If DtClassesInt.Rows(SelectedClass).ItemArray(11) < 2 Then
            MsgBox("Must have more than 1 student")
        Else
            ' The old seat is restored only in seat-chart view and only for a real index, since
            ' selectedSeat can be -1 after a previous pick found nobody.
            If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" And (selectedSeat < 40 And selectedSeat >= 0) Then
                PutSelectedSeatBack(selectedSeat)
            End If                                              'puts selected seat back to original color and size
            SelectNextSeat()                                    'chooses next random student with no selected points and no part points
            If selectedSeat = -1 Then Exit Sub                  'nobody left to pick
            ' currentStudent is recorded only for the first seat enlarged; later picks keep the
            ' first value until enlarged is reset to "no".
            If enlarged = "no" Then
                currentStudent = selectedSeat
                enlarged = "yes"
            End If
            ' When class columns 63 and 64 are 2 and 1 the pick is shown through ShowFlashStudent
            ' instead of enlarging the seat.
            If DtClassesInt.Rows(SelectedClass)(63) = 2 And DtClassesInt.Rows(SelectedClass)(64) = 1 Then
                ShowFlashStudent(0)
            Else
                Call Enlarge(sizer, selectedSeat)                       'enlarges the seats depending on the layout of the selected class
            End If
        End If
    End Sub

    Public Sub LearnRandomStudent()
        ' Learning mode needs the seat chart, so it is refused while the flash or warm-up view is
        ' up.
        If fullFlash = "yes" Or warmupsOn = "yes" Then
            MsgBox("Switch To seat-chart view")
        Else
            ' An enlarged seat is cleared first, and its pictures reset only in seat-chart view,
            ' before learning mode picks the next seat.
            If enlarged = "yes" Then       'if seat is enlarged
                enlarged = "no"
                If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" Then PictureSetter()
            End If
            learning = "yes"
            Call HidePoints()
            Call SelectNextSeat()
        End If
    End Sub

    Private Sub TmiRandomLayout_Click(sender As Object, e As EventArgs) Handles tmiRandomLayout.Click
        Call PlaySoundEffect(18, 12)
        Call CountSeats()
        Call RecordPreviousSeatLocations()
        ' LoopCount caps the retries RandomLayout makes by calling itself, so it must start at 0
        ' for each new layout request.
        LoopCount = 0
        Call RandomLayout()
    End Sub

    Private Sub CountSeats()
        classSize = 0
        For a = 0 To 39
            ' A row counts as a student unless its name column is "empty", compared without case.
            If DtStudStr(SelectedClass).Rows(a)(1) <> "empty" Then classSize += 1        'Count students
        Next
        DtClassesInt.Rows(SelectedClass)(11) = classSize        'Set count of number of student Seats
    End Sub

    Public Sub RandomLayout()  'This subroutine randomly rearranges the students based on restriction self selected restriction of "apart" 
        ' Runs again on every retry; GbSeats only move once the timer starts after a layout
        ' passes, so each retry records the same original positions.
        Call RecordPreviousSeatLocations()
        Dim t1 As String
        Dim t2 As String
        Dim i As Integer
        Dim z As Integer
        Dim X As Integer
        Dim ug As String
        Dim layoutOK As String

        ' Makes 10,001 swap attempts, each picking two row indexes from 0 to z-1, where z is class
        ' column 27; for z = 30, Int(30 * 0.999) gives 29 at most.
        For s = 0 To 10000 'this rearranges the students randomly
            Randomize()
            z = DtClassesInt.Rows(SelectedClass)(27)
            i = Int(z * Rnd())
            X = Int(z * Rnd())
            ' Only distinct rows with columns 0 and 12 both 0 swap their target X (column 4) and Y
            ' (column 5), so rows with either column set keep their places.
            If i <> X And DtStudInt(SelectedClass).Rows(i)(0) = 0 And DtStudInt(SelectedClass).Rows(X)(0) = 0 And DtStudInt(SelectedClass).Rows(i)(12) = 0 And DtStudInt(SelectedClass).Rows(X)(12) = 0 Then
                t1 = DtStudInt(SelectedClass).Rows(i)(4)
                t2 = DtStudInt(SelectedClass).Rows(i)(5)
                DtStudInt(SelectedClass).Rows(i)(4) = DtStudInt(SelectedClass).Rows(X)(4)
                DtStudInt(SelectedClass).Rows(i)(5) = DtStudInt(SelectedClass).Rows(X)(5)
                DtStudInt(SelectedClass).Rows(X)(4) = t1
                DtStudInt(SelectedClass).Rows(X)(5) = t2
            End If
        Next
        ug = "no"
        ' Column 2 holds the row of a partner to keep apart; any value of 40 or more means no
        ' partner.
        For r = 0 To 39
            If DtStudInt(SelectedClass).Rows(r)(2) < 40 Then
                y = DtStudInt(SelectedClass).Rows(r)(2)
                ' Too close means both the X gap is under three times class column 0 and the Y gap
                ' is under twice class column 1; with 100 and 120 that is under 300 and under 240.
                If Math.Abs(DtStudInt(SelectedClass).Rows(r)(4) - DtStudInt(SelectedClass).Rows(y)(4)) < DtClassesInt.Rows(SelectedClass)(0) * 3 Then
                    If Math.Abs(DtStudInt(SelectedClass).Rows(r)(5) - DtStudInt(SelectedClass).Rows(y)(5)) < DtClassesInt.Rows(SelectedClass)(1) * 2 Then ug = "yes"
                End If
            End If
        Next
        ' A failed check shuffles again from the already shuffled positions; with LoopCount
        ' starting at 0 there are 51 attempts in all before the message shows, and the table keeps
        ' the last shuffle while the seats stay where they were.
        If ug = "yes" Then
            LoopCount += 1
            If LoopCount > 50 Then
                MsgBox("Too Many Seat Restrictions")
            Else
                RandomLayout()
            End If
            Exit Sub
        End If

        layoutOK = "yes"    'Makes sure the students did not move back into their original positions
        For n = 0 To 39
            ' Fails the layout if any occupied, unpinned student got exactly the same X and Y as
            ' before.
            If DtStudInt(SelectedClass).Rows(n)(4) = PreviousLocations(n, 0) And DtStudInt(SelectedClass).Rows(n)(5) = PreviousLocations(n, 1) And DtStudStr(SelectedClass).Rows(n)(1) <> "empty" And DtStudInt(SelectedClass).Rows(n)(0) <> 1 And DtStudInt(SelectedClass).Rows(n)(12) <> 1 Then layoutOK = "no"
        Next

        If layoutOK = "yes" Then
            ' A second apart test with other bounds: X gap under four times column 0 and Y gap
            ' under column 1 alone; with 100 and 120, a gap of 350 by 100 passes the first test
            ' but fails here.
            For a = 0 To 39
                For b = 0 To 39
                    If a <> b Then
                        If DtStudInt(SelectedClass).Rows(a)(2) = b Then
                            x1 = DtStudInt(SelectedClass).Rows(a)(4)
                            y1 = DtStudInt(SelectedClass).Rows(a)(5)
                            x2 = DtStudInt(SelectedClass).Rows(b)(4)
                            y2 = DtStudInt(SelectedClass).Rows(b)(5)
                            If Math.Abs(x1 - x2) < DtClassesInt.Rows(SelectedClass)(0) * 4 _
                                And Math.Abs(y1 - y2) < DtClassesInt.Rows(SelectedClass)(1) Then
                                LoopCount += 1
                                If LoopCount > 50 Then
                                    MsgBox("Too Many Seat Restrictions")
                                Else
                                    RandomLayout()
                                End If
                                Exit Sub
                            End If
                        End If
                    End If
                Next
            Next
            ' All checks passed, so the timer now slides each GbSeats box toward its new column 4
            ' and column 5 target.
            moveX = 0
            moveY = 0
            movetime = 0
            TmrMoveSeats.Start()
        Else
            LoopCount += 1
            If LoopCount > 50 Then
                MsgBox("Too Many Seat Restrictions")
            Else
                RandomLayout()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves each box's on-screen position and column 12 in the 40-by-3 PreviousLocations array and
    ''' enables Undo.
    ''' </summary>
    Private Sub RecordPreviousSeatLocations()
        For a = 0 To 39
            PreviousLocations(a, 0) = GbSeats(a).Location.X
            PreviousLocations(a, 1) = GbSeats(a).Location.Y
            PreviousLocations(a, 2) = DtStudInt(SelectedClass).Rows(a)(12)
        Next
        TmiUndo.Enabled = True
    End Sub

    Private Sub TmrMoveSeats_Tick(sender As Object, e As EventArgs) Handles TmrMoveSeats.Tick
        ' movetime counts ticks and stops the timer after 200 ticks even if some seat has not
        ' arrived.
        movetime += 1
        If movetime = 200 Then
            TmrMoveSeats.Stop()
            movetime = 0
        End If
        moving = "no"
        ' Step size is reset to 15 on every tick, so the zeros set in RandomLayout do not last
        ' past the first tick.
        moveX = 15
        moveY = 15
        ' Each axis moves 15 pixels while more than 15 remain, then 1 pixel per tick; a gap of 40
        ' takes two big steps to 10, then ten small ones, 12 ticks in all. Steps never overshoot,
        ' so the opposite-direction test on the same axis cannot fire in the same tick.
        For a = 0 To 39
            If GbSeats(a).Location.X < DtStudInt(SelectedClass).Rows(a)(4) Then
                If (DtStudInt(SelectedClass).Rows(a)(4) - GbSeats(a).Location.X) > moveX Then
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X + moveX, GbSeats(a).Location.Y)
                Else
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X + 1, GbSeats(a).Location.Y)
                End If
                moving = "yes"
            End If
            If GbSeats(a).Location.X > DtStudInt(SelectedClass).Rows(a)(4) Then
                If (GbSeats(a).Location.X - DtStudInt(SelectedClass).Rows(a)(4)) > moveX Then
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X - moveX, GbSeats(a).Location.Y)
                Else
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X - 1, GbSeats(a).Location.Y)
                End If
                moving = "yes"
            End If
            If GbSeats(a).Location.Y < DtStudInt(SelectedClass).Rows(a)(5) Then
                If (DtStudInt(SelectedClass).Rows(a)(5) - GbSeats(a).Location.Y) > moveY Then
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X, GbSeats(a).Location.Y + moveY)
                Else
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X, GbSeats(a).Location.Y + 1)
                End If
                moving = "yes"
            End If
            If GbSeats(a).Location.Y > DtStudInt(SelectedClass).Rows(a)(5) Then
                If (GbSeats(a).Location.Y - DtStudInt(SelectedClass).Rows(a)(5)) > moveY Then
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X, GbSeats(a).Location.Y - moveY)
                Else
                    GbSeats(a).Location = New Point(GbSeats(a).Location.X, GbSeats(a).Location.Y - 1)
                End If
                moving = "yes"
            End If
        Next
        ' Stops as soon as a whole tick moves nothing.
        If moving = "no" Then TmrMoveSeats.Stop()
    End Sub

    Private Sub TmiHideSeat_Click(sender As Object, e As EventArgs) Handles tmiHideSeat.Click
        Call HideSeat(selectedSeat)
    End Sub

    Private Sub TmiSelectParticipant_Click(sender As Object, e As EventArgs) Handles tmiSelectParticipant.Click
        Call SelectParticipant()
    End Sub


    Sub SelectParticipant()
        ' The student is picked only if column 1 of DtStudInt and column 10 of DtPoints are both
        ' 0.
        If DtStudInt(SelectedClass).Rows(selectedSeat)(1) = 0 And DtPoints(SelectedClass).Rows(selectedSeat)(10) = 0 Then
            If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" Then PictureSetter()
            ' As in SeatPicker, enlarged is set before Enlarge, so Enlarge adds this pick's
            ' points.
            If enlarged = "no" Then
                currentStudent = selectedSeat
                enlarged = "yes"
            End If
            Enlarge(sizer, selectedSeat)
            PlaySoundEffect(12, 9)
        Else
            MsgBox("Student not available")
        End If
    End Sub

    Public Sub Enlarge(sf As Integer, ss As Integer)            'This subroutine enlarges the seats
        WhichSub = "Enlarge"
        ' Restoring the seat first matters because the new size is the current size times sf; a
        ' seat enlarged twice without being restored would grow by sf times sf.
        If ss >= 0 And ss < 40 And warmupsOn = "no" And TextAreaOn = "no" And fullFlash = "no" Then
            PutSelectedSeatBack(ss)                     'If a seat is already selected, it puts it back to its original color and size
        End If
        ' Adds one to the two point columns shown in lblPart (column 4) and lblSelected (column
        ' 0).
        If enlarged = "yes" Then
            DtPoints(SelectedClass).Rows(ss)(4) += 1       'adds points
            DtPoints(SelectedClass).Rows(ss)(0) += 1
        End If
        ' Learning mode takes the same points back off, so with both flags "yes" the count is
        ' unchanged.
        If learning = "yes" Then        'sets the question mark on the seat
            DtPoints(SelectedClass).Rows(ss)(4) -= 1
            DtPoints(SelectedClass).Rows(ss)(0) -= 1
            txtStudent.Text = "Who am I?"
            txtStudent.BackColor = SystemColors.Window
        End If
        lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)         'reset points
        lblSelected(ss).Text = DtPoints(SelectedClass).Rows(ss)(0)      'reset points
        Dim sm As Integer 'picture box space below picture
        Dim s1 As Integer 'font size
        Dim bad As Integer 'sizer above label add to font
        Dim bold As Integer 'sizer for bold

        ' Class columns 1, 3 and 4 give the font divisor, the label height added per sf step, and
        ' the font multiplier.
        sm = DtClassesInt.Rows(SelectedClass)(1)
        s1 = DtClassesInt.Rows(SelectedClass)(2)
        bad = DtClassesInt.Rows(SelectedClass)(3)
        bold = DtClassesInt.Rows(SelectedClass)(4)
        If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" Then

            ' sf is an Integer, so with a sizer of 2 a 100 by 120 box becomes 200 by 240; the
            ' picture is then sized to fill the box.
            GbSeats(ss).Size = New Size(GbSeats(ss).Width * sf, GbSeats(ss).Height * sf)
            seats(ss).Size = New Size(GbSeats(ss).Width, GbSeats(ss).Height)
            ' Padding is the picture width times class column 39, applied equally on all four
            ' sides.
            Dim pad As Integer = seats(ss).Width * DtClassesInt.Rows(SelectedClass)(39)
            seats(ss).Padding = New Padding(pad, pad, pad, pad)
            ' Pulls a box whose right edge would pass the form's width back so its right edge sits
            ' on it.
            If GbSeats(ss).Location.X > Me.Width - GbSeats(ss).Width Then GbSeats(ss).Location = New Point(Me.Width - GbSeats(ss).Width, GbSeats(ss).Location.Y)    'brings enlarged image in frame
            ' Keeps the bottom of the box 40 pixels above PicActivity's height from the form
            ' bottom; the test uses the picture height and the move uses the box height, which
            ' match after the sizing above.
            If GbSeats(ss).Location.Y > Me.Height - (seats(ss).Height) - 40 - PicActivity.Height Then GbSeats(ss).Location = New Point(GbSeats(ss).Location.X, Me.Height - GbSeats(ss).Height - 40 - PicActivity.Height) 'brings enlarged image in frame
            GbSeats(ss).BringToFront()
            ' Font size is column 4 times picture height divided by column 1; with 10, 300 and 100
            ' that is 30 points.
            lblName(ss).Font = New Font("Microsoft Sans Serif", bold * seats(ss).Height / sm)
            ' Label height is the font size plus column 3 times sf; a 30 point font with 5 and sf
            ' 2 gives at least 40 pixels.
            lblName(ss).MinimumSize = New Size(seats(ss).Width, (lblName(ss).Font.Size) + bad * sf)
            ' Runs after the resize so the labels are placed for the new size.
            Call LocatePicElements(ss)
        End If

        ' In learning mode the name and both point labels are hidden so the student must be
        ' recognised from the picture.
        If learning = "yes" Then        'hides labels so name does not show for learning
            lblName(ss).Visible = False
            lblPart(ss).Visible = False
            lblSelected(ss).Visible = False
        Else
            ' The name box at the top is filled only when both the flash and warm-up positions are
            ' "top".
            If ffPosition = "top" And wuPosition = "top" Then       'sets FF text at top of screen
                ' Reads selectedSeat rather than ss; the callers in this file pass selectedSeat as
                ' ss.
                txtStudent.Text = DtStudStr(SelectedClass).Rows(selectedSeat)(1)    'sets name
                If DtStudInt(SelectedClass).Rows(selectedSeat)(16) = 1 Then
                    txtStudent.BackColor = Color.LightBlue
                Else
                    txtStudent.BackColor = SystemColors.Window
                End If
                ' TxtStudentSS records which seat's name is now in txtStudent; a column 16 value
                ' of 1 shows it on light blue.
                TxtStudentSS = selectedSeat
            End If
        End If

    End Sub


#End Region


End Class
