Partial Public Class main

#Region "seats"

    ''' <summary>
    ''' The seat number NN at the end of a seat control's name (seatNN, lblNameNN, lblPartNN,
    ''' lblSelectedNN).
    ''' </summary>
    Private Function SeatNumber(control As Object) As Integer
        Return CInt(control.Name.Substring(control.Name.Length - 2))
    End Function

    Private Sub Seat00_doubleclick(sender As Object, e As EventArgs) Handles seat00.DoubleClick
        selectedSeat = 0
        Call ShowStudentProfile()
    End Sub

    ''' <summary>
    ''' Left button: drags the seat's panel in seat-chart view (or picks the second student of "Do
    ''' not sit by..."). Right button: the seat menu for this student.
    ''' </summary>
    Private Sub Seat_MouseDown(sender As Object, e As MouseEventArgs) Handles seat00.MouseDown, seat01.MouseDown, seat02.MouseDown, seat03.MouseDown, seat04.MouseDown, seat05.MouseDown, seat06.MouseDown, seat07.MouseDown, _
            seat08.MouseDown, seat09.MouseDown, seat10.MouseDown, seat11.MouseDown, seat12.MouseDown, seat13.MouseDown, seat14.MouseDown, seat15.MouseDown, _
            seat16.MouseDown, seat17.MouseDown, seat18.MouseDown, seat19.MouseDown, seat20.MouseDown, seat21.MouseDown, seat22.MouseDown, seat23.MouseDown, _
            seat24.MouseDown, seat25.MouseDown, seat26.MouseDown, seat27.MouseDown, seat28.MouseDown, seat29.MouseDown, seat30.MouseDown, seat31.MouseDown, _
            seat32.MouseDown, seat33.MouseDown, seat34.MouseDown, seat35.MouseDown, seat36.MouseDown, seat37.MouseDown, seat38.MouseDown, seat39.MouseDown
        Dim ss As Integer = SeatNumber(sender)
        If e.Button = MouseButtons.Left Then
            If dnsitby = "yes" Then
                SitApart(ss)
            ElseIf warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" Then
                If enlarged = "yes" Then
                    If selectedSeat > -1 And selectedSeat < 40 Then PutSelectedSeatBack(selectedSeat)
                    enlarged = "no"
                End If
                GbSeats(ss).BringToFront()
                StartPoint = seats(ss).PointToScreen(New Point(e.X, e.Y))
                IsDragging = True
            End If
        End If
        If e.Button = MouseButtons.Right Then
            selectedSeat = ss
            cmsSeat.Show(MousePosition.X, MousePosition.Y)
        End If
    End Sub

    Private Sub Seat_MouseMove(sender As Object, e As MouseEventArgs) Handles seat00.MouseMove, seat01.MouseMove, seat02.MouseMove, seat03.MouseMove, seat04.MouseMove, seat05.MouseMove, seat06.MouseMove, seat07.MouseMove, _
            seat08.MouseMove, seat09.MouseMove, seat10.MouseMove, seat11.MouseMove, seat12.MouseMove, seat13.MouseMove, seat14.MouseMove, seat15.MouseMove, _
            seat16.MouseMove, seat17.MouseMove, seat18.MouseMove, seat19.MouseMove, seat20.MouseMove, seat21.MouseMove, seat22.MouseMove, seat23.MouseMove, _
            seat24.MouseMove, seat25.MouseMove, seat26.MouseMove, seat27.MouseMove, seat28.MouseMove, seat29.MouseMove, seat30.MouseMove, seat31.MouseMove, _
            seat32.MouseMove, seat33.MouseMove, seat34.MouseMove, seat35.MouseMove, seat36.MouseMove, seat37.MouseMove, seat38.MouseMove, seat39.MouseMove
        If IsDragging And e.Button = MouseButtons.Left Then
            Dim ss As Integer = SeatNumber(sender)
            ' Screen coordinates, as PicMove does: the panel moves under the cursor.
            EndPoint = seats(ss).PointToScreen(New Point(e.X, e.Y))
            GbSeats(ss).Location = New Point(GbSeats(ss).Location.X + EndPoint.X - StartPoint.X, GbSeats(ss).Location.Y + EndPoint.Y - StartPoint.Y)
            StartPoint = EndPoint
        End If
    End Sub

    ''' <summary>
    ''' The dropped seat keeps its new place (columns 4 and 5), snapped to the grid and moved off
    ''' any seat it landed on.
    ''' </summary>
    Private Sub Seat_MouseUp(sender As Object, e As MouseEventArgs) Handles seat00.MouseUp, seat01.MouseUp, seat02.MouseUp, seat03.MouseUp, seat04.MouseUp, seat05.MouseUp, seat06.MouseUp, seat07.MouseUp, _
            seat08.MouseUp, seat09.MouseUp, seat10.MouseUp, seat11.MouseUp, seat12.MouseUp, seat13.MouseUp, seat14.MouseUp, seat15.MouseUp, _
            seat16.MouseUp, seat17.MouseUp, seat18.MouseUp, seat19.MouseUp, seat20.MouseUp, seat21.MouseUp, seat22.MouseUp, seat23.MouseUp, _
            seat24.MouseUp, seat25.MouseUp, seat26.MouseUp, seat27.MouseUp, seat28.MouseUp, seat29.MouseUp, seat30.MouseUp, seat31.MouseUp, _
            seat32.MouseUp, seat33.MouseUp, seat34.MouseUp, seat35.MouseUp, seat36.MouseUp, seat37.MouseUp, seat38.MouseUp, seat39.MouseUp
        If IsDragging Then
            IsDragging = False
            Dim ss As Integer = SeatNumber(sender)
            DtStudInt(SelectedClass).Rows(ss)(4) = GbSeats(ss).Location.X
            DtStudInt(SelectedClass).Rows(ss)(5) = GbSeats(ss).Location.Y
            SnapGrid(ss)
            UnStacker()
        End If
    End Sub

    ''' <summary>
    ''' The name strip covers the bottom of the seat: a click there opens the seat menu (or picks
    ''' the second student of "Do not sit by...").
    ''' </summary>
    Private Sub LblName_Click(sender As Object, e As EventArgs) Handles lblName00.Click, lblName01.Click, lblName02.Click, lblName03.Click, lblName04.Click, lblName05.Click, lblName06.Click, lblName07.Click, _
            lblName08.Click, lblName09.Click, lblName10.Click, lblName11.Click, lblName12.Click, lblName13.Click, lblName14.Click, lblName15.Click, _
            lblName16.Click, lblName17.Click, lblName18.Click, lblName19.Click, lblName20.Click, lblName21.Click, lblName22.Click, lblName23.Click, _
            lblName24.Click, lblName25.Click, lblName26.Click, lblName27.Click, lblName28.Click, lblName29.Click, lblName30.Click, lblName31.Click, _
            lblName32.Click, lblName33.Click, lblName34.Click, lblName35.Click, lblName36.Click, lblName37.Click, lblName38.Click, lblName39.Click
        Dim ss As Integer = SeatNumber(sender)
        If dnsitby = "yes" Then
            SitApart(ss)
        Else
            selectedSeat = ss
            cmsSeat.Show(MousePosition.X, MousePosition.Y)
        End If
    End Sub

    ''' <summary>
    ''' Left + / Right -: lblPart is the student's points (DtPoints 4), lblSelected the times
    ''' selected (DtPoints 0).
    ''' </summary>
    Private Sub LblPoints_MouseDown(sender As Object, e As MouseEventArgs) Handles lblPart00.MouseDown, lblPart01.MouseDown, lblPart02.MouseDown, lblPart03.MouseDown, lblPart04.MouseDown, lblPart05.MouseDown, lblPart06.MouseDown, lblPart07.MouseDown, _
            lblPart08.MouseDown, lblPart09.MouseDown, lblPart10.MouseDown, lblPart11.MouseDown, lblPart12.MouseDown, lblPart13.MouseDown, lblPart14.MouseDown, lblPart15.MouseDown, _
            lblPart16.MouseDown, lblPart17.MouseDown, lblPart18.MouseDown, lblPart19.MouseDown, lblPart20.MouseDown, lblPart21.MouseDown, lblPart22.MouseDown, lblPart23.MouseDown, _
            lblPart24.MouseDown, lblPart25.MouseDown, lblPart26.MouseDown, lblPart27.MouseDown, lblPart28.MouseDown, lblPart29.MouseDown, lblPart30.MouseDown, lblPart31.MouseDown, _
            lblPart32.MouseDown, lblPart33.MouseDown, lblPart34.MouseDown, lblPart35.MouseDown, lblPart36.MouseDown, lblPart37.MouseDown, lblPart38.MouseDown, lblPart39.MouseDown, _
            lblSelected00.MouseDown, lblSelected01.MouseDown, lblSelected02.MouseDown, lblSelected03.MouseDown, lblSelected04.MouseDown, lblSelected05.MouseDown, lblSelected06.MouseDown, lblSelected07.MouseDown, _
            lblSelected08.MouseDown, lblSelected09.MouseDown, lblSelected10.MouseDown, lblSelected11.MouseDown, lblSelected12.MouseDown, lblSelected13.MouseDown, lblSelected14.MouseDown, lblSelected15.MouseDown, _
            lblSelected16.MouseDown, lblSelected17.MouseDown, lblSelected18.MouseDown, lblSelected19.MouseDown, lblSelected20.MouseDown, lblSelected21.MouseDown, lblSelected22.MouseDown, lblSelected23.MouseDown, _
            lblSelected24.MouseDown, lblSelected25.MouseDown, lblSelected26.MouseDown, lblSelected27.MouseDown, lblSelected28.MouseDown, lblSelected29.MouseDown, lblSelected30.MouseDown, lblSelected31.MouseDown, _
            lblSelected32.MouseDown, lblSelected33.MouseDown, lblSelected34.MouseDown, lblSelected35.MouseDown, lblSelected36.MouseDown, lblSelected37.MouseDown, lblSelected38.MouseDown, lblSelected39.MouseDown
        Dim ss As Integer = SeatNumber(sender)
        Dim col As Integer = 4
        If sender.Name.StartsWith("lblSelected") Then col = 0
        If e.Button = MouseButtons.Left And DtPoints(SelectedClass).Rows(ss)(col) < 999 Then DtPoints(SelectedClass).Rows(ss)(col) += 1
        If e.Button = MouseButtons.Right Then DtPoints(SelectedClass).Rows(ss)(col) -= 1
        sender.Text = DtPoints(SelectedClass).Rows(ss)(col)
    End Sub

    ''' <summary>
    ''' Undoes Enlarge: seat ss gets the class's seat size, its place and its labels back.
    ''' </summary>
    Private Sub PutSelectedSeatBack(ss As Integer)
        GbSeats(ss).Size = New Size(DtClassesInt.Rows(SelectedClass)(0), DtClassesInt.Rows(SelectedClass)(1))
        GbSeats(ss).Location = New Point(DtStudInt(SelectedClass).Rows(ss)(4), DtStudInt(SelectedClass).Rows(ss)(5))
        seats(ss).Location = New Point(0, 0)
        seats(ss).Size = New Size(GbSeats(ss).Width, GbSeats(ss).Height)
        Dim seatPadding As Integer = seats(ss).Width * DtClassesInt.Rows(SelectedClass)(39)
        seats(ss).Padding = New Padding(seatPadding, seatPadding, seatPadding, seatPadding)
        lblName(ss).Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(4) * seats(ss).Height / DtClassesInt.Rows(SelectedClass)(1))
        lblName(ss).MaximumSize = New Size(seats(ss).Width, lblName(ss).Font.Size + DtClassesInt.Rows(SelectedClass)(3))
        lblName(ss).MinimumSize = New Size(seats(ss).Width, lblName(ss).Font.Size + DtClassesInt.Rows(SelectedClass)(3))
        lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)
        lblSelected(ss).Text = DtPoints(SelectedClass).Rows(ss)(0)
        LocatePicElements(ss)
        Change1Border(ss)
        If DtStudInt(SelectedClass).Rows(ss)(12) = 0 And ss < DtClassesInt.Rows(SelectedClass)(27) Then
            GbSeats(ss).Visible = True
        Else
            GbSeats(ss).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' PutSelectedSeatBack while the seat chart is hidden (practice, full flash); 40 is no student.
    ''' </summary>
    Private Sub PutSelectedSeatBackhidden(ss As Integer)
        If ss = 40 Then Exit Sub
        PutSelectedSeatBack(ss)
        GbSeats(ss).Visible = False
    End Sub

    ''' <summary>
    ''' Picks a random student in class (not absent, out, hidden, never or not today selected),
    ''' other than the one picked now, among those selected the fewest times. No points here:
    ''' Enlarge adds them. With nobody left selectedSeat is -1.
    ''' </summary>
    Private Sub SelectNextSeat()
        Dim fewest As Integer = -1
        Dim candidates As New List(Of Integer)
        For ss As Integer = 0 To 39
            If StudentAvailable(ss) And ss <> selectedSeat Then
                If fewest = -1 Or DtPoints(SelectedClass).Rows(ss)(0) < fewest Then
                    fewest = DtPoints(SelectedClass).Rows(ss)(0)
                    candidates.Clear()
                End If
                If DtPoints(SelectedClass).Rows(ss)(0) = fewest Then candidates.Add(ss)
            End If
        Next
        If candidates.Count = 0 Then
            selectedSeat = -1
            MsgBox("No more students available")
            Exit Sub
        End If
        Randomize()
        selectedSeat = candidates(Int(candidates.Count * Rnd()))
    End Sub

    ''' <summary>
    ''' Learning mode ("Who am I?") hides the counters on the seats.
    ''' </summary>
    Private Sub HidePoints()
        For ss As Integer = 0 To 39
            lblPart(ss).Visible = False
            lblSelected(ss).Visible = False
        Next
    End Sub

#End Region

#Region "seat menu"

    Private Sub CmsSeat_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmsSeat.Opening
        If selectedSeat < 0 Or selectedSeat > 39 Then
            e.Cancel = True
            Exit Sub
        End If
        ' an empty desk has no student to act on
        If DtStudStr(SelectedClass).Rows(selectedSeat)(1) = "empty" Then
            e.Cancel = True
            Exit Sub
        End If
        tmiAbsent.Checked = DtStudInt(SelectedClass).Rows(selectedSeat)(1) = 1
        TmiTardy.Checked = DtStudInt(SelectedClass).Rows(selectedSeat)(14) <> 0
        tmiAssigned.Checked = DtStudInt(SelectedClass).Rows(selectedSeat)(0) = 1
        tmiDoNotSitBy.Checked = DtStudInt(SelectedClass).Rows(selectedSeat)(2) < 40
        TmiDoNotSelectToday.Checked = DtStudInt(SelectedClass).Rows(selectedSeat)(26) = 1
        TmiBdayCelebrated.Checked = DtStudStr(SelectedClass).Rows(selectedSeat)(3) = "√"
        TmiUndoLast.Enabled = DtStudInt(SelectedClass).Rows(selectedSeat)(27) <> 0
        TmiUndoLastExit.Enabled = ExitUndo <> 0 And SelectedSeatUndoExit = selectedSeat
    End Sub

    Private Sub TmiAbsent_Click(sender As Object, e As EventArgs) Handles tmiAbsent.Click
        ToggleAbsent(selectedSeat)
    End Sub

    ''' <summary>
    ''' Marks the student absent (counted in DtPoints 22, written to the attendance log), or present
    ''' again, taking the absence back.
    ''' </summary>
    Private Sub ToggleAbsent(ss As Integer)
        If DtStudInt(SelectedClass).Rows(ss)(1) = 0 Then
            DtStudInt(SelectedClass).Rows(ss)(1) = 1
            DtPoints(SelectedClass).Rows(ss)(22) += 1
            DtAttendanceLogs(SelectedClass).Rows.Add(DtStudStr(SelectedClass).Rows(ss)(1), Format(Now, "MM/dd/yyyy hh:mm tt"), "Absent")
        Else
            DtStudInt(SelectedClass).Rows(ss)(1) = 0
            DtPoints(SelectedClass).Rows(ss)(22) -= 1
            RemoveAttendance(ss, "Absent")
        End If
        Change1Border(ss)
    End Sub

    ''' <summary>
    ''' Takes the student's latest attendance log line of this kind back out.
    ''' </summary>
    Private Sub RemoveAttendance(ss As Integer, status As String)
        For r As Integer = DtAttendanceLogs(SelectedClass).Rows.Count - 1 To 0 Step -1
            If DtAttendanceLogs(SelectedClass).Rows(r)(0) = DtStudStr(SelectedClass).Rows(ss)(1) And DtAttendanceLogs(SelectedClass).Rows(r)(2) = status Then
                DtAttendanceLogs(SelectedClass).Rows.RemoveAt(r)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' A late arrival (no longer absent): the tardy mark (DtStudInt 14), the minutes late since the
    ''' bell (DtStudInt 18, today's label DtStudStr 13, the total in DtPoints 34), the attendance log,
    ''' and the Tardy norm (DtPoints 33, rules row 23). A second click takes it back; the mark 2 is a
    ''' tardy whose norm Undo Last took back already.
    ''' </summary>
    Private Sub TmiTardy_Click(sender As Object, e As EventArgs) Handles TmiTardy.Click
        Dim ss As Integer = selectedSeat
        If DtStudInt(SelectedClass).Rows(ss)(14) = 0 Then
            If DtStudInt(SelectedClass).Rows(ss)(1) = 1 Then ToggleAbsent(ss)
            Dim late As Integer = CurrentTime - BeginClassTotSeconds
            If late < 0 Then late = 0
            DtStudInt(SelectedClass).Rows(ss)(14) = 1
            DtStudInt(SelectedClass).Rows(ss)(18) = late
            DtPoints(SelectedClass).Rows(ss)(34) += late
            DtStudStr(SelectedClass).Rows(ss)(13) = MinutesSeconds(late)
            DtAttendanceLogs(SelectedClass).Rows.Add(DtStudStr(SelectedClass).Rows(ss)(1), Format(Now, "MM/dd/yyyy hh:mm tt"), "Tardy")
            TrackRule(33)
        Else
            Dim counted As Boolean = DtStudInt(SelectedClass).Rows(ss)(14) = 1
            DtStudInt(SelectedClass).Rows(ss)(14) = 0
            DtPoints(SelectedClass).Rows(ss)(34) -= DtStudInt(SelectedClass).Rows(ss)(18)
            DtStudInt(SelectedClass).Rows(ss)(18) = 0
            DtStudStr(SelectedClass).Rows(ss)(13) = ""
            RemoveAttendance(ss, "Tardy")
            ' the tardy norm is taken back as Undo Last does, also when something was tracked after it
            If DtStudInt(SelectedClass).Rows(ss)(27) = 33 Then
                TmiUndoLast_Click(TmiUndoLast, EventArgs.Empty)
            ElseIf counted Then
                Dim normPoints As Integer = Val(DtRules(SelectedClass).Rows(NormRow(33))(2))
                DtPoints(SelectedClass).Rows(ss)(33) -= 1
                DtPoints(SelectedClass).Rows(ss)(4) += normPoints
                DtPoints(SelectedClass).Rows(ss)(25) -= normPoints
                DtPoints(SelectedClass).Rows(ss)(27) -= 1
                lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)
            End If
        End If
        LocatePicElements(ss)
    End Sub

    ''' <summary>
    ''' An assigned student keeps the seat when the seats are rearranged (RandomLayout).
    ''' </summary>
    Private Sub TmiAssigned_Click(sender As Object, e As EventArgs) Handles tmiAssigned.Click
        If DtStudInt(SelectedClass).Rows(selectedSeat)(0) = 0 Then
            DtStudInt(SelectedClass).Rows(selectedSeat)(0) = 1
            tmiAssigned.Checked = True
        Else
            DtStudInt(SelectedClass).Rows(selectedSeat)(0) = 0
            tmiAssigned.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' "Do not sit by...": the next seat clicked is the student this one must not sit by
    ''' (DtStudInt 2 of both, 40 = none). On a student who has one, it clears the pair.
    ''' </summary>
    Private Sub TmiDoNotSitBy_Click(sender As Object, e As EventArgs) Handles tmiDoNotSitBy.Click
        Dim partner As Integer = DtStudInt(SelectedClass).Rows(selectedSeat)(2)
        If partner < 40 Then
            DtStudInt(SelectedClass).Rows(selectedSeat)(2) = 40
            If DtStudInt(SelectedClass).Rows(partner)(2) = selectedSeat Then DtStudInt(SelectedClass).Rows(partner)(2) = 40
            tmiDoNotSitBy.Checked = False
        Else
            s1 = selectedSeat
            dnsitby = "yes"
            SitByMsg = "Now click the student " & DtStudStr(SelectedClass).Rows(s1)(1) & " should not sit by"
            MsgBox(SitByMsg)
        End If
    End Sub

    Private Sub SitApart(ss As Integer)
        dnsitby = "no"
        If ss <> s1 And DtStudStr(SelectedClass).Rows(ss)(1) <> "empty" Then
            s2 = ss
            DtStudInt(SelectedClass).Rows(s1)(2) = s2
            DtStudInt(SelectedClass).Rows(s2)(2) = s1
        End If
    End Sub

    Private Sub TmiChangePicture_Click(sender As Object, e As EventArgs) Handles tmiChangePicture.Click
        ChangePicture()
    End Sub

    ''' <summary>
    ''' A new photo for selectedSeat, kept relative to CD as AssignPics keeps it.
    ''' </summary>
    Public Sub ChangePicture()
        If ofdChangePicture.ShowDialog() = DialogResult.OK Then
            DtStudStr(SelectedClass).Rows(selectedSeat)(0) = ofdChangePicture.FileName.Replace(CD, "")
            Change1Border(selectedSeat)
        End If
    End Sub

#End Region

#Region "picking students"

    ''' <summary>
    ''' The student selector keeps its five own items; a student's name places that student where
    ''' the menu was opened.
    ''' </summary>
    Private Sub PopulateCmsStudentSelector()
        For i As Integer = cmsStudentSelector.Items.Count - 1 To 5 Step -1
            cmsStudentSelector.Items.RemoveAt(i)
        Next
        For ss As Integer = 0 To 39
            If DtStudStr(SelectedClass).Rows(ss)(1) <> "empty" And DtStudInt(SelectedClass).Rows(ss)(12) = 0 Then
                Dim tmi As New ToolStripMenuItem(CStr(DtStudStr(SelectedClass).Rows(ss)(1)))
                AddHandler tmi.Click, AddressOf TmiSelectorStudent_Click
                cmsStudentSelector.Items.Add(tmi)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The random-pick menu (cmsStudentSelector) lists the class; called when names or hidden seats
    ''' change.
    ''' </summary>
    Public Sub PopulateCMSRandom()
        PopulateCmsStudentSelector()
    End Sub

    Private Sub TmiSelectorStudent_Click(sender As Object, e As EventArgs)
        RCStudent = sender.Text
        FindRCStudent()
        PlaceStudent()
    End Sub

    ''' <summary>
    ''' The practice slot (wuPrevSS index: left 0 to 4, right 5 to 9), its picture, and the flash
    ''' corner (FlashPrevSS index: picTL, picBL, picTR, picBR) the selector was opened on, and the
    ''' picture box of a corner slot.
    ''' </summary>
    Private Function WuSlot() As Integer
        If wuPosition = "right" Then Return whichWU + 5
        Return whichWU
    End Function

    Private Function WuSlotPicture() As PictureBox
        If wuPosition = "right" Then Return picWuStudentsx(whichWU)
        Return picWuStudents(whichWU)
    End Function

    Private Function FlashSlot() As Integer
        Return Array.IndexOf(New String() {"tl", "bl", "tr", "br"}, ffPosition)
    End Function

    Private Function FlashCorner(slot As Integer) As PictureBox
        Return New PictureBox() {picTL, picBL, picTR, picBR}(slot)
    End Function

    ''' <summary>
    ''' The student shown where the selector was opened: a practice slot, a flash corner, or the
    ''' name box on the toolbar (TxtStudentSS); 40 is none.
    ''' </summary>
    Private Function PickerSeat() As Integer
        If wuPosition = "left" Or wuPosition = "right" Then Return wuPrevSS(WuSlot())
        If ffPosition <> "top" Then Return FlashPrevSS(FlashSlot())
        Return TxtStudentSS
    End Function

    ''' <summary>
    ''' Puts selectedSeat where the selector was opened, with a selection point; on the toolbar
    ''' that is Select Participant.
    ''' </summary>
    Private Sub PlaceStudent()
        If wuPosition = "left" Or wuPosition = "right" Then
            If wuPrevSS(WuSlot()) <> 40 Then PutSelectedSeatBackhidden(wuPrevSS(WuSlot()))
            wuPrevSS(WuSlot()) = selectedSeat
            WuSlotPicture().Image = StudentPicture(selectedSeat)
        ElseIf ffPosition <> "top" Then
            If FlashPrevSS(FlashSlot()) <> 40 Then PutSelectedSeatBackhidden(FlashPrevSS(FlashSlot()))
            FlashPrevSS(FlashSlot()) = selectedSeat
            FlashCorner(FlashSlot()).Image = StudentPicture(selectedSeat)
            FlashCorner(FlashSlot()).Visible = True
        Else
            SelectParticipant()
            Exit Sub
        End If
        DtPoints(SelectedClass).Rows(selectedSeat)(0) += 1
        DtPoints(SelectedClass).Rows(selectedSeat)(4) += 1
        PlaySoundEffect(12, 9)
    End Sub

    ''' <summary>
    ''' Skip: the shown student's pick is not counted (points and selection taken back). Next: the
    ''' shown student loses the point (losePoint). Then the next random student.
    ''' </summary>
    Private Sub TmiSkip_Click(sender As Object, e As EventArgs) Handles tmiSkip.Click, tmiRandomLess1.Click
        If sender Is tmiSkip Then
            losePoint = "no"
        Else
            losePoint = "yes"
        End If
        NextStudent()
    End Sub

    ''' <summary>
    ''' The shown student is not here: marked absent, the pick not counted, the next one picked.
    ''' </summary>
    Private Sub TmiCmsAbsent_Click(sender As Object, e As EventArgs) Handles TmiCmsAbsent.Click
        Dim ss As Integer = PickerSeat()
        If ss >= 0 And ss < 40 Then
            If DtStudInt(SelectedClass).Rows(ss)(1) = 0 Then ToggleAbsent(ss)
            losePoint = "no"
            NextStudent()
        End If
    End Sub

    Private Sub NextStudent()
        If wuPosition = "left" Or wuPosition = "right" Then
            ' WuStudent takes the shown student's points back by losePoint
            WuStudent()
            Exit Sub
        End If
        Dim ss As Integer = PickerSeat()
        If ss >= 0 And ss < 40 Then
            DtPoints(SelectedClass).Rows(ss)(4) -= 1
            If losePoint = "no" Then DtPoints(SelectedClass).Rows(ss)(0) -= 1
            lblPart(ss).Text = DtPoints(SelectedClass).Rows(ss)(4)
            lblSelected(ss).Text = DtPoints(SelectedClass).Rows(ss)(0)
        End If
        If ffPosition <> "top" Then
            ShowFlashStudent(FlashSlot())
        Else
            SeatPicker()
            TxtStudentSS = selectedSeat
        End If
    End Sub

    ''' <summary>
    ''' Clears the student shown where the selector was opened; the pick stays counted.
    ''' </summary>
    Private Sub TmiClearSelectedStudent_Click(sender As Object, e As EventArgs) Handles TmiClearSelectedStudent.Click
        If wuPosition = "left" Or wuPosition = "right" Then
            PutSelectedSeatBackhidden(wuPrevSS(WuSlot()))
            wuPrevSS(WuSlot()) = 40
            WuSlotPicture().Image = Nothing
        ElseIf ffPosition <> "top" Then
            PutSelectedSeatBackhidden(FlashPrevSS(FlashSlot()))
            FlashPrevSS(FlashSlot()) = 40
            FlashCorner(FlashSlot()).Image = Nothing
        Else
            If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" And enlarged = "yes" And selectedSeat > -1 And selectedSeat < 40 Then
                PutSelectedSeatBack(selectedSeat)
            End If
            enlarged = "no"
            txtStudent.Text = ""
            txtStudent.BackColor = SystemColors.Window
            TxtStudentSS = 40
        End If
    End Sub

    ''' <summary>
    ''' The four full-flash student corners (slots 0 to 3: picTL, picBL, picTR, picBR). Left: a new
    ''' student in the corner; right: the student selector (its ContextMenuStrip) for the corner.
    ''' </summary>
    Private Sub PicCorner_MouseDown(sender As Object, e As MouseEventArgs) Handles picTL.MouseDown, picBL.MouseDown, picTR.MouseDown, picBR.MouseDown
        ffPosition = LCase(sender.Name.Substring(3))
        If FlashPrevSS(FlashSlot()) <> 40 Then selectedSeat = FlashPrevSS(FlashSlot())
        If e.Button = MouseButtons.Left Then ShowFlashStudent(FlashSlot())
    End Sub

#End Region

#Region "hidden seats"

    ''' <summary>
    ''' "Unhide....": one item per hidden seat (DtStudInt 12 = 1).
    ''' </summary>
    Private Sub PopulateTmiUnhide()
        TmiUnhide.DropDownItems.Clear()
        For ss As Integer = 0 To 39
            If DtStudInt(SelectedClass).Rows(ss)(12) = 1 Then
                Dim tmi As New ToolStripMenuItem(CStr(DtStudStr(SelectedClass).Rows(ss)(1))) With {.Tag = ss}
                AddHandler tmi.Click, AddressOf TmiUnhideSeat_Click
                TmiUnhide.DropDownItems.Add(tmi)
            End If
        Next
        TmiUnhide.Enabled = TmiUnhide.DropDownItems.Count > 0
        TmiUnhideAll.Enabled = TmiUnhide.Enabled
    End Sub

    Private Sub TmiUnhideSeat_Click(sender As Object, e As EventArgs)
        UnhideSeat(sender.Tag)
        PopulateTmiUnhide()
        PopulateCmsStudentSelector()
    End Sub

    Private Sub TmiUnhideAll_Click(sender As Object, e As EventArgs) Handles TmiUnhideAll.Click
        For ss As Integer = 0 To 39
            If DtStudInt(SelectedClass).Rows(ss)(12) = 1 Then UnhideSeat(ss)
        Next
        PopulateTmiUnhide()
        PopulateCmsStudentSelector()
    End Sub

    ''' <summary>
    ''' The reverse of HideSeat.
    ''' </summary>
    Private Sub UnhideSeat(ss As Integer)
        DtStudInt(SelectedClass).Rows(ss)(12) = 0
        If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" And ss < DtClassesInt.Rows(SelectedClass)(27) Then GbSeats(ss).Visible = True
    End Sub

#End Region

#Region "layouts"

    ''' <summary>
    ''' Layout names (DtClassesStr 23 to 30 of each class) and class names on the layout menus; the
    ''' class's last layout (DtClassesInt 79) is ticked.
    ''' </summary>
    Public Sub PopulateLayoutMenus()
        For l As Integer = 0 To 7
            TmiLoadLayouts(l).Text = DtClassesStr.Rows(SelectedClass)(23 + l)
            TmiSaveLayouts(l).Text = DtClassesStr.Rows(SelectedClass)(23 + l)
            TmiLoadLayouts(l).Checked = (l = DtClassesInt.Rows(SelectedClass)(79))
        Next
        For cl As Integer = 0 To 7
            TmiLayoutsClasses(cl).Text = DtClassesStr.Rows(cl)(0)
            For l As Integer = 0 To 7
                TmiLayoutSubmenus(cl, l).Text = DtClassesStr.Rows(cl)(23 + l)
            Next
        Next
    End Sub

    Private Sub TmiLayouts_Click(sender As Object, e As EventArgs) Handles tmiLayouts.Click
        PopulateLayoutMenus()
        TmiShowHidePoints.Checked = DtClassesStr.Rows(SelectedClass)(20) = "yes"
        TmiShowHideNames.Checked = DtClassesStr.Rows(SelectedClass)(35) = "yes"
        TmiShowHideExitTime.Checked = DtClassesStr.Rows(SelectedClass)(36) = "yes"
    End Sub

    Private Sub TmiLoadLayout_Click(sender As Object, e As EventArgs) Handles tmiLoadA.Click, tmiLoadB.Click, tmiLoadC.Click, tmiLoadD.Click, tmiLoadE.Click, tmiLoadF.Click, tmiLoadG.Click, tmiLoadH.Click
        LoadLayout(SelectedClass, Asc(sender.Name.Substring(7)) - Asc("A"))
    End Sub

    Private Sub TmiLayoutOtherClass_Click(sender As Object, e As EventArgs) Handles TmiLayout0A.Click, TmiLayout0B.Click, TmiLayout0C.Click, TmiLayout0D.Click, TmiLayout0E.Click, TmiLayout0F.Click, TmiLayout0G.Click, TmiLayout0H.Click, _
            TmiLayout1A.Click, TmiLayout1B.Click, TmiLayout1C.Click, TmiLayout1D.Click, TmiLayout1E.Click, TmiLayout1F.Click, TmiLayout1G.Click, TmiLayout1H.Click, _
            TmiLayout2A.Click, TmiLayout2B.Click, TmiLayout2C.Click, TmiLayout2D.Click, TmiLayout2E.Click, TmiLayout2F.Click, TmiLayout2G.Click, TmiLayout2H.Click, _
            TmiLayout3A.Click, TmiLayout3B.Click, TmiLayout3C.Click, TmiLayout3D.Click, TmiLayout3E.Click, TmiLayout3F.Click, TmiLayout3G.Click, TmiLayout3H.Click, _
            TmiLayout4A.Click, TmiLayout4B.Click, TmiLayout4C.Click, TmiLayout4D.Click, TmiLayout4E.Click, TmiLayout4F.Click, TmiLayout4G.Click, TmiLayout4H.Click, _
            TmiLayout5A.Click, TmiLayout5B.Click, TmiLayout5C.Click, TmiLayout5D.Click, TmiLayout5E.Click, TmiLayout5F.Click, TmiLayout5G.Click, TmiLayout5H.Click, _
            TmiLayout6A.Click, TmiLayout6B.Click, TmiLayout6C.Click, TmiLayout6D.Click, TmiLayout6E.Click, TmiLayout6F.Click, TmiLayout6G.Click, TmiLayout6H.Click, _
            TmiLayout7A.Click, TmiLayout7B.Click, TmiLayout7C.Click, TmiLayout7D.Click, TmiLayout7E.Click, TmiLayout7F.Click, TmiLayout7G.Click, TmiLayout7H.Click
        LoadLayout(CInt(sender.Name.Substring(9, 1)), Asc(sender.Name.Substring(10)) - Asc("A"))
    End Sub

    ''' <summary>
    ''' Layout l (A to H) of class cl becomes this class's seating: the seats' places (DtLayouts
    ''' columns 2l and 2l + 1) and hidden seats (column 16 + l). A layout never saved is refused.
    ''' </summary>
    Private Sub LoadLayout(cl As Integer, l As Integer)
        ValidLayout = "yes"
        For ss As Integer = 0 To 39
            If DtLayouts(cl).Rows(ss)(l * 2) = "" Or DtLayouts(cl).Rows(ss)(l * 2 + 1) = "" Then ValidLayout = "no"
        Next
        If ValidLayout = "no" Then
            MsgBox(DtClassesStr.Rows(cl)(23 + l) & " has not been saved")
            Exit Sub
        End If
        PlaySoundEffect(18, 12)
        RecordPreviousSeatLocations()
        For ss As Integer = 0 To 39
            DtStudInt(SelectedClass).Rows(ss)(4) = DtLayouts(cl).Rows(ss)(l * 2)
            DtStudInt(SelectedClass).Rows(ss)(5) = DtLayouts(cl).Rows(ss)(l * 2 + 1)
            DtStudInt(SelectedClass).Rows(ss)(12) = DtLayouts(cl).Rows(ss)(16 + l)
        Next
        If cl = SelectedClass Then
            OtherClassLayout = "no"
            DtClassesInt.Rows(SelectedClass)(79) = l
        Else
            OtherClassLayout = "yes"
        End If
        PopulateLayoutMenus()
        MoveSeatsToLayout()
    End Sub

    Private Sub TmiSaveLayout_Click(sender As Object, e As EventArgs) Handles tmiSaveLayoutA.Click, tmiSaveLayoutB.Click, tmiSaveLayoutC.Click, tmiSaveLayoutD.Click, tmiSaveLayoutE.Click, TmiSaveLayoutF.Click, TmiSaveLayoutG.Click, TmiSaveLayoutH.Click
        Dim l As Integer = Asc(sender.Name.Substring(13)) - Asc("A")
        For ss As Integer = 0 To 39
            DtLayouts(SelectedClass).Rows(ss)(l * 2) = DtStudInt(SelectedClass).Rows(ss)(4)
            DtLayouts(SelectedClass).Rows(ss)(l * 2 + 1) = DtStudInt(SelectedClass).Rows(ss)(5)
            DtLayouts(SelectedClass).Rows(ss)(16 + l) = DtStudInt(SelectedClass).Rows(ss)(12)
        Next
        DtClassesInt.Rows(SelectedClass)(79) = l
        PopulateLayoutMenus()
        SaveClass()
    End Sub

    ''' <summary>
    ''' "Undo Layout Change": the places and hidden seats RecordPreviousSeatLocations kept.
    ''' </summary>
    Private Sub TmiUndo_Click(sender As Object, e As EventArgs) Handles TmiUndo.Click
        For ss As Integer = 0 To 39
            DtStudInt(SelectedClass).Rows(ss)(4) = PreviousLocations(ss, 0)
            DtStudInt(SelectedClass).Rows(ss)(5) = PreviousLocations(ss, 1)
            DtStudInt(SelectedClass).Rows(ss)(12) = PreviousLocations(ss, 2)
        Next
        TmiUndo.Enabled = False
        PlaySoundEffect(18, 12)
        MoveSeatsToLayout()
    End Sub

    ''' <summary>
    ''' "Reset to default layout": the places a new class starts with (StartingDtStudInt).
    ''' </summary>
    Private Sub TmiResetLayout_Click(sender As Object, e As EventArgs) Handles TmiResetLayout.Click
        PlaySoundEffect(18, 12)
        RecordPreviousSeatLocations()
        For ss As Integer = 0 To 39
            DtStudInt(SelectedClass).Rows(ss)(4) = StartingDtStudInt(ss, 4)
            DtStudInt(SelectedClass).Rows(ss)(5) = StartingDtStudInt(ss, 5)
        Next
        MoveSeatsToLayout()
    End Sub

    ''' <summary>
    ''' Shows and hides the seats by column 12 and slides them to columns 4 and 5 as RandomLayout
    ''' does.
    ''' </summary>
    Private Sub MoveSeatsToLayout()
        If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" Then
            For ss As Integer = 0 To DtClassesInt.Rows(SelectedClass)(27) - 1
                GbSeats(ss).Visible = (DtStudInt(SelectedClass).Rows(ss)(12) = 0)
            Next
        End If
        PopulateTmiUnhide()
        PopulateCmsStudentSelector()
        movetime = 0
        TmrMoveSeats.Start()
    End Sub

    ''' <summary>
    ''' "Show points / names / exit and tardy times on avatars": DtClassesStr 20, 35 and 36, which
    ''' LocatePicElements reads.
    ''' </summary>
    Private Sub TmiShowHide_Click(sender As Object, e As EventArgs) Handles TmiShowHidePoints.Click, TmiShowHideNames.Click, TmiShowHideExitTime.Click
        Dim col As Integer
        Select Case sender.Name
            Case "TmiShowHidePoints" : col = 20
            Case "TmiShowHideNames" : col = 35
            Case "TmiShowHideExitTime" : col = 36
        End Select
        If DtClassesStr.Rows(SelectedClass)(col) = "yes" Then
            DtClassesStr.Rows(SelectedClass)(col) = "no"
        Else
            DtClassesStr.Rows(SelectedClass)(col) = "yes"
        End If
        sender.Checked = DtClassesStr.Rows(SelectedClass)(col) = "yes"
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()
    End Sub

    ''' <summary>
    ''' "Use recommended toolbar sizing for this screen", as Main_Resize lays the window out.
    ''' </summary>
    Private Sub TmiTbFontSize_Click(sender As Object, e As EventArgs) Handles TmiTbFontSize.Click
        RecommendedSizing()
        DisplayTopStuff()
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then PictureSetter()
        DisplayBottomStuff()
    End Sub

#End Region

End Class
