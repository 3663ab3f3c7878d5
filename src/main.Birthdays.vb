' Part of the main form that manages the birthday list, the activity entries in the View menu,
' click-again deselection for four list boxes, picture scaling and assignment, and moving students
' into lower empty seats. Birthdays copies the 40 seat rows of the selected class into bDayArray,
' can shift out-of-year birthdays by six months, sorts them into school-year order, and fills
' lbBdays and nextBdays. It then starts tmrBdays, whose ticks bring the upcoming entries into view
' one after another. Remove and BdayCelebrated flip a seat's check mark and then call Birthdays
' again, which keeps the list, nextBdays and BdaysLeft in step. Every method reads SelectedClass
' and the per-class tables, so a class must already be loaded. Option Compare Text makes each =
' and <> string test in this file case-insensitive.
Option Compare Text
Option Explicit On
Option Strict Off
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the eight activity menu items from one lesson row of the class's course. Column 37 of
    ''' the class row picks the course table and column 28 picks the lesson row.
    ''' </summary>
    Public Sub PopulateViewMenu()
        cn = DtClassesInt.Rows(SelectedClass).Item(37)
        ' An out-of-range lesson number is reset to 0 and saved back to the class row. For
        ' example, a course with 5 rows and a stored lesson 7 gives 7 > 4, so lesson 0 is used. If
        ' the course has no rows, ln becomes 0, the test below fails, and the message is shown
        ' instead.
        If DtClassesInt.Rows(SelectedClass).Item(28) > DtCourses(cn).Rows.Count - 1 Then
            ln = 0
            DtClassesInt.Rows(SelectedClass).Item(28) = 0
        Else
            ln = DtClassesInt.Rows(SelectedClass).Item(28)
        End If
        If ln < DtCourses(cn).Rows.Count Then 'THE NUMBER OF VISIBLE MENU ITEMS, ACTIVITIES, TARGETS, AND DATES
            ' Lesson columns 4 to 11 feed activity items 1 to 8. An item is hidden while its cell
            ' is blank or still holds the matching placeholder "Activity N", compared without
            ' regard to case. Otherwise the item shows the text after five spaces of indent.
            If DtCourses(cn).Rows(ln).Item(4) = "Activity 1" Or
            DtCourses(cn).Rows(ln).Item(4) = "" Then
                TmiActivity1.Visible = False
            Else
                TmiActivity1.Text = "     " & (DtCourses(cn).Rows(ln).Item(4))
                TmiActivity1.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(5) = "Activity 2" Or
            DtCourses(cn).Rows(ln).Item(5) = "" Then
                tmiActivity2.Visible = False
            Else
                tmiActivity2.Text = "     " & (DtCourses(cn).Rows(ln).Item(5))
                tmiActivity2.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(6) = "Activity 3" Or
            DtCourses(cn).Rows(ln).Item(6) = "" Then
                tmiActivity3.Visible = False
            Else
                tmiActivity3.Text = "     " & (DtCourses(cn).Rows(ln).Item(6))
                tmiActivity3.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(7) = "Activity 4" Or
            DtCourses(cn).Rows(ln).Item(7) = "" Then
                tmiActivity4.Visible = False
            Else
                tmiActivity4.Text = "     " & (DtCourses(cn).Rows(ln).Item(7))
                tmiActivity4.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(8) = "Activity 5" Or
            DtCourses(cn).Rows(ln).Item(8) = "" Then
                tmiActivity5.Visible = False
            Else
                tmiActivity5.Text = "     " & (DtCourses(cn).Rows(ln).Item(8))
                tmiActivity5.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(9) = "Activity 6" Or
            DtCourses(cn).Rows(ln).Item(9) = "" Then
                tmiActivity6.Visible = False
            Else
                tmiActivity6.Text = "     " & (DtCourses(cn).Rows(ln).Item(9))
                tmiActivity6.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(10) = "Activity 7" Or
            DtCourses(cn).Rows(ln).Item(10) = "" Then
                tmiActivity7.Visible = False
            Else
                tmiActivity7.Text = "     " & (DtCourses(cn).Rows(ln).Item(10))
                tmiActivity7.Visible = True
            End If
            If DtCourses(cn).Rows(ln).Item(11) = "Activity 8" Or
            DtCourses(cn).Rows(ln).Item(11) = "" Then
                tmiActivity8.Visible = False
            Else
                tmiActivity8.Text = "     " & (DtCourses(cn).Rows(ln).Item(11))
                tmiActivity8.Visible = True
            End If
        Else
            MsgBox("there is no lesson # " & ln & " in Course # " & cn)
            Return
        End If
    End Sub
    Private Sub TmiRemove_Click(sender As Object, e As EventArgs) Handles tmiRemove.Click
        Remove()
    End Sub

    ''' <summary>
    ''' Column 26 of the seat's number row works as a flag. A value of 0 turns into 1 and checks the
    ''' menu item, and any other value turns back into 0.
    ''' </summary>
    Private Sub TmiDoNotSelectToday_Click(sender As Object, e As EventArgs) Handles TmiDoNotSelectToday.Click
        If (DtStudInt(SelectedClass).Rows(selectedSeat).Item(26)) = 0 Then
            DtStudInt(SelectedClass).Rows(selectedSeat).Item(26) = 1
            TmiDoNotSelectToday.Checked = True
        Else
            DtStudInt(SelectedClass).Rows(selectedSeat).Item(26) = 0
            TmiDoNotSelectToday.Checked = False
        End If
    End Sub

    Private Sub TmiBdayCelebrated_Click(sender As Object, e As EventArgs) Handles TmiBdayCelebrated.Click
        BdayCelebrated()
    End Sub

    Private Sub TmiEnterBdays_Click(sender As Object, e As EventArgs) Handles tmiEnterBdays.Click
        ' ShowDialog is modal, so BringToFront and the BDOpen flag run only after the birthday
        ' entry dialog has closed.
        PlaySoundEffect(18, 12)
        EnterBirthdays.ShowDialog()
        EnterBirthdays.BringToFront()
        BDOpen = 1
    End Sub

    ''' <summary>
    ''' Flips the check mark in column 3 for the seat picked on the chart. Marking a seat also sets
    ''' column 8 of its number row to 0. The list is then rebuilt and the seat's border redrawn so
    ''' every view matches the new mark.
    ''' </summary>
    Private Sub BdayCelebrated()
        If DtStudStr(SelectedClass).Rows(selectedSeat).Item(3) = "√" Then
            DtStudStr(SelectedClass).Rows(selectedSeat).Item(3) = ""
        Else
            DtStudStr(SelectedClass).Rows(selectedSeat).Item(3) = "√"
            DtStudInt(SelectedClass).Rows(selectedSeat).Item(8) = 0
        End If
        Birthdays()
        BirthdayChecker()
        Change1Border(selectedSeat)
    End Sub
    ''' <summary>
    ''' Flips the check mark for the student picked in lbBdays. Column 4 of bDayArray gives the seat
    ''' row to change in DtStudStr. The timer is stopped first, and Birthdays later decides whether
    ''' to start it again.
    ''' </summary>
    Private Sub Remove()
        If lbBdays.SelectedIndex = -1 Then
            MsgBox("Please select the student first")
            Return
        End If
        tmrBdays.Stop()
        Dim BdayStudent As Integer
        BdayStudent = lbBdays.SelectedIndex
        Dim SelectedSeatBdays As Integer
        SelectedSeatBdays = bDayArray(BdayStudent, 4)
        Dim bdayDotSelectedToday As String
        bdayDotSelectedToday = bDayArray(BdayStudent, 0)
        Dim BdaySlashSelected As String
        BdaySlashSelected = bdayDotSelectedToday.Replace(".", "/")

        If bDayArray(BdayStudent, 3) = "√" Then
            DtStudStr(SelectedClass).Rows(SelectedSeatBdays).Item(3) = ""
            bDayArray(BdayStudent, 3) = ""
        Else
            DtStudStr(SelectedClass).Rows(SelectedSeatBdays).Item(3) = "√"
            bDayArray(BdayStudent, 3) = "√"
        End If
        ' Rewrites the selected entry at once. Birthdays then rebuilds the whole list, which adds
        ' the trailing zero padding that this quick rewrite leaves out.
        lbBdays.Items(BdayStudent) = BdaySlashSelected & bDayArray(BdayStudent, 2) _
                                    & " " & bDayArray(BdayStudent, 1) & bDayArray(BdayStudent, 3)
        Birthdays()
        BirthdayChecker()
        Change1Border(SelectedSeatBdays)
    End Sub

    Private Sub LbTargets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LbTargets.SelectedIndexChanged
        DeselectTargets()
    End Sub
    ''' <summary>
    ''' Gives the list box click-again deselection. When the new index matches the index stored last
    ''' time, the selection is cleared. Clearing fires the event again with -1, so -1 is stored and
    ''' the next selection counts as new. The other three Deselect methods work the same way on
    ''' their own lists.
    ''' </summary>
    Private Sub DeselectTargets()
        lbTargetsCurrent = LbTargets.SelectedIndex
        If lbTargetsCurrent = lbTargetsPrevious And lbTargetsCurrent <> -1 Then
            LbTargets.SetSelected(lbTargetsCurrent, False)
        Else
            lbTargetsPrevious = lbTargetsCurrent
        End If
    End Sub
    Private Sub LbCalendar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbCalendar.SelectedIndexChanged
        DeselectDate()
    End Sub
    Private Sub DeselectDate()
        lbCalendarCurrent = lbCalendar.SelectedIndex
        If lbCalendarCurrent = lbCalendarPrevious And lbCalendarCurrent <> -1 Then
            lbCalendar.SetSelected(lbCalendarCurrent, False)
        Else
            lbCalendarPrevious = lbCalendarCurrent
        End If
    End Sub
    Private Sub LbBdays_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbBdays.SelectedIndexChanged
        DeselectBday()
    End Sub
    Private Sub DeselectBday()
        lbBdaysCurrent = lbBdays.SelectedIndex
        If lbBdaysCurrent = lbBdaysPrevious And lbBdaysCurrent <> -1 Then
            lbBdays.SetSelected(lbBdaysCurrent, False)
        Else
            lbBdaysPrevious = lbBdaysCurrent
        End If
    End Sub
    Private Sub LbActivities_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LbActivities.SelectedIndexChanged
        DeselectActivity()
    End Sub
    Private Sub DeselectActivity()
        lbActivitiesCurrent = LbActivities.SelectedIndex
        If lbActivitiesCurrent = lbActivitiesPrevious And lbActivitiesCurrent <> -1 Then
            LbActivities.SetSelected(lbActivitiesCurrent, False)
        Else
            lbActivitiesPrevious = lbActivitiesCurrent
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds lbBdays for the selected class. bDayArray has one row per seat, with columns for
    ''' date, name, half marker, check mark and original seat. Dates are month.day numbers, so 3.15
    ''' means March 15.
    ''' </summary>
    Public Sub Birthdays()
        tmrBdays.Stop()
        lbBdays.Items.Clear()
        Dim BdayNumeric, start, stop1, add1 As Double
        Dim tempA, tempB, tempC, tempD As String
        Dim sortedbirthday, selectedStudent As String
        Dim changed, tmpF As String
        Dim p, q As Integer
        ' Resets every row first. 40 in nextBdays means "no entry", and the date "99.99" sorts
        ' after any real date and is dropped from the list below.
        For p = 0 To 39
            nextBdays(p) = 40
            bDayArray(p, 0) = "99.99"
            For q = 1 To 3
                bDayArray(p, q) = ""
            Next
            bDayArray(p, 4) = "40"
        Next
        strSchoolStart = DtClassesStr.Rows(SelectedClass).Item(11)
        strSchoolEnd = DtClassesStr.Rows(SelectedClass).Item(12)
        dblCurrentDate = Convert.ToDouble(newDate)
        Dim n As Integer
        For n = 0 To 39
            bDayArray(n, 0) = DtStudStr(SelectedClass).Rows(n).Item(4)
            bDayArray(n, 1) = DtStudStr(SelectedClass).Rows(n).Item(1)
            bDayArray(n, 2) = DtStudStr(SelectedClass).Rows(n).Item(2)
            bDayArray(n, 3) = (DtStudStr(SelectedClass).Rows(n).Item(3))
            bDayArray(n, 4) = n
        Next
        'School year github 4 Apr 2024

        If DtClassesStr.Rows(SelectedClass).Item(15) = "yes" Then
            start = CDbl(Convert.ToString(strSchoolStart))
            stop1 = CDbl(Convert.ToString(strSchoolEnd))
            For c = 0 To 39
                BdayNumeric = Convert.ToDouble(bDayArray(c, 0))
                If BdayNumeric > stop1 And bDayArray(c, 0) < start Then
                    If BdayNumeric - 6 < 1 Then
                        bDayArray(c, 0) = Convert.ToString(BdayNumeric + 6)
                    Else
                        bDayArray(c, 0) = Convert.ToString(BdayNumeric - 6)
                    End If
                    ' Moving late August back six months can give February 29 to 31, and October
                    ' 31 gives April 31, so these are clamped to real days. The text "2.3" appears
                    ' because converting 2.30 to a string drops the trailing zero.
                    If bDayArray(c, 0) = "2.29" Or bDayArray(c, 0) = "2.3" Or bDayArray(c, 0) = "2.30" Or bDayArray(c, 0) = "2.31" Then
                        bDayArray(c, 0) = "2.28"
                    End If
                    If bDayArray(c, 0) = "4.31" Then
                        bDayArray(c, 0) = "4.30"
                    End If
                    DtStudStr(SelectedClass).Rows(c).Item(11) = Convert.ToString(bDayArray(c, 0))

                    bDayArray(c, 2) = "(½)"
                    DtStudStr(SelectedClass).Rows(c).Item(2) = "(½)"

                Else
                    bDayArray(c, 2) = ""
                    DtStudStr(SelectedClass).Rows(c).Item(2) = ""
                    DtStudStr(SelectedClass).Rows(c).Item(11) = DtStudStr(SelectedClass).Rows(c).Item(4)
                End If
            Next
        End If

        ' Adds 12 to dates before the school start so the sort runs from the start of the school
        ' year. For example, with a start of 8.15, 3.02 becomes 15.02 and sorts after 9.10. If
        ' half-birthdays are off, start is never set and stays 0, so no date moves.
        For c = 0 To 39
            BdayNumeric = Convert.ToDouble(bDayArray(c, 0))
            If BdayNumeric < start Then 'move dates before schol year startes to after it ends
                add1 = BdayNumeric + 12
                bDayArray(c, 0) = CStr(add1)
            End If
        Next

        'put in order
        changed = "yes"
        ' Runs passes until one pass makes no swap. The strict > test keeps students with the same
        ' date in their seat order.
        While changed = "yes"
            changed = "no"
            For p = 0 To 38 'bubble sort & column shift

                ' This compares the dates as numbers. All five columns move together, so column 4
                ' still holds each student's original seat.
                If CDbl(bDayArray(p, 0)) > CDbl(bDayArray(p + 1, 0)) Then
                    tempA = bDayArray(p, 0)
                    tempB = bDayArray(p, 1)
                    tempC = bDayArray(p, 2)
                    tempD = bDayArray(p, 3)
                    tmpF = bDayArray(p, 4)
                    bDayArray(p, 0) = bDayArray(p + 1, 0)
                    bDayArray(p, 1) = bDayArray(p + 1, 1)
                    bDayArray(p, 2) = bDayArray(p + 1, 2)
                    bDayArray(p, 3) = bDayArray(p + 1, 3)
                    bDayArray(p, 4) = bDayArray(p + 1, 4)
                    bDayArray(p + 1, 0) = tempA
                    bDayArray(p + 1, 1) = tempB
                    bDayArray(p + 1, 2) = tempC
                    bDayArray(p + 1, 3) = tempD
                    bDayArray(p + 1, 4) = tmpF
                    changed = "yes"
                End If
            Next
        End While

        Dim m As Integer
        'adjust dates to > -1 & <= 12.31 ;alter to slashes, items added to listbox
        For m = 0 To 39
            ' Undoes the +12 shift. The "99.99" placeholder becomes 87.99, which is still above
            ' 12.31, so the next loop leaves it out.
            add1 = Convert.ToDouble(bDayArray(m, 0))
            If add1 > 12.31 Then
                add1 = add1 - 12
                bDayArray(m, 0) = Convert.ToString(add1)
            End If
        Next

        For m = 0 To 39

            If CDbl(bDayArray(m, 0)) > 12.31 Or bDayArray(m, 1) = "empty" Then
            Else
                sortedbirthday = bDayArray(m, 0)
                selectedStudent = sortedbirthday.Replace(".", "/")
                ' Adds back the zero dropped by the number-to-string conversion when only one
                ' digit follows the slash. For example, "3/1" (from 3.10) becomes "3/10", while
                ' "12/25" stays as it is.
                For a = 0 To selectedStudent.Length - 1
                    If selectedStudent(a) = "/" Then
                        If a + 2 > selectedStudent.Length - 1 Then
                            selectedStudent = selectedStudent & "0"
                        End If
                    End If
                Next
                ' Each entry is date, half marker, a space, name and check mark. Remove relies on
                ' this layout when it rewrites an entry.
                lbBdays.Items.Add(selectedStudent & bDayArray(m, 2) & " " & bDayArray(m, 1) & bDayArray(m, 3))
            End If
        Next
        Dim counter As Integer
        counter = 0
        ' Stores the bDayArray row of each entry that is not yet celebrated, is not an empty seat
        ' and has a real date, in order. The timer steps through these rows and uses them as list
        ' indexes.
        For m = 0 To 39 'next bdays = list of the 5 next students to select
            If bDayArray(m, 3) <> "√" And CDbl(bDayArray(m, 0)) <= 12.31 And bDayArray(m, 1) <> "empty" Then
                nextBdays(counter) = m
                counter = counter + 1
            End If
        Next

        ' Selecting an entry and clearing it at once brings that entry into view without leaving
        ' it selected. With no upcoming entry, a blank line is added at the end and the list
        ' scrolls to the bottom instead.
        If lbBdays.Items.Count > 0 And nextBdays(NextBday) <> 40 And nextBdays(NextBday) < lbBdays.Items.Count Then
            lbBdays.SetSelected(nextBdays(NextBday), True)
            lbBdays.SetSelected(nextBdays(NextBday), False)
            NextBday = 0
        Else
            bdaySpinner = "no"
            lbBdays.Items.Add(" ")
            lbBdays.SetSelected(lbBdays.Items.Count - 1, True)
            lbBdays.SetSelected(lbBdays.Items.Count - 1, False)
        End If

        ' BdaysLeft counts seats straight from DtStudStr: seats with a name, no check mark and a
        ' date other than 99.99. savedSeat keeps the last seat that matched, which matters only
        ' when the count is 1.
        BdaysLeft = 0
        Dim savedSeat As Integer
        For a1 = 0 To 39
            If DtStudStr(SelectedClass).Rows(a1).Item(1) <> "empty" And
                                    DtStudStr(SelectedClass).Rows(a1).Item(3) <> "√" And
                                    DtStudStr(SelectedClass).Rows(a1).Item(4) <> "99.99" Then
                BdaysLeft += 1
                savedSeat = a1
            End If
        Next

        ' The rotation only makes sense with two or more upcoming birthdays. With exactly one, the
        ' entry holding that student's name is brought into view once and the timer stays off.
        If BdaysLeft > 1 Then
            bdaySpinner = "yes"
            tmrBdays.Start()
        Else
            bdaySpinner = "no"
            tmrBdays.Stop()
        End If
        If BdaysLeft = 1 Then
            For m = 0 To lbBdays.Items.Count - 1
                If lbBdays.Items(m).Contains(DtStudStr(SelectedClass).Rows(savedSeat).Item(1)) Then
                    lbBdays.SetSelected(m, True)
                    lbBdays.SetSelected(m, False)
                End If
            Next
            bdaySpinner = "no"
            tmrBdays.Stop()
        End If
        lbBdays.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Acts on every fourth tick. It brings the next upcoming entry into view and advances
    ''' NextBday, which goes back to 0 after four steps or once it reaches BdaysLeft. So at most the
    ''' first four upcoming entries take turns.
    ''' </summary>
    Private Sub TmrBdays_Tick(sender As Object, e As EventArgs) Handles tmrBdays.Tick
        nextseconds += 1
        If nextseconds >= 4 Then
            nextseconds = 0
            If BdaysLeft > 0 And nextBdays(NextBday) <> 40 And nextBdays(NextBday) < lbBdays.Items.Count Then
                lbBdays.SetSelected(nextBdays(NextBday), True)
                lbBdays.SetSelected(nextBdays(NextBday), False)
                NextBday += 1
                If NextBday = 4 Or NextBday = BdaysLeft Then
                    NextBday = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds change to the scale factor in column 10 of the class row. It then sets the sizes in
    ''' columns 0 to 4 and 20 to their base values in columns 5 to 9 and 38 times the new factor.
    ''' For example, a base of 100 with the factor going from 1.0 to 1.1 gives 110.
    ''' </summary>
    Public Sub ResizePics(change As Double)
        Dim original As Double
        original = Convert.ToDouble(DtClassesInt.Rows(SelectedClass).Item(10))
        original += change
        DtClassesInt.Rows(SelectedClass).Item(10) = original

        DtClassesInt.Rows(SelectedClass).Item(0) = DtClassesInt.Rows(SelectedClass).Item(5) * original
        DtClassesInt.Rows(SelectedClass).Item(1) = DtClassesInt.Rows(SelectedClass).Item(6) * original
        DtClassesInt.Rows(SelectedClass).Item(2) = DtClassesInt.Rows(SelectedClass).Item(7) * original
        DtClassesInt.Rows(SelectedClass).Item(3) = DtClassesInt.Rows(SelectedClass).Item(8) * original
        DtClassesInt.Rows(SelectedClass).Item(4) = DtClassesInt.Rows(SelectedClass).Item(9) * original
        DtClassesInt.Rows(SelectedClass).Item(20) = DtClassesInt.Rows(SelectedClass).Item(38) * original
        ' Every seat takes the new sizes from class columns 0 and 1, and SaveClass stores the
        ' result before the pictures are redrawn.
        For seat = 0 To 39
            DtStudInt(SelectedClass).Rows(seat).Item(6) = DtClassesInt.Rows(SelectedClass).Item(0)
            DtStudInt(SelectedClass).Rows(seat).Item(7) = DtClassesInt.Rows(SelectedClass).Item(1)
        Next
        SaveClass()

        ' Pictures are only redrawn when the warm-up, full-flash and text-area modes are all off.
        ' The labels are brought to the front in every case.
        If warmupsOn = "no" And fullFlash = "no" And TextAreaOn = "no" Then
            PictureSetter()
        End If
        PicLabelsToFront()
    End Sub

    ''' <summary>
    ''' Gives the files in the class picture folder to seats in the order returned, one file per
    ''' seat up to 40. Each seat stores the file path with CD removed and a name taken from the file
    ''' name. Leftover seats become empty desks.
    ''' </summary>
    Public Sub AssignPics()
        Dim counter As Integer
        Folder = DtClassesStr.Rows(SelectedClass).Item(4)
        ' A folder starting with a slash is taken as relative to CD.
        If Folder.StartsWith("\") Or Folder.StartsWith("/") Then
            Folder = CD & Folder
        End If

        If My.Computer.FileSystem.DirectoryExists(Folder) Then
            Dim PicsInFolder() As String = Directory.GetFiles(Folder)
            Dim substring As String = ""
            Dim number As Integer = 0
            ' Count on a String counts its characters, so number is the length of the folder path.
            number = Folder.Count
            ' The desk count in column 27 is raised to the number of files, but only when there
            ' are 40 files or fewer.
            If PicsInFolder.Length > DtClassesInt.Rows(SelectedClass).Item(27) And PicsInFolder.Length < 41 Then
                DtClassesInt.Rows(SelectedClass).Item(27) = PicsInFolder.Length
                MsgBox("The number of desks has been increased to the number of pictures--max 40")
            End If

            Dim lastPic As Integer = PicsInFolder.Length - 1
            If lastPic > 39 Then
                lastPic = 39
                MsgBox("Only the first 40 pics will be assigned")
            End If

            For counter = 0 To lastPic
                Dim tempwatch As String
                tempwatch = DtStudStr(SelectedClass).Rows(counter).Item(0)
                DtStudStr(SelectedClass).Rows(counter).Item(0) = PicsInFolder(counter).Replace(CD, "")
                substring = PicsInFolder(counter) 'data is compared to delete the path
                ' Cuts the folder path and its separator from the front, then removes the listed
                ' extensions. For example, with a folder path of 7 characters, the first 8
                ' characters of the full path are cut, leaving "Ann.jpg" and then "Ann".
                substring = substring.Remove(0, number + 1)
                substring = substring.Replace(".jpg", "")
                substring = substring.Replace(".JPG", "")
                substring = substring.Replace(".jpeg", "")
                substring = substring.Replace(".JPEG", "")
                substring = substring.Replace(".png", "")
                substring = substring.Replace(".PNG", "")
                substring = substring.Replace(".bmp", "")
                substring = substring.Replace(".BMP", "")
                substring = substring.Replace(".jfif", "")
                substring = substring.Replace(".JFIF", "")
                substring = substring.Replace(".GIF", "")
                substring = substring.Replace(".gif", "")
                substring = substring.Replace(".tif", "")
                substring = substring.Replace(".TIF", "")
                DtStudStr(SelectedClass).Rows(counter).Item(1) = substring
                DtStudInt(SelectedClass).Rows(counter).Item(0) = 0
            Next

            ' The seats after the last file get the desk picture, the name "empty" and a 1 in
            ' column 0 of the number row. When there are 40 or more files the loop does not run.
            For x = PicsInFolder.Length To 39
                DtStudStr(SelectedClass).Rows(x).Item(0) = "desk.jpg"
                DtStudStr(SelectedClass).Rows(x).Item(1) = "empty"
                DtStudInt(SelectedClass).Rows(x).Item(0) = 1
            Next
            CountSeats()
            PopulateCMSRandom()
            If fullFlash = "no" And warmupsOn = "no" And TextAreaOn = "no" Then
                PictureSetter()
            End If
        Else
            MsgBox("Please select the student picture folder")
        End If
    End Sub

    ''' <summary>
    ''' Keeps students inside the desk count in column 27. When the highest occupied seat lies
    ''' beyond that count, the student moves into the highest empty seat below it, and the method
    ''' calls itself until that seat fits. If there is no gap to fill, the desk count grows to cover
    ''' the seat instead.
    ''' </summary>
    Public Sub DeskSwapper()
        Dim highestSeat, seatsVacant, lastSeat As Integer
        seatsVacant = 0
        lastSeat = 40
        highestSeat = 0
        For x = 0 To 39
            If DtStudStr(SelectedClass).Rows(x).Item(1) <> "empty" Then
                highestSeat = x
            End If
        Next

        ' For example, with a count of 10, students in seats 0 to 7 and 12: the student goes from
        ' 12 to 11, then 10, then 9. The recursion stops because 9 + 1 is not greater than 10.
        ' Each move lowers the highest seat, so the recursion ends.
        If highestSeat + 1 > DtClassesInt.Rows(SelectedClass).Item(27) Then
            If highestSeat > 0 Then
                For x = 0 To highestSeat
                    If DtStudStr(SelectedClass).Rows(x).Item(1) = "empty" Then
                        seatsVacant += 1
                        lastSeat = x
                    End If
                Next
            End If

            ' This branch is also reached when only seat 0 is occupied, since the vacancy count is
            ' skipped then, which sets the count to 1.
            If seatsVacant = 0 Then
                DtClassesInt.Rows(SelectedClass).Item(27) = highestSeat + 1
                Return
            Else
                For col = 0 To DtStudStr(SelectedClass).Columns.Count - 1
                    ' DtStudStr columns move. The freed seat gets the StartingStudStr
                    ' defaults, and the two seats' DtStudInt and DtPoints rows swap below.
                    DtStudStr(SelectedClass).Rows(lastSeat).Item(col) = DtStudStr(SelectedClass).Rows(highestSeat).Item(col)
                    DtStudStr(SelectedClass).Rows(highestSeat).Item(col) = StartingStudStr(col)
                Next
                For col = 0 To DtStudInt(SelectedClass).Columns.Count - 1
                    ' Columns 4 to 7 place and size the desk itself, so they stay with the seat.
                    If col < 4 Or col > 7 Then
                        Dim tmpInt As Object = DtStudInt(SelectedClass).Rows(lastSeat).Item(col)
                        DtStudInt(SelectedClass).Rows(lastSeat).Item(col) = DtStudInt(SelectedClass).Rows(highestSeat).Item(col)
                        DtStudInt(SelectedClass).Rows(highestSeat).Item(col) = tmpInt
                    End If
                Next
                ' The two seats swap their whole points rows, so the points follow the student.
                For col = 0 To DtPoints(SelectedClass).Columns.Count - 1
                    Dim tmpPoints As Object = DtPoints(SelectedClass).Rows(lastSeat).Item(col)
                    DtPoints(SelectedClass).Rows(lastSeat).Item(col) = DtPoints(SelectedClass).Rows(highestSeat).Item(col)
                    DtPoints(SelectedClass).Rows(highestSeat).Item(col) = tmpPoints
                Next
                DeskSwapper()
            End If
        End If
    End Sub
End Class
