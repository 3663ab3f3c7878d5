' The seating chart, layouts and picking students, on class 0 made with Class Options' picture
' folder (Ann, Ben, Cal and Dee).
Public Class SeatsTests

    ''' <summary>
    ''' Instance and non-public binding flags let reflection reach Control's protected On...
    ''' methods, which the tests invoke to stand in for real mouse and double-click input.
    ''' </summary>
    Private Shared ReadOnly Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' Each test starts on a brand-new data folder and writes four blank 20 by 20 PNG files into
    ''' its pics subfolder before class 0 is created from them.
    ''' </summary>
    Private Shared Sub StartClass()
        Dim folder = TestApp.StartMain()
        Directory.CreateDirectory(Path.Combine(folder, "pics"))
        For Each name In {"Ann", "Ben", "Cal", "Dee"}
            Using pic As New Bitmap(20, 20)
                pic.Save(Path.Combine(folder, "pics", name & ".png"), Imaging.ImageFormat.Png)
            End Using
        Next
        ' The answer is queued before the menu click because the options window is modal. Run
        ' blocks until the click handler returns, and in the meantime the harness timer hands the
        ' window to this handler.
        TestApp.Answer(Sub(f)
                           Dim options = CType(f, GartaZo.ClassSetUp)
                           options.TxtCourse.Text = "Math"
                           options.TxtPicFolder.Text = "/pics"
                           options.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiCreateClass.PerformClick())
        ' Dialogs is emptied so that later Said and Contains checks only see windows opened after
        ' the class exists.
        TestApp.Dialogs.Clear()
    End Sub

    ''' <summary>
    ''' Returns the first of rows 0 to 39 of class 0's student string table whose column 1 equals
    ''' name, and the tests use that row index as the seat number. An unknown name makes First
    ''' throw, which fails the test.
    ''' </summary>
    Private Shared Function SeatOf(name As String) As Integer
        Return TestApp.Run(Function() Enumerable.Range(0, 40).First(Function(ss) CStr(TestApp.M.DtStudStr(0).Rows(ss)(1)) = name))
    End Function

    ''' <summary>
    ''' Columns 4 and 5 of the seat's row in class 0's integer table are read as X and Y. Tests
    ''' compare this point with the seat box Location to check that the stored data and the screen
    ''' agree.
    ''' </summary>
    Private Shared Function Place(ss As Integer) As Point
        Return TestApp.Run(Function() New Point(CInt(TestApp.M.DtStudInt(0).Rows(ss)(4)), CInt(TestApp.M.DtStudInt(0).Rows(ss)(5))))
    End Function

    ''' <summary>Raises a mouse event (OnMouseDown, OnMouseMove, OnMouseUp) on a control.</summary>
    Private Shared Sub Mouse(control As Control, raise As String, button As MouseButtons, x As Integer, y As Integer)
        ' Each call builds a one-click MouseEventArgs at (x, y) and invokes the named protected
        ' method, so the control's own handlers run. A misspelled name makes GetMethod return
        ' Nothing, and the Invoke call then throws.
        GetType(Control).GetMethod(raise, Flags).Invoke(control, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    ''' <summary>Left clicks on the name box picker (picNameTop), n random picks.</summary>
    Private Shared Function Picks(n As Integer) As List(Of Integer)
        ' Each pick runs in its own Run call, so a message box it opens is answered before the
        ' next pick. The selected seat is recorded after each click, repeats included.
        Dim picked As New List(Of Integer)
        For i As Integer = 1 To n
            picked.Add(TestApp.Run(Function()
                                       Mouse(TestApp.M.picNameTop, "OnMouseDown", MouseButtons.Left, 1, 1)
                                       Return TestApp.M.selectedSeat
                                   End Function))
        Next
        Return picked
    End Function

    <Fact>
    Public Sub DraggedSeatIsThereAfterARestart()
        StartClass()
        Dim ann = SeatOf("Ann")
        Dim before = Place(ann)
        TestApp.Run(Sub()
                        ' The press at (5, 5) and the release at (105, 65) make a drag of 100
                        ' right and 60 down. A seat stored at (20, 80), for example, is expected
                        ' at (120, 140).
                        Mouse(TestApp.M.seats(ann), "OnMouseDown", MouseButtons.Left, 5, 5)
                        Mouse(TestApp.M.seats(ann), "OnMouseMove", MouseButtons.Left, 105, 65)
                        Mouse(TestApp.M.seats(ann), "OnMouseUp", MouseButtons.Left, 105, 65)
                    End Sub)
        Dim moved As New Point(before.X + 100, before.Y + 60)
        Assert.Equal(moved, Place(ann))
        ' Restart closes the window, which saves, and reopens on the same folder. The moved point
        ' must therefore come back from saved data, both in the table and on the seat box.
        TestApp.Restart()
        Assert.Equal(moved, Place(ann))
        Assert.Equal(moved, TestApp.Run(Function() TestApp.M.GbSeats(ann).Location))
    End Sub

    <Fact>
    Public Sub RandomArrangementMovesTheStudentsButNotAnAssignedOne()
        StartClass()
        Dim ann = SeatOf("Ann")
        OnSeat(ann, Function(m) m.tmiAssigned)
        Dim others = {SeatOf("Ben"), SeatOf("Cal"), SeatOf("Dee")}
        Dim before = others.Select(Function(ss) Place(ss)).ToList()
        Dim annBefore = Place(ann)
        TestApp.Run(Sub() TestApp.M.tmiRandomLayout.PerformClick())
        ' Positions are read only after 2.5 seconds of letting the UI loop run, so timer-driven
        ' work from the layout has finished.
        TestApp.Wait(2500)
        Assert.Equal(annBefore, Place(ann))
        For i As Integer = 0 To 2
            ' Every free student must land on a different place than before. The same click must
            ' also leave the assigned student exactly where she was.
            Assert.NotEqual(before(i), Place(others(i)))
            Assert.Equal(Place(others(i)), TestApp.Run(Function() TestApp.M.GbSeats(others(i)).Location))
        Next
        ' with one student left free no arrangement can move everyone: it gives up and says so
        OnSeat(others(0), Function(m) m.tmiAssigned)
        OnSeat(others(1), Function(m) m.tmiAssigned)
        TestApp.Run(Sub() TestApp.M.tmiRandomLayout.PerformClick())
        ' The refusal is looked for among all windows recorded since StartClass cleared the list.
        Assert.True(Said("Too Many Seat Restrictions"))
    End Sub

    <Fact>
    Public Sub LayoutBComesBackAfterTheChartChanged()
        StartClass()
        Dim ben = SeatOf("Ben")
        Dim saved = Place(ben)
        ' Layout B is saved before Ben is dragged 300 right and 200 down, so loading B must bring
        ' back the saved point.
        TestApp.Run(Sub() TestApp.M.tmiSaveLayoutB.PerformClick())
        TestApp.Run(Sub()
                        Mouse(TestApp.M.seats(ben), "OnMouseDown", MouseButtons.Left, 5, 5)
                        Mouse(TestApp.M.seats(ben), "OnMouseMove", MouseButtons.Left, 305, 205)
                        Mouse(TestApp.M.seats(ben), "OnMouseUp", MouseButtons.Left, 305, 205)
                    End Sub)
        Assert.NotEqual(saved, Place(ben))
        TestApp.Run(Sub() TestApp.M.tmiLoadB.PerformClick())
        TestApp.Wait(2500)
        Assert.Equal(saved, Place(ben))
        Assert.Equal(saved, TestApp.Run(Function() TestApp.M.GbSeats(ben).Location))
        ' After loading a layout, the Undo item is expected to be enabled.
        Assert.True(TestApp.Run(Function() TestApp.M.TmiUndo.Enabled))
    End Sub

    <Fact>
    Public Sub RenamedLayoutShowsOnTheMenusAfterARestart()
        StartClass()
        TestApp.Answer(Sub(f)
                           Dim rename = CType(f, GartaZo.RenameLayouts)
                           ' The assertions show that the second rename box (index 1) names layout
                           ' B. Its load, save and TmiLayout0B items must all show the new text,
                           ' and the save and TmiLayout0B items must still show it after a
                           ' restart.
                           rename.Boxes(1).Text = "Groups of four"
                           rename.btnOK.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiRenameLayouts.PerformClick())
        Assert.Equal("Groups of four", TestApp.Run(Function() TestApp.M.tmiLoadB.Text))
        TestApp.Restart()
        Assert.Equal("Groups of four", TestApp.Run(Function() TestApp.M.tmiSaveLayoutB.Text))
        Assert.Equal("Groups of four", TestApp.Run(Function() TestApp.M.TmiLayout0B.Text))
    End Sub

    <Fact>
    Public Sub HiddenSeatLeavesThePickersUntilUnhidden()
        StartClass()
        Dim cal = SeatOf("Cal")
        ' Hiding Cal must hide the seat box, put exactly one "Cal" entry under Unhide and remove
        ' Cal from the student selector. Clicking that entry must reverse all three, and Unhide is
        ' expected to be disabled once nothing is left hidden.
        OnSeat(cal, Function(m) m.tmiHideSeat)
        Assert.False(TestApp.Run(Function() TestApp.M.GbSeats(cal).Visible))
        Assert.Equal({"Cal"}, TestApp.Run(Function() TestApp.M.TmiUnhide.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray()))
        Assert.DoesNotContain("Cal", TestApp.Run(Function() TestApp.M.cmsStudentSelector.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToList()))
        TestApp.Run(Sub() TestApp.M.TmiUnhide.DropDownItems(0).PerformClick())
        Assert.True(TestApp.Run(Function() TestApp.M.GbSeats(cal).Visible))
        Assert.False(TestApp.Run(Function() TestApp.M.TmiUnhide.Enabled))
        Assert.Contains("Cal", TestApp.Run(Function() TestApp.M.cmsStudentSelector.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToList()))
    End Sub

    <Fact>
    Public Sub SelectParticipantEnlargesAPresentStudentButNotAnAbsentOne()
        StartClass()
        Dim ben = SeatOf("Ben")
        OnSeat(ben, Function(m) m.tmiAbsent)
        ' Marking Ben absent is expected to put 1 in column 22 of his points row.
        Assert.Equal(1, Points(ben, 22))
        OnSeat(ben, Function(m) m.tmiSelectParticipant)
        ' Selecting an absent student is refused with a message, and column 0 of his row stays 0.
        ' Ann, who is present, gets 1 in columns 0 and 4 and a seat box wider than Ben's.
        Assert.Contains("Student not available", TestApp.Dialogs)
        Assert.Equal(0, Points(ben, 0))
        Dim ann = SeatOf("Ann")
        OnSeat(ann, Function(m) m.tmiSelectParticipant)
        Assert.Equal(1, Points(ann, 0))
        Assert.Equal(1, Points(ann, 4))
        Assert.True(TestApp.Run(Function() TestApp.M.GbSeats(ann).Width > TestApp.M.GbSeats(ben).Width))
    End Sub

    <Fact>
    Public Sub ProfileOpensWithTheStudentsDataAndSavesIt()
        StartClass()
        Dim name0 = TestApp.Run(Function() CStr(TestApp.M.DtStudStr(0).Rows(0)(1)))
        ' Column 4 of seat 0 is set to 5 so the value shown in the profile's points box can be
        ' checked against it.
        TestApp.Run(Sub() TestApp.M.DtPoints(0).Rows(0)(4) = 5)
        Dim shown As String = ""
        TestApp.Answer(Sub(f)
                           Dim profile = CType(f, GartaZo.StudentProfile)
                           shown = profile.txtName.Text & " " & profile.nudPoints.Value
                           profile.nudPoints.Value = 7
                           profile.btnOK.PerformClick()
                       End Sub)
        ' The double-click opens the profile modally. Run returns only after that window has
        ' closed, so shown and the points are already updated when the asserts run.
        TestApp.Run(Sub() GetType(Control).GetMethod("OnDoubleClick", Flags).Invoke(TestApp.M.seat00, {EventArgs.Empty}))
        Assert.Equal(name0 & " 5", shown)
        Assert.Equal(7, Points(0, 4))
        ' the same window opens again on another student (once the harness has seen it close)
        TestApp.Wait(300)
        TestApp.Answer(Sub(f) shown = CType(f, GartaZo.StudentProfile).txtName.Text)
        OnSeat(SeatOf("Dee"), Function(m) m.tmiProfile)
        Assert.Equal("Dee", shown)
    End Sub

    <Fact>
    Public Sub PictureAdjustmentsMakeTheSeatsBigger()
        StartClass()
        Dim before = TestApp.Run(Function() TestApp.M.GbSeats(0).Size)
        TestApp.Answer(Sub(f)
                           Dim adjust = CType(f, GartaZo.Adjustments)
                           ' One press of Increase followed by OK must grow both the width and the
                           ' height of seat box 0. Both sizes go into the failure message.
                           adjust.btnIncrease.PerformClick()
                           adjust.btnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiAdjustments.PerformClick())
        Dim after = TestApp.Run(Function() TestApp.M.GbSeats(0).Size)
        Assert.True(after.Width > before.Width And after.Height > before.Height, before.ToString & " " & after.ToString)
    End Sub

    <Fact>
    Public Sub TheProfileRefusesABirthdayEnterBirthdaysWouldRefuseAndStaysOpen()
        StartClass()
        Dim stillOpen As Boolean
        TestApp.Answer(Sub(f)
                           Dim profile = CType(f, GartaZo.StudentProfile)
                           ' The refusal message box opens while this handler is still running.
                           ' The harness answers it because the handler was started through
                           ' BeginInvoke from the message loop. The profile must still be visible
                           ' afterwards, so the corrected date can be sent.
                           profile.txtBDay.Text = "May 3"
                           profile.btnOK.PerformClick()
                           stillOpen = profile.Visible
                           profile.txtBDay.Text = "05/03"
                           profile.btnOK.PerformClick()
                       End Sub)
        OnSeat(0, Function(m) m.tmiProfile)
        Assert.True(stillOpen)
        Assert.True(Said("Please use correct date format"))
        ' "05/03" is expected to be stored in column 4 of seat 0's string row as "05.03". No
        ' exception may reach the UI thread during the refusal and retry.
        Assert.Equal("05.03", TestApp.Run(Function() TestApp.M.DtStudStr(0).Rows(0)(4)))
        Assert.Empty(TestApp.Errors)
    End Sub

    <Fact>
    Public Sub APictureRatioKeepsItsShapeWhenTheSeatsAreResized()
        StartClass()
        TestApp.Answer(Sub(f)
                           Dim adjust = CType(f, GartaZo.Adjustments)
                           ' A ratio of 60 makes the width 60% of the height, with one pixel
                           ' allowed either way for rounding. For example, a height of 150 accepts
                           ' widths from 89 to 91.
                           adjust.NudRatio.Value = 60
                           adjust.btnIncrease.PerformClick()
                           adjust.btnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiAdjustments.PerformClick())
        Dim seat = TestApp.Run(Function() TestApp.M.GbSeats(0).Size)
        Assert.InRange(seat.Width, CInt(seat.Height * 0.6) - 1, CInt(seat.Height * 0.6) + 1)
    End Sub

    ' ---- the rules the jobs rest on ----

    <Fact>
    Public Sub AbsentAndDoNotSelectStudentsAreNeverPicked()
        StartClass()
        Dim ben = SeatOf("Ben")
        Dim cal = SeatOf("Cal")
        OnSeat(ben, Function(m) m.tmiAbsent)
        OnSeat(cal, Function(m) m.TmiDoNotSelectToday)
        ' With Ben absent and Cal excluded for today, only Ann and Dee remain. The test expects
        ' exactly four of the eight picks to be Ann.
        Dim picked = Picks(8)
        Assert.DoesNotContain(ben, picked)
        Assert.DoesNotContain(cal, picked)
        Assert.Equal(4, picked.Where(Function(ss) ss = SeatOf("Ann")).Count())
        ' with Dee absent too, nobody but the student picked now is left
        OnSeat(SeatOf("Dee"), Function(m) m.tmiAbsent)
        ' Only picks made after Dee is marked absent are checked for the message, and no exception
        ' may be thrown on the UI thread.
        TestApp.Dialogs.Clear()
        Picks(2)
        Assert.Contains("No more students available", TestApp.Dialogs)
        Assert.Empty(TestApp.Errors)
    End Sub

    <Fact>
    Public Sub NextTakesThePreviousStudentsPointAndSkipTheWholePick()
        StartClass()
        ' After one pick, the "random less 1" item must leave 1 in column 0 and 0 in column 4 of
        ' that student's row and select another seat. Skip must then leave both columns of the
        ' second student at 0, and the name box must show whoever is selected now.
        Dim first = Picks(1)(0)
        TestApp.Run(Sub() TestApp.M.tmiRandomLess1.PerformClick())
        Assert.Equal({1, 0}, {Points(first, 0), Points(first, 4)})
        Dim second = TestApp.Run(Function() TestApp.M.selectedSeat)
        TestApp.Run(Sub() TestApp.M.tmiSkip.PerformClick())
        Assert.Equal({0, 0}, {Points(second, 0), Points(second, 4)})
        Assert.Equal(TestApp.Run(Function() CStr(TestApp.M.DtStudStr(0).Rows(TestApp.M.selectedSeat)(1))), TestApp.Run(Function() TestApp.M.txtStudent.Text))
    End Sub

    <Fact>
    Public Sub DoNotSitByKeepsThePairApartInRandomArrangements()
        StartClass()
        Dim ann = SeatOf("Ann")
        Dim ben = SeatOf("Ben")
        ' two pairs of neighbouring desks far apart
        Dim desks = {New Point(20, 80), New Point(150, 80), New Point(600, 80), New Point(730, 80)}
        TestApp.Run(Sub()
                        ' desks(ss) is indexed by seat number, so these four points only fit seats
                        ' 0 to 3. The table is edited directly and PictureSetter then runs in the
                        ' same Run call.
                        For Each ss In {ann, ben, SeatOf("Cal"), SeatOf("Dee")}
                            TestApp.M.DtStudInt(0).Rows(ss)(4) = desks(ss).X
                            TestApp.M.DtStudInt(0).Rows(ss)(5) = desks(ss).Y
                        Next
                        TestApp.M.PictureSetter()
                    End Sub)
        ' Do Not Sit By is started from Ann's seat menu and finished by a press on Ben's seat.
        ' Column 2 of each row must then hold the other student's seat number.
        OnSeat(ann, Function(m) m.tmiDoNotSitBy)
        TestApp.Run(Sub() Mouse(TestApp.M.seats(ben), "OnMouseDown", MouseButtons.Left, 5, 5))
        Assert.Equal({ben, ann}, {TestApp.Run(Function() CInt(TestApp.M.DtStudInt(0).Rows(ann)(2))), TestApp.Run(Function() CInt(TestApp.M.DtStudInt(0).Rows(ben)(2)))})
        For i As Integer = 1 To 4
            TestApp.Run(Sub() TestApp.M.tmiRandomLayout.PerformClick())
            TestApp.Wait(1500)
            ' The two desk pairs are at least 450 apart in X (150 against 600), while neighbouring
            ' desks differ by only 130. A gap over 300 therefore means the two students sit in
            ' different pairs, and this must hold after each of four random layouts.
            Assert.True(Math.Abs(Place(ann).X - Place(ben).X) > 300, Place(ann).ToString & Place(ben).ToString)
        Next
    End Sub

    <Fact>
    Public Sub AnEmptyLayoutIsRefusedAndAnotherClassesLayoutLoads()
        StartClass()
        Dim dee = SeatOf("Dee")
        Dim before = Place(dee)
        ' Blanking column 4 of Dee's row in layout table 0 is expected to make loading C fail with
        ' the not-saved message and to leave Dee where she was.
        TestApp.Run(Sub() TestApp.M.DtLayouts(0).Rows(dee)(4) = "")
        TestApp.Run(Sub() TestApp.M.tmiLoadC.PerformClick())
        Assert.Contains("Layout C has not been saved", TestApp.Dialogs)
        Assert.Equal(before, Place(dee))
        TestApp.Run(Sub()
                        ' Layout table 3 holds strings. Columns 2 and 3 give Dee the point (500,
                        ' 600), and with "1" in column 17 her seat box is expected to be hidden
                        ' after TmiLayout3B loads the layout.
                        TestApp.M.DtLayouts(3).Rows(dee)(2) = "500"
                        TestApp.M.DtLayouts(3).Rows(dee)(3) = "600"
                        TestApp.M.DtLayouts(3).Rows(dee)(17) = "1"
                        TestApp.M.TmiLayout3B.PerformClick()
                    End Sub)
        Assert.Equal(New Point(500, 600), Place(dee))
        Assert.False(TestApp.Run(Function() TestApp.M.GbSeats(dee).Visible))
    End Sub

End Class
