' Builds and runs the strip of panels along the bottom of the form: a targets list and a calendar
' list on one row, and an activities list with a countdown label, a birthdays list and a volume
' button on the row below. Text, font size and counts come from the selected class's row in
' DtClassesInt and from the course and lesson row in DtCourses that the class row points to.
' DisplayBottomStuff must run before SetupActivitiesTimer and NextActivity, because it sets the
' shared course index cn that both read. Clicking a list while it is "small" grows it upward, and
' clicking the fill picture behind it shrinks it back and restarts its cycling timer. Option
' Compare Text makes every string test here, such as fullFlash = "no", ignore case.
Option Compare Text
Imports System.Xml.Serialization
Imports System.Math

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "public"
#End Region
#Region "private"
#End Region
#Region "controls"
#End Region

    Public Sub DisplayBottomStuff()

        'Create activities label, list box, and timer
        '-----------------------------------------------
        Me.picTarget.Size = New System.Drawing.Size(PicHidden.Height, PicHidden.Height)
        Me.picTarget.Location = New System.Drawing.Point(0, Me.ClientSize.Height - (Me.picTarget.Height * 2))
        Me.picTarget.Visible = True

        'bring lbtargets in under cellphone
        '-----------------------------------

        LbTargets.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), FontStyle.Bold)
        ' The item height is matched to the font so that a collapsed list one icon high shows
        ' about one line.
        LbTargets.ItemHeight = LbTargets.Font.Height
        LbTargets.Location = New Point(picTarget.Location.X + picTarget.Width, picTarget.Location.Y)
        ' A previous expansion may have left a large MinimumSize, and that would override the
        ' collapsed Size set next, so it is cleared first.
        LbTargets.MinimumSize = New System.Drawing.Size(0, 0)
        ' The list gets half the distance to PicHidden's right edge, less the icon. For example,
        ' with PicHidden at X 0 and 1000 wide and a 40 pixel icon, it is 500 - 40 = 460 wide. The
        ' calendar list is later given the same width.
        LbTargets.Size = New System.Drawing.Size((PicHidden.Location.X + PicHidden.Width) / 2 - picTarget.Width, picTarget.Height)
        LbTargets.Visible = True

        Dim StrTargets As String
        ' Column 28 is read here before the range check further down, so an out-of-range lesson
        ' falls back to row 0 here as well.
        selectedLesson = DtClassesInt.Rows(SelectedClass)(28)
        SelectedCourse = DtClassesInt.Rows(SelectedClass)(37)
        If selectedLesson > DtCourses(SelectedCourse).Rows.Count - 1 Then
            selectedLesson = 0
        End If
        ' Column 2 of the lesson row holds the targets as one "|"-separated string.
        StrTargets = DtCourses(SelectedCourse).Rows(selectedLesson)(2)
        LbTargets.Items.Clear()
        lblTestWidth.Text = StrTargets
        lblTestWidth.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), FontStyle.Bold)
        If lblTestWidth.Width > lbCalendar.Width Then
            Targets = StrTargets.Split("|")
        Else
            Targets = StrTargets.Split("|")
        End If

        ' Repeated entries are skipped, so "A|B|A" gives two items. Split keeps empty pieces, so
        ' "A||B" adds one blank item.
        For a = 0 To Targets.Count - 1

            If LbTargets.Items.Contains(Targets(a)) = True Then
            Else
                LbTargets.Items.Add(Targets(a))
            End If
        Next
        TmrTargets.Start()

        Me.picCalendar.Size = New System.Drawing.Size(lblDate.Height, lblDate.Height)
        ' The calendar icon follows directly after the targets list on the same row.
        picCalendar.Location = New Point(LbTargets.Location.X + LbTargets.Width, picTarget.Location.Y)
        picCalendar.Visible = True

        lbCalendar.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), FontStyle.Bold)
        lbCalendar.ItemHeight = lbCalendar.Font.Height
        lbCalendar.MinimumSize = New System.Drawing.Size(0, 0)
        ' The calendar list copies the targets list's size, so the two lists on this row are the
        ' same width.
        lbCalendar.Size = New System.Drawing.Size(LbTargets.Width, LbTargets.Height)
        lbCalendar.Location = New Point(picCalendar.Location.X + picCalendar.Width, picCalendar.Location.Y)
        lbCalendar.Visible = True

        Dim StrImpDates As String
        ' Column 3 of the same lesson row holds the dates, also "|"-separated, and they are
        ' de-duplicated the same way as the targets.
        StrImpDates = DtCourses(SelectedCourse).Rows(selectedLesson)(3)
        lbCalendar.Items.Clear()
        lblTestWidth.Text = StrImpDates
        lblTestWidth.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), FontStyle.Bold)
        If lblTestWidth.Width > lbCalendar.Width Then
            importantDates = StrImpDates.Split("|")
        Else
            importantDates = StrImpDates.Split("|")
        End If

        For a = 0 To importantDates.Count - 1
            If lbCalendar.Items.Contains(importantDates(a)) = True Then
            Else
                lbCalendar.Items.Add(importantDates(a))
            End If
        Next

        tmrDates.Start()

        'bring lbactivities in and below previous lbTargets
        '-------------------------------------------------
        LblActTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), System.Drawing.FontStyle.Bold)
        LblActTimer.Size = New System.Drawing.Size(LblTimer.Height, LblTimer.Width)


        Me.PicActivity.Size = New Size(picTarget.Size)
        ' The activities row starts directly under the targets row at the left edge and uses the
        ' same icon size.
        PicActivity.Location = New Point(0, picTarget.Location.Y + picTarget.Height)
        PicActivity.Visible = True

        LbActivities.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), FontStyle.Bold)
        LbActivities.ItemHeight = LbActivities.Font.Height
        LbActivities.Location = New Point(PicActivity.Location.X + PicActivity.Width, PicActivity.Location.Y)
        LbActivities.MinimumSize = New System.Drawing.Size(0, 0)
        ' The activities list copies the targets list's size so that the two rows' lists line up.
        LbActivities.Size = New System.Drawing.Size(LbTargets.Size)
        LbActivities.Visible = True
        LbActivities.BringToFront()

        LbActivities.Items.Clear()

        cn = DtClassesInt.Rows(SelectedClass)(37)
        If DtClassesInt.Rows(SelectedClass)(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
            DtClassesInt.Rows(SelectedClass)(28) = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass)(28)
        End If

        ' When the course index is 8, a single "Not Set" entry is shown and no lesson columns are
        ' read.
        If cn = 8 Then
            LbActivities.Items.Add("Not Set")
        Else

            ' Columns 4 through 11 hold up to eight activity names, and a+21 maps each one to a
            ' minutes column from 25 through 32. Blank names are skipped. A nonzero minutes value
            ' is appended: for example, a name "Reading" with 15 in its minutes column shows as
            ' "Reading (15 Min)".
            For a = 4 To 11
                If ln < DtCourses(cn).Rows.Count Then
                    If DtCourses(cn).Rows(ln)(a) <> "" Then
                        If DtCourses(cn).Rows(ln)(a + 21) = 0 Then
                            LbActivities.Items.Add(DtCourses(cn).Rows(ln)(a))
                        Else
                            LbActivities.Items.Add(DtCourses(cn).Rows(ln)(a) + " (" + DtCourses(cn).Rows(ln)(a + 21) + " Min)")
                        End If
                    End If
                End If
            Next
        End If
        ' CurrentActivity survives a redraw. It is reapplied only when it still indexes an item,
        ' and the item is selected and then cleared in the same way NextActivity does.
        If CurrentActivity < LbActivities.Items.Count Then
            LbActivities.SelectedIndex = CurrentActivity
            LbActivities.SetSelected(CurrentActivity, False)
        End If


        'Bring Activity Timer next to Activites
        '----------------------------------------
        Me.LblActTimer.Location = New System.Drawing.Point(LbActivities.Location.X + LbActivities.Width, Me.PicActivity.Location.Y)
        LblActTimer.Visible = True


        ' This fills the countdown label for CurrentActivity. It reads the cn value set above, so
        ' it has to come after that assignment.
        SetupActivitiesTimer()


        'Bring next box beside activities and activities timers
        '-------------------------------------------------------
        Me.picBalloons.Size = New System.Drawing.Size(picTarget.Height, picTarget.Height)
        ' The balloons icon follows the countdown label on the activities row.
        Me.picBalloons.Location = New Point(LblActTimer.Location.X + LblActTimer.Width, Me.PicActivity.Location.Y)
        picBalloons.Visible = True

        lbBdays.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(12), FontStyle.Bold)
        lbBdays.ItemHeight = lbBdays.Font.Height
        lbBdays.Location = New Point(picBalloons.Location.X + picBalloons.Width, picBalloons.Location.Y)
        lbBdays.MinimumSize = New System.Drawing.Size(0, 0)
        ' The width is chosen so that the birthday list's right edge lands at picTarget.Width +
        ' LbTargets.Width + lbCalendar.Width. That is one calendar-icon width short of the
        ' calendar list's right edge on the row above.
        lbBdays.Size = New System.Drawing.Size(lbCalendar.Width - picBalloons.Width - LblActTimer.Width, picTarget.Height)
        lbBdays.Visible = True
        ' The list is emptied before Birthdays runs, so the list is not appended to a previous
        ' fill.
        lbBdays.Items.Clear()
        Birthdays()
        BirthdayChecker()

        Me.btnVolume.Size = New System.Drawing.Size(picBalloons.Height, picBalloons.Height)
        ' The volume button is right-aligned to PicHidden's right edge on the birthdays row.
        Me.btnVolume.Location = New Point(Me.PicHidden.Location.X + PicHidden.Width - btnVolume.Width, Me.lbBdays.Location.Y)
        btnVolume.Visible = True

        ' Each fill picture covers the area of one icon-and-list pair. Clicking it collapses that
        ' list through the MouseClick handlers further down.
        Me.picFillTarget.Size = New Size(Me.picTarget.Width + LbTargets.Width, picTarget.Height)
        Me.picFillTarget.Visible = True
        Me.picFillTarget.Location = New Point(0, Me.picTarget.Location.Y)

        Me.PicFillCalendar.Size = New Size(picCalendar.Width + lbCalendar.Width, picTarget.Height)
        Me.PicFillCalendar.Visible = True
        Me.PicFillCalendar.Location = New Point(picCalendar.Location.X, picCalendar.Location.Y)

        Me.PicFillActivities.Size = New Size(PicActivity.Width + LbActivities.Width, PicActivity.Height)
        Me.PicFillActivities.Visible = True
        Me.PicFillActivities.Location = New Point(0, PicActivity.Location.Y)

        Me.PicFillBdays.Size = New Size(picBalloons.Width + lbBdays.Width, picBalloons.Height)
        Me.PicFillBdays.Visible = True
        Me.PicFillBdays.Location = New Point(picBalloons.Location.X, picBalloons.Location.Y)

        ' Both scroll positions are reset so that the form shows its origin after the layout.
        Me.HorizontalScroll.Value = 0
        Me.VerticalScroll.Value = 0
    End Sub
    ''' <summary>
    ''' The countdown label text comes from the minutes column 25 + CurrentActivity of the current
    ''' lesson row. For example, a value of 12 gives 720 seconds, 12 minutes and 0 seconds, and the
    ''' text "12:00". A fractional value of 1.5 gives 90 seconds and "01:30". Zero or a negative
    ''' value shows "00:00".
    ''' </summary>
    Private Sub SetupActivitiesTimer()
        'this draws the cloud with the timer on it after the text that names the activity

        If DtClassesInt.Rows(SelectedClass)(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
            DtClassesInt.Rows(SelectedClass)(28) = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass)(28)
        End If
        ActivitySeconds = DtCourses(cn).Rows(ln)(25 + CurrentActivity) * 60
        If ActivitySeconds > 0 Then
            ActMinutes = Math.Floor(ActivitySeconds / 60)
            ActSeconds = ActivitySeconds - ActMinutes * 60
            If ActMinutes < 10 Then
                StrActMinutes = "0" & ActMinutes
            Else
                StrActMinutes = ActMinutes
            End If
            If ActSeconds < 10 Then
                StrActSeconds = "0" & ActSeconds
            Else
                StrActSeconds = ActSeconds
            End If
            LblActTimer.Text = StrActMinutes + ":" + StrActSeconds

        Else
            LblActTimer.Text = "00:00"
        End If

    End Sub
    ''' <summary>
    ''' A direction of 1 steps forward and any other value steps back. Going past the last activity
    ''' wraps to 0 and stops TmrActivities, while going back from 0 wraps to the last item. The
    ''' callers only invoke this method when the list has items.
    ''' </summary>
    Private Sub NextActivity(direction As Integer)
        If direction = 1 Then
            If CurrentActivity < LbActivities.Items.Count - 1 Then
                CurrentActivity = CurrentActivity + direction
            Else
                CurrentActivity = 0 'go back to beginning of activities.)
                TmrActivities.Stop()
            End If
        Else
            If CurrentActivity = 0 Then
                CurrentActivity = LbActivities.Items.Count - 1
            Else
                CurrentActivity = CurrentActivity + direction

            End If
        End If
        ' The new index is selected and then deselected, which leaves it as the list's current
        ' index without keeping a highlight.
        If LbActivities.Items.Count > 0 Then
            LbActivities.SelectedIndex = CurrentActivity
            LbActivities.SetSelected(CurrentActivity, False)
        End If

        'get the new activity seconds
        'reset the clock
        '-----------------------------------------------
        If DtClassesInt.Rows(SelectedClass)(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
            DtClassesInt.Rows(SelectedClass)(28) = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass)(28)
        End If
        ' This repeats SetupActivitiesTimer's formatting for the new activity, so the label is
        ' reset to the full duration of the activity just chosen.
        ActivitySeconds = DtCourses(cn).Rows(ln)(25 + CurrentActivity) * 60
        If ActivitySeconds > 0 Then
            ActMinutes = Math.Floor(ActivitySeconds / 60)
            ActSeconds = ActivitySeconds - ActMinutes * 60
            If ActMinutes < 10 Then
                StrActMinutes = "0" & ActMinutes
            Else
                StrActMinutes = ActMinutes
            End If
            If ActSeconds < 10 Then
                StrActSeconds = "0" & ActSeconds
            Else
                StrActSeconds = ActSeconds
            End If
            LblActTimer.Text = StrActMinutes + ":" + StrActSeconds

        Else
            LblActTimer.Text = "00:00"
        End If
        ' The countdown restarts only when the activity has a duration and CurrentTime is inside
        ' the class window, from BeginClassTotSeconds inclusive to EndClassTotSeconds exclusive.
        If ActivitySeconds > 0 And CurrentTime >= BeginClassTotSeconds And CurrentTime < EndClassTotSeconds Then
            TmrActivities.Start()
        End If

        Dim courseIndex As Integer
        courseIndex = DtClassesInt.Rows(SelectedClass)(37)
        If DtClassesInt.Rows(SelectedClass)(28) > DtCourses(courseIndex).Rows.Count - 1 Then
            DtClassesInt.Rows(SelectedClass)(28) = 0
            selectedLesson = 0
        Else
            selectedLesson = DtClassesInt.Rows(SelectedClass)(28)
        End If

        ' When column 50 of the lesson row is 1, column 33 + CurrentActivity picks one of four
        ' talk images for values 0 to 3. The same value is mirrored into column 34 of the class
        ' row. Any other value leaves both the image and column 34 unchanged.
        If DtCourses(courseIndex).Rows(selectedLesson)(50) = 1 Then
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 33) = 0 Then
                PicTalk.Image = My.Resources.talkingRed
                DtClassesInt.Rows(SelectedClass)(34) = 0
            End If
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 33) = 1 Then
                PicTalk.Image = My.Resources.talking1
                DtClassesInt.Rows(SelectedClass)(34) = 1
            End If
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 33) = 2 Then
                PicTalk.Image = My.Resources.talkingG
                DtClassesInt.Rows(SelectedClass)(34) = 2
            End If
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 33) = 3 Then
                PicTalk.Image = My.Resources.talkingGreen
                DtClassesInt.Rows(SelectedClass)(34) = 3
            End If

        End If

        ' When column 49 is 1, column 41 + CurrentActivity picks one of three phone images for
        ' values 0 to 2 and is mirrored into column 32 of the class row. Any other value changes
        ' nothing.
        If DtCourses(courseIndex).Rows(selectedLesson)(49) = 1 Then
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 41) = 0 Then
                picCellPhone.Image = My.Resources.CellRed
                DtClassesInt.Rows(SelectedClass)(32) = 0
            End If
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 41) = 1 Then
                picCellPhone.Image = My.Resources.CellYellow
                DtClassesInt.Rows(SelectedClass)(32) = 1
            End If
            If DtCourses(courseIndex).Rows(selectedLesson)(CurrentActivity + 41) = 2 Then
                picCellPhone.Image = My.Resources.CellGreen
                DtClassesInt.Rows(SelectedClass)(32) = 2
            End If

        End If

        ' PictureSetter runs only when none of the three full-screen modes is on.
        If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then
            PictureSetter()
        End If

    End Sub

    ''' <summary>
    ''' A left click anywhere on the form closes an enlarged seat picture, but only when no
    ''' full-screen mode is active. The seat is restored only for indices 0 to 39, yet enlarged is
    ''' cleared in every case that passes the outer test.
    ''' </summary>
    Private Sub Main_Mousedown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        'this is an enlarged picture of a student -- press mouse anywhere on screen to hide picture
        If e.Button = MouseButtons.Left Then
            If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" And enlarged = "yes" Then
                If selectedSeat > -1 And selectedSeat < 40 Then
                    PutSelectedSeatBack(selectedSeat) 'this is a large student picture - reset the size when mouse is pressed
                End If
                enlarged = "no"
            End If

        End If
    End Sub
    ''' <summary>
    ''' A left click advances to the next activity and a right click goes back, each with its own
    ''' PlaySoundEffect arguments. An empty list shows a message and never reaches NextActivity.
    ''' </summary>
    Private Sub PicActivity_MouseDown(sender As Object, e As MouseEventArgs) Handles PicActivity.MouseDown
        If e.Button = MouseButtons.Left Then
            If LbActivities.Items.Count = 0 Then
                MsgBox("There are no activities")
            Else
                PlaySoundEffect(0, 0)
                NextActivity(1)
            End If

        End If
        If e.Button = MouseButtons.Right Then
            If LbActivities.Items.Count = 0 Then
                MsgBox("There are no activities")
            Else
                PlaySoundEffect(18, 12)
                NextActivity(-1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The first left click on a collapsed list stops its cycling timer and grows the list upward.
    ''' Every left click, expanded or not, brings the activities list to the front, sets the
    ''' "Select" tooltip and clears the selection. A right click only clears the selection.
    ''' </summary>
    Private Sub LbTargets_MouseDown(sender As Object, e As MouseEventArgs) Handles LbTargets.MouseDown
        If e.Button = MouseButtons.Left Then
            If ResizedTargets = "small" Then
                TmrTargets.Stop()
                ResizedTargets = "large"
                'set listbox to optimal size either for window of number of targets
                If Me.ClientSize.Height - (Me.picTarget.Height * 6) > Me.picTarget.Height * Me.LbTargets.Items.Count Then
                    Me.LbTargets.Location = New System.Drawing.Point(Me.LbTargets.Location.X, Me.picTarget.Location.Y - Me.picTarget.Height * Me.LbTargets.Items.Count)
                    Me.LbTargets.MinimumSize = New System.Drawing.Size(Me.LbTargets.Width, Me.picTarget.Height * Me.LbTargets.Items.Count)
                    Me.LbTargets.BringToFront()
                Else
                    Dim d As Integer
                    ' When the items do not fit, d is how many icon heights fit. For example, (600
                    ' - 180) / 30 gives 14. Assigning to an Integer rounds the quotient, so 430 /
                    ' 30 also becomes 14.
                    d = (Me.ClientSize.Height - (Me.picTarget.Height * 6)) / Me.picTarget.Height
                    'd is the number of targets that fit into space that remains
                    Me.LbTargets.Location = New System.Drawing.Point(Me.LbTargets.Location.X, Me.picTarget.Location.Y - Me.LbTargets.Height * d)
                    Me.LbTargets.MinimumSize = New System.Drawing.Size(Me.LbTargets.Width, Me.picTarget.Height * d)
                End If

            Else
            End If
            LbActivities.BringToFront()
            Dim tip As String
            tip = "Select"
            ToolTip.SetToolTip(LbTargets, tip)
            DeselectTargets()
        End If
        If e.Button = MouseButtons.Right Then
            DeselectTargets()

        End If
    End Sub
    ''' <summary>
    ''' This mirrors the targets handler for the calendar list, using tmrDates and the calendar icon
    ''' height. It has no right-click branch.
    ''' </summary>
    Private Sub LbCalendar_MouseDown(sender As Object, e As MouseEventArgs) Handles lbCalendar.MouseDown
        If e.Button = MouseButtons.Left Then
            If ResizedCalendar = "small" Then
                tmrDates.Stop()
                ResizedCalendar = "large"
                'set listbox to optimal size either for window of number of dates
                If Me.ClientSize.Height - (Me.picCalendar.Height * 6) > Me.picCalendar.Height * Me.lbCalendar.Items.Count Then
                    Me.lbCalendar.Location = New System.Drawing.Point(Me.lbCalendar.Location.X, Me.picCalendar.Location.Y - Me.picCalendar.Height * Me.lbCalendar.Items.Count)
                    Me.lbCalendar.MinimumSize = New System.Drawing.Size(Me.lbCalendar.Width, Me.picCalendar.Height * Me.lbCalendar.Items.Count)
                    Me.lbCalendar.BringToFront()
                Else
                    Dim d As Integer
                    d = (Me.ClientSize.Height - (Me.picCalendar.Height * 6)) / Me.picCalendar.Height
                    'd is the number of dates that fit into space that remains
                    Me.lbCalendar.Location = New System.Drawing.Point(Me.lbCalendar.Location.X, Me.picCalendar.Location.Y - Me.lbCalendar.Height * d)
                    Me.lbCalendar.MinimumSize = New System.Drawing.Size(Me.lbCalendar.Width, Me.picCalendar.Height * d)
                End If

            Else
            End If
            LbActivities.BringToFront()
            Dim tip As String
            tip = "Select"
            ToolTip.SetToolTip(lbCalendar, tip)
            DeselectDate()

        End If
    End Sub
    ''' <summary>
    ''' Capacity is measured in balloon-icon heights, and the list is moved up from the targets
    ''' row's Y rather than its own row. The tooltip and deselect happen only on the click that
    ''' expands the list. No timer is stopped here.
    ''' </summary>
    Private Sub LbActivities_MouseDown(sender As Object, e As MouseEventArgs) Handles LbActivities.MouseDown
        If e.Button = MouseButtons.Left Then
            If ResizedActivities = "small" Then
                ResizedActivities = "large"

                'set listbox to optimal size either for window of number of activities
                If Me.ClientSize.Height - (Me.picBalloons.Height * 6) > Me.picBalloons.Height * Me.LbActivities.Items.Count Then
                    LbActivities.Location = New System.Drawing.Point(Me.LbActivities.Location.X, Me.picTarget.Location.Y - Me.PicActivity.Height * Me.LbActivities.Items.Count)
                    Me.LbActivities.MinimumSize = New System.Drawing.Size(Me.LbActivities.Width, Me.PicActivity.Height * Me.LbActivities.Items.Count)
                Else
                    'make listbox the biggest number of activities that fit into the window and make it the right size.
                    Dim d As Integer
                    d = (Me.ClientSize.Height - (Me.picBalloons.Height * 6)) / Me.picBalloons.Height
                    'd is the number of activities that fit into space that remains
                    LbActivities.Location = New System.Drawing.Point(Me.LbActivities.Location.X, Me.picTarget.Location.Y - Me.LbActivities.Height * d)
                    Me.LbActivities.MinimumSize = New System.Drawing.Size(Me.lbBdays.Width, Me.picBalloons.Height * d)
                End If
                LbActivities.BringToFront()
                Dim tip As String
                tip = "Select"
                ToolTip.SetToolTip(LbActivities, tip)
                DeselectActivity()
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' A right click opens the birthdays menu with its right edge at the cursor.
    ''' </summary>
    Private Sub LbBdays_MouseDown(sender As Object, e As MouseEventArgs) Handles lbBdays.MouseDown
        If e.Button = MouseButtons.Right Then
            cmsBirthdays.Show((MousePosition.X - cmsBirthdays.Width), MousePosition.Y)
        End If
        If e.Button = MouseButtons.Left Then
            If ResizedBdays = "small" Then
                tmrBdays.Stop()
                ResizedBdays = "large"
                'set listbox to optimal size either for window of number of birthdays
                If Me.ClientSize.Height - (Me.picBalloons.Height * 6) > Me.picBalloons.Height * Me.lbBdays.Items.Count Then
                    Me.lbBdays.Location = New System.Drawing.Point(Me.lbBdays.Location.X, Me.picTarget.Location.Y - Me.lbBdays.Height * Me.lbBdays.Items.Count)
                    Me.lbBdays.MinimumSize = New System.Drawing.Size(Me.lbBdays.Width, Me.picBalloons.Height * Me.lbBdays.Items.Count)
                Else
                    'make listbox the biggest number of birthdays that fit into the window and make it the right size.
                    Dim d As Integer
                    d = (Me.ClientSize.Height - (Me.picBalloons.Height * 6)) / Me.picBalloons.Height
                    'd is the number of birthdays that fit into space that remains
                    Me.lbBdays.Location = New System.Drawing.Point(Me.lbBdays.Location.X, Me.picTarget.Location.Y - Me.lbBdays.Height * d)
                    Me.lbBdays.MinimumSize = New System.Drawing.Size(Me.lbBdays.Width, Me.picBalloons.Height * d)
                End If

                lbBdays.BringToFront()
                Dim tip As String
                tip = "Select"
                ToolTip.SetToolTip(lbBdays, tip)
                DeselectBday()
                ' Column 80 of the class row holds the scroll position saved when the list was
                ' last collapsed. Restoring it brings the reopened list back to where it was left.
                lbBdays.TopIndex = DtClassesInt.Rows(SelectedClass)(80)
                ' The list selects the second-to-last visible line, clamped to the last item. For
                ' example, a TopIndex of 3 with a height of 240 and an item height of 20 gives 3 +
                ' 12 - 2 = 13, and with 10 items that becomes 9.
                lbBdays.SelectedIndex = Math.Min(lbBdays.TopIndex + Math.Ceiling(lbBdays.Height / lbBdays.ItemHeight) - 2, lbBdays.Items.Count - 1)
            End If
        End If
    End Sub

    Private Sub PicFillTarget_Click(sender As Object, e As MouseEventArgs) Handles picFillTarget.MouseClick
        CollapseTargets()
    End Sub
    ''' <summary>
    ''' Collapsing only acts when the list is "large". It restores the one-row size and position
    ''' from DisplayBottomStuff, sets the "Expand" tooltip and restarts the cycling timer that the
    ''' expansion stopped.
    ''' </summary>
    Private Sub CollapseTargets()
        If ResizedTargets = "large" Then
            ResizedTargets = "small"
            Me.LbTargets.MinimumSize = New System.Drawing.Size(0, 0)
            Me.LbTargets.Size = New System.Drawing.Size(Me.LbTargets.Width, Me.picTarget.Height)
            Me.LbTargets.Location = New Point(picTarget.Location.X + picTarget.Width, picTarget.Location.Y)
            Dim tip As String
            tip = "Expand"
            ToolTip.SetToolTip(LbTargets, tip)
            DeselectTargets()
            TmrTargets.Start()
        End If
    End Sub
    Private Sub PicFillCalendar_Click(sender As Object, e As MouseEventArgs) Handles PicFillCalendar.MouseClick
        CollapseCalendar()
    End Sub
    ''' <summary>
    ''' This mirrors CollapseTargets for the calendar list and restarts tmrDates.
    ''' </summary>
    Private Sub CollapseCalendar()
        If ResizedCalendar = "large" Then
            ResizedCalendar = "small"
            lbCalendar.MinimumSize = New System.Drawing.Size(0, 0)
            lbCalendar.Size = New System.Drawing.Size(lbCalendar.Width, picCalendar.Height)
            lbCalendar.Location = New Point(picCalendar.Location.X + picCalendar.Width, picCalendar.Location.Y)
            Dim tip As String
            tip = "Expand"
            ToolTip.SetToolTip(lbCalendar, tip)
            DeselectDate()
            tmrDates.Start()
        End If
    End Sub
    Private Sub PicFillActivities_Click(sender As Object, e As MouseEventArgs) Handles PicFillActivities.MouseClick
        CollapseActivities()
    End Sub
    ''' <summary>
    ''' This mirrors CollapseTargets for the activities list but starts no timer, since expanding it
    ''' stopped none.
    ''' </summary>
    Private Sub CollapseActivities()
        If ResizedActivities = "large" Then
            ResizedActivities = "small"
            LbActivities.MinimumSize = New System.Drawing.Size(0, 0)
            LbActivities.Size = New System.Drawing.Size(LbActivities.Width, Me.PicActivity.Height)
            LbActivities.Location = New Point(PicActivity.Location.X + PicActivity.Width, PicActivity.Location.Y)
            Dim tip As String
            tip = "Expand"
            ToolTip.SetToolTip(LbActivities, tip)
            DeselectActivity()
        End If
    End Sub
    ''' <summary>
    ''' The scroll position is saved to column 80 before the list shrinks, so the next expansion can
    ''' restore it. Birthdays then runs again on the collapsed list.
    ''' </summary>
    Private Sub PicFillBdays_Click(sender As Object, e As MouseEventArgs) Handles PicFillBdays.MouseClick
        If ResizedBdays = "large" Then
            DtClassesInt.Rows(SelectedClass)(80) = lbBdays.TopIndex
            ResizedBdays = "small"
            lbBdays.MinimumSize = New System.Drawing.Size(0, 0)
            lbBdays.Size = New System.Drawing.Size(lbBdays.Width, picBalloons.Height)
            lbBdays.Location = New Point(picBalloons.Location.X + picBalloons.Width, picBalloons.Location.Y)
            Dim tip As String
            tip = "Expand"
            ToolTip.SetToolTip(lbBdays, tip)
            DeselectBday()
            Birthdays()
        End If
    End Sub
    ''' <summary>
    ''' Each tick adds one, and on the third tick with dates present the counter resets and the list
    ''' moves to the next date. NextDate wraps to 0 once it passes the last item, which also covers
    ''' a list that shrank since the previous pass. The date is selected and then deselected, so no
    ''' highlight remains.
    ''' </summary>
    Private Sub TmrDates_Tick(sender As Object, e As EventArgs) Handles tmrDates.Tick
        ' This changes the highlighted calendar date every three seconds
        nextDateseconds += 1
        If nextDateseconds = 3 And lbCalendar.Items.Count > 0 Then
            nextDateseconds = 0
            If NextDate > lbCalendar.Items.Count - 1 Then
                NextDate = 0 'means its the last date on the list and everything needs moved..
            End If
            lbCalendar.SetSelected(NextDate, True)
            lbCalendar.SetSelected(NextDate, False)
            NextDate += 1
        End If

    End Sub
End Class
