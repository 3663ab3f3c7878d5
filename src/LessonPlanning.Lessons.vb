' Edits the lesson plans of the selected class's course: each course slot is a DataTable in
' main.DtCourses whose rows are lessons, and the class row in main.DtClassesInt keeps the slot in
' column 37 (8 while no slot is chosen) and the current lesson's row index in column 28. Loading
' runs LessonChecker and then LpLoad, which resolves slot and lesson before filling the boxes and
' unit/lesson lists. List choices move column 28 and refill; New, Save, Delete and Import change
' the course rows, and all but New end in main.ApplyLP and main.SaveClass. Option Compare Text
' makes every = and <> string test here case-insensitive.
Option Compare Text

Partial Public Class LessonPlanning
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "yes"/"no" flag; the combo handlers exit while it is "no", so refilling a list, which raises
    ''' SelectedIndexChanged, does not load another lesson.
    ''' </summary>
    Dim lessonLoaded As String = "no"
    Dim CourseLoaded As String = "no"
    ''' <summary>
    ''' Becomes "yes" only when SaveLesson reaches its end, so Save and Close leaves the form open
    ''' after a refused save.
    ''' </summary>
    Dim Saving As String = "no"
    ''' <summary>
    ''' "yes" from BtnNew until a save, delete, import or cancel; it decides whether LessonChecker
    ''' runs to drop an unsaved empty row.
    ''' </summary>
    Dim NewLesson As String = "no"
    ''' <summary>
    ''' One entry per activity slot 0 to 7, each starting at 1.
    ''' </summary>
    Dim PicTalkNum() As Integer = New Integer() {1, 1, 1, 1, 1, 1, 1, 1}
    ''' <summary>
    ''' Upper bound 7 gives eight elements, indexes 0 to 7, all starting at 0.
    ''' </summary>
    Dim PicCellNum(7) As Integer
    Dim ChangingLessons As String = "no"
    Dim resized As String = "small"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Assigns the activities' controls to arrays to make them iteratable
        RtbActivities = New System.Windows.Forms.RichTextBox() {RtbActivity0, RtbActivity1, RtbActivity2, RtbActivity3, RtbActivity4, RtbActivity5, RtbActivity6, RtbActivity7}
        ' Index i in every array is the same activity, so loops over 0 to 7 reach all controls of
        ' activity i; the arrays must be built after InitializeComponent, when the controls exist.
        CbActivities = New System.Windows.Forms.ComboBox() {CbActivity0, CbActivity1, CbActivity2, CbActivity3, CbActivity4, CbActivity5, CbActivity6, CbActivity7}
        NudActivities = New System.Windows.Forms.NumericUpDown() {NudAct0, NudAct1, NudAct2, NudAct3, NudAct4, NudAct5, NudAct6, NudAct7}
        PicTalk = New PictureBox() {PicTalk0, PicTalk1, PicTalk2, PicTalk3, PicTalk4, PicTalk5, PicTalk6, PicTalk7}
        PicCell = New PictureBox() {PicCell0, PicCell1, PicCell2, PicCell3, PicCell4, PicCell5, PicCell6, PicCell7}

    End Sub
    Private Sub LessonPlanning_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any slot above 8 is treated as 8, the value LpLoad resolves to a real slot.
        SelectedCourse = main.DtClassesInt.Rows(main.SelectedClass)(37)
        If SelectedCourse > 8 Then
            SelectedCourse = 8
        End If
        LessonChecker()
        LpLoad()
        RelativeSizing()

        ' Centres the form on main: with main at X 100 and 800 wide and this form 400 wide, X is
        ' 100 + 400 - 200 = 300.
        Me.Location = New Point(main.Location.X + (CDbl(main.Width) / 2) - (CDbl(Me.Width) / 2), main.Location.Y + (CDbl(main.Height) / 2) - (CDbl(Me.Height) / 2))
        For i As Integer = 0 To 7
            ' A zero selection length keeps the loaded texts from showing highlighted.
            CbActivities(i).SelectionLength = 0
        Next
        TxtCourse.SelectionLength = 0
        CmbUnit.SelectionLength = 0
        CmbLesson.SelectionLength = 0
        ' Set last, so the combo handlers stay inactive while loading fills the lists.
        lessonLoaded = "yes"
    End Sub

    'if there is a row without contents, then delete it
    Private Sub LessonChecker()
        Dim counter As Integer = main.DtCourses(SelectedCourse).Rows.Count - 1
        'counting back from the end in order to avoid skipping lessons
        For i As Integer = counter To 0 Step -1
            ' A row counts as empty when both its unit name (column 0) and lesson name (column 1)
            ' are empty.
            If main.DtCourses(SelectedCourse).Rows(i)(0) = "" And main.DtCourses(SelectedCourse).Rows(i)(1) = "" Then
                main.DtCourses(SelectedCourse).Rows(i).Delete()
                ' After each deletion the current lesson becomes the last row, and column 28 is
                ' kept in step so a reload opens the same row.
                selectedLesson = main.DtCourses(SelectedCourse).Rows.Count - 1
                main.DtClassesInt.Rows(main.SelectedClass).Item(28) = selectedLesson
            End If
        Next
    End Sub
    Private Sub LpLoad()
        Try
            ' Resets the change flags each time the course is (re)loaded, including after a rename
            ' or delete.
            NewFile = "no"
            LessonChanged = "no"
            unitChanged = "no"
            SelectedCourse = main.DtClassesInt.Rows(main.SelectedClass)(37)
            If SelectedCourse > 8 Then
                SelectedCourse = 8
            End If
            'if the saved lesson is beyond the course's lessons, this sets to 0
            If main.DtClassesInt.Rows(main.SelectedClass)(28) > (main.DtCourses(SelectedCourse).Rows.Count - 1) Then
                ' For example, a stored index 6 in a course of four rows (last index 3) falls back
                ' to the first lesson.
                selectedLesson = 0
            Else
                selectedLesson = main.DtClassesInt.Rows(main.SelectedClass)(28)
            End If

            Me.Location = New Point(main.Location.X + (CDbl(main.Width) / 2) - (CDbl(Me.Width) / 2), main.Location.Y + (CDbl(main.Height) / 2) - (CDbl(Me.Height) / 2))

            'These loops ensure that Course is set properly. This might seem redundent but it allows for course switching without destroying variation
            If SelectedCourse = 8 Then
                For i As Integer = 0 To 7
                    If main.DtCourseNames.Rows(i)(0) = main.DtClassesStr.Rows(main.SelectedClass)(1) Then
                        SelectedCourse = i
                        main.DtClassesInt.Rows(main.SelectedClass)(37) = i

                        ' Setting i to 7 makes Next step past the bound, so the first match wins.
                        i = 7 ' exit loop

                    End If
                Next
            End If
            ' Second pass: take the first free slot named "Course" and give it the class's course
            ' name; if none is free, SelectedCourse stays 8.
            If SelectedCourse = 8 Then
                For i As Integer = 0 To 7
                    If main.DtCourseNames.Rows(i)(0) = "Course" Then
                        SelectedCourse = i

                        main.DtClassesInt.Rows(main.SelectedClass)(37) = i
                        main.DtCourseNames.Rows(i)(0) = main.DtClassesStr.Rows(main.SelectedClass)(1)
                        i = 7 ' exit loop

                    End If
                Next
            End If

            ' Boxes are filled before the lists are rebuilt, since PopulateCMBLessons lists only
            ' the lessons of the unit in CmbUnit.Text.
            FillBoxes()

            PopulateCMBUnits()
            PopulateCMBLessons()

            lessonLoaded = "yes"
        Catch
            ' Any exception in the steps above lands here and skips the rest, including the
            ' lessonLoaded reset.
            MsgBox("Oops, something went wrong--LessonPlanner.LpLoad()")
        End Try
    End Sub

    'fills the unit list with the course's units and the lesson list with the lessons of the unit
    'in CmbUnit; the texts FillBoxes set stay
    Private Sub PopulateCMBUnits()
        Dim unitText As String = CmbUnit.Text
        lessonLoaded = "no"
        CmbUnit.Items.Clear()
        For u As Integer = 0 To main.DtCourses(SelectedCourse).Rows.Count - 1
            ' Units appear once each, in the order of their first row; rows without a unit name
            ' are left out.
            If main.DtCourses(SelectedCourse).Rows(u)(0) = "" Or CmbUnit.Items.Contains(main.DtCourses(SelectedCourse).Rows(u)(0)) Then Continue For
            CmbUnit.Items.Add(main.DtCourses(SelectedCourse).Rows(u)(0))
        Next
        ' Clearing the items may change the shown text, so it is put back from the copy taken
        ' first.
        CmbUnit.Text = unitText
        lessonLoaded = "yes"
    End Sub
    Private Sub PopulateCMBLessons()
        Dim lessonText As String = CmbLesson.Text
        lessonLoaded = "no"
        CmbLesson.Items.Clear()
        For L As Integer = 0 To main.DtCourses(SelectedCourse).Rows.Count - 1
            ' Only rows of the unit shown in CmbUnit and with a lesson name are listed, each
            ' lesson name once.
            If main.DtCourses(SelectedCourse).Rows(L)(0) <> CmbUnit.Text Or main.DtCourses(SelectedCourse).Rows(L)(1) = "" Then Continue For
            If CmbLesson.Items.Contains(main.DtCourses(SelectedCourse).Rows(L)(1)) Then Continue For
            CmbLesson.Items.Add(main.DtCourses(SelectedCourse).Rows(L)(1))
        Next
        CmbLesson.Text = lessonText
        lessonLoaded = "yes"
    End Sub

    'choosing a unit shows its first lesson, choosing a lesson shows that lesson; column 28 follows
    Private Sub CmbUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbUnit.SelectedIndexChanged
        If lessonLoaded = "no" Or CmbUnit.SelectedIndex = -1 Then Exit Sub
        For i As Integer = 0 To main.DtCourses(SelectedCourse).Rows.Count - 1
            ' The first row of the chosen unit wins: with units A, A, B in rows 0 to 2, choosing B
            ' sets column 28 to 2.
            If main.DtCourses(SelectedCourse).Rows(i)(0) = CmbUnit.SelectedItem Then
                ' Column 28 is written before FillBoxes and PopulateCMBLessons run.
                main.DtClassesInt.Rows(main.SelectedClass).Item(28) = i
                FillBoxes()
                PopulateCMBLessons()
                Exit For
            End If
        Next
    End Sub
    Private Sub CmbLesson_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLesson.SelectedIndexChanged
        If lessonLoaded = "no" Or CmbLesson.SelectedIndex = -1 Then Exit Sub
        For i As Integer = 0 To main.DtCourses(SelectedCourse).Rows.Count - 1
            ' Unit and lesson must both match; with duplicate pairs the first row is taken.
            If main.DtCourses(SelectedCourse).Rows(i)(0) = CmbUnit.Text And main.DtCourses(SelectedCourse).Rows(i)(1) = CmbLesson.SelectedItem Then
                main.DtClassesInt.Rows(main.SelectedClass).Item(28) = i
                FillBoxes()
                PopulateCMBLessons()
                Exit For
            End If
        Next
    End Sub

    'a new lesson starts as an empty row in the same unit; LessonChecker removes it if it is never saved
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim unitText As String = CmbUnit.Text
        Dim lesson As DataRow = main.DtCourses(SelectedCourse).NewRow
        For i As Integer = 0 To 50
            ' The new row gets columns 0 to 50: 0 to 24 hold text and start empty, 25 to 50 hold
            ' numbers and start at 0.
            If i < 25 Then lesson(i) = "" Else lesson(i) = 0
        Next
        main.DtCourses(SelectedCourse).Rows.Add(lesson)
        ' The appended row is the last one, so its index is Rows.Count - 1.
        main.DtClassesInt.Rows(main.SelectedClass).Item(28) = main.DtCourses(SelectedCourse).Rows.Count - 1
        NewLesson = "yes"
        FillBoxes()
        ' The unit text from before FillBoxes is put back with the handlers off, so the new lesson
        ' stays in that unit.
        lessonLoaded = "no"
        CmbUnit.Text = unitText
        lessonLoaded = "yes"
        PopulateCMBLessons()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        SaveLesson()
    End Sub
    Private Sub BtnSaveClose_Click(sender As Object, e As EventArgs) Handles BtnSaveClose.Click
        SaveLesson()
        If Saving = "yes" Then Me.Close()
    End Sub
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        If NewLesson = "yes" Then LessonChecker()
        NewLesson = "no"
        Me.Close()
    End Sub

    'writes the boxes into the lesson (column layout in FillBoxes), puts it on the main screen and saves
    Private Sub SaveLesson()
        ' Reset first so a refused save leaves Saving at "no".
        Saving = "no"
        ' a lesson without a name stays an empty row, which LessonChecker removes
        If CmbLesson.Text = "" Then
            MsgBox("Name the lesson first")
            Exit Sub
        End If
        ' The row object is held, not its index, so it can be found again after LessonChecker
        ' removes rows.
        Dim lesson As DataRow = main.DtCourses(SelectedCourse).Rows(selectedLesson)
        lesson(0) = CmbUnit.Text
        lesson(1) = CmbLesson.Text
        lesson(2) = RtbTarget.Text
        lesson(3) = RtbDates.Text
        For i As Integer = 0 To 7
            ' Activity i uses columns i + 4, i + 12 and i + 25: activity 3 goes to columns 7, 15
            ' and 28.
            lesson(i + 4) = CbActivities(i).Text
            lesson(i + 12) = RtbActivities(i).Text
            lesson(i + 25) = NudActivities(i).Value
        Next
        lesson(20) = RtbReflection.Text
        lesson(21) = RtbFlashFile.Text
        lesson(22) = RtbFlashInstructions.Text
        lesson(23) = RtbPracticeFile.Text
        lesson(24) = RtbPracticeInstructions.Text
        ' The check boxes are stored as 1 or 0 in the numeric columns 49 and 50.
        If CbAutoCell.Checked Then lesson(49) = 1 Else lesson(49) = 0
        If CbAutoTalk.Checked Then lesson(50) = 1 Else lesson(50) = 0
        ' a new lesson left empty is not written: LessonChecker would make the last lesson current
        If NewLesson = "yes" Then LessonChecker()
        ' IndexOf finds the saved row's new place: if row 2 was empty and removed, a lesson saved
        ' from row 4 is now row 3.
        selectedLesson = main.DtCourses(SelectedCourse).Rows.IndexOf(lesson)
        main.DtClassesInt.Rows(main.SelectedClass).Item(28) = selectedLesson
        main.ApplyLP()
        main.SaveClass()
        PopulateCMBUnits()
        PopulateCMBLessons()
        PopulateActivities()
        NewLesson = "no"
        Saving = "yes"
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        ' Choosing No leaves the course untouched.
        If MsgBox("Delete the lesson " & CmbLesson.Text & "?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
        ' Removes the row at selectedLesson.
        main.DtCourses(SelectedCourse).Rows.RemoveAt(selectedLesson)
        ' FillBoxes shows a row, so a course keeps one lesson
        If main.DtCourses(SelectedCourse).Rows.Count = 0 Then main.DtCourses(SelectedCourse).Rows.Add(main.StartingDtCourses)
        ' The last remaining row becomes current: deleting any row of three leaves two, so
        ' selectedLesson is 1.
        selectedLesson = main.DtCourses(SelectedCourse).Rows.Count - 1
        main.DtClassesInt.Rows(main.SelectedClass).Item(28) = selectedLesson
        NewLesson = "no"
        FillBoxes()
        PopulateCMBUnits()
        PopulateCMBLessons()
        main.ApplyLP()
        main.SaveClass()
    End Sub

    'a course travels as a lesson plan file (*.lp): DtImpExpLP holds its lessons
    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles BtnExport.Click
        ' Dialogs open in the class course's folder under main.CD\courses.
        sfdSave.InitialDirectory = main.CD + "\courses\" + main.DtClassesStr.Rows(main.SelectedClass)(1)
        sfdSave.FileName = TxtCourse.Text
        sfdSave.Filter = "Lesson Plans|*.lp"
        ' The name check keeps an empty file name from being used.
        If sfdSave.ShowDialog() = DialogResult.OK And sfdSave.FileName.Length > 0 Then
            main.DtImpExpLP.Clear()
            For i As Integer = 0 To main.DtCourses(SelectedCourse).Rows.Count - 1
                ' Each lesson's values are copied into a new row of DtImpExpLP, which is written
                ' out with its DataSet.
                main.DtImpExpLP.Rows.Add(main.DtCourses(SelectedCourse).Rows(i).ItemArray)
            Next
            ' Any file already at that path is deleted before WriteXml writes the DataSet there.
            If IO.File.Exists(sfdSave.FileName) Then IO.File.Delete(sfdSave.FileName)
            main.DsImpExpLP.WriteXml(sfdSave.FileName)
        End If
    End Sub
    Private Sub BtnImport_Click(sender As Object, e As EventArgs) Handles BtnImport.Click
        ofdLesson.InitialDirectory = main.CD + "\courses\" + main.DtClassesStr.Rows(main.SelectedClass)(1)
        ofdLesson.FileName = ""
        ofdLesson.Filter = "Lesson Plans|*.lp|All Files|*.*"
        If ofdLesson.ShowDialog() = DialogResult.OK Then
            ' Cleared before reading, so rows left from an earlier import or export cannot pass
            ' the check below.
            main.DtImpExpLP.Clear()
            Try
                ' A read error is ignored here; it shows up as an empty table below.
                main.DsImpExpLP.ReadXml(ofdLesson.FileName)
            Catch
            End Try
            If main.DtImpExpLP.Rows.Count = 0 Then
                MsgBox("This file may not be a lesson plan file (*.lp)")
                Exit Sub
            End If
            ' the file's lessons take the place of the course's
            main.DtCourses(SelectedCourse).Rows.Clear()
            For i As Integer = 0 To main.DtImpExpLP.Rows.Count - 1
                main.DtCourses(SelectedCourse).Rows.Add(main.DtImpExpLP.Rows(i).ItemArray)
            Next
            ' The course reopens at its first imported lesson.
            main.DtClassesInt.Rows(main.SelectedClass).Item(28) = 0
            NewLesson = "no"
            FillBoxes()
            PopulateCMBUnits()
            PopulateCMBLessons()
            main.ApplyLP()
            main.SaveClass()
        End If
    End Sub

    'the eight course slots (main.DtCourseNames, a free one is named "Course"): a new name renames the
    'course for its classes, an empty name deletes its lessons and frees the slot
    Private Sub BtnRenameDelete_Click(sender As Object, e As EventArgs) Handles BtnRenameDelete.Click
        Dim courses As String = ""
        For i As Integer = 0 To 7
            ' Lists the slots as "1  name" to "8  name"; the number typed is the slot plus one.
            courses = courses & (i + 1) & "  " & main.DtCourseNames.Rows(i)(0) & Environment.NewLine
        Next
        Dim pick As String = InputBox(courses & "Number of the course to rename or delete:", "Rename/Delete Courses")
        ' Text that is not a number, such as the empty string InputBox returns on Cancel, ends
        ' here.
        If Not IsNumeric(pick) Then Exit Sub
        Dim slot As Integer = CInt(pick) - 1
        If slot < 0 Or slot > 7 Then Exit Sub
        Dim oldName As String = main.DtCourseNames.Rows(slot)(0)
        ' The old name is the default, so accepting it unchanged leads to the final Exit Sub with
        ' nothing saved.
        Dim newName As String = InputBox("New name for " & oldName & Environment.NewLine & "(empty: delete the course and its lessons)", "Rename/Delete Courses", oldName).Trim
        If newName = "" Then
            If MsgBox("Delete " & oldName & " and all its lessons?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
            ' The slot is emptied and refilled from main.StartingDtCourses.
            main.DtCourses(slot).Rows.Clear()
            main.DtCourses(slot).Rows.Add(main.StartingDtCourses)
            main.DtCourseNames.Rows(slot)(0) = "Course"
            ' its classes look for a course again (LpLoad)
            For c As Integer = 0 To 7
                If main.DtClassesInt.Rows(c)(37) = slot Then
                    ' Classes of the freed slot get 8 and lesson 0, so LpLoad finds them a slot by
                    ' name or takes a free one.
                    main.DtClassesInt.Rows(c)(37) = 8
                    main.DtClassesInt.Rows(c)(28) = 0
                End If
            Next
        ElseIf newName <> oldName Then
            main.DtCourseNames.Rows(slot)(0) = newName
            For c As Integer = 0 To 7
                ' The course name in DtClassesStr column 1 is renamed with the slot, so LpLoad's
                ' name match still finds it.
                If main.DtClassesInt.Rows(c)(37) = slot Then main.DtClassesStr.Rows(c)(1) = newName
            Next
        Else
            Exit Sub
        End If
        NewLesson = "no"
        ' LpLoad reloads the current class, whose slot may have just been freed or renamed.
        LpLoad()
        main.ApplyLP()
        main.SaveClass()
    End Sub

    'the flash card and practice files of the lesson, kept relative to CD as Selectcards stores them
    Private Sub PicBrowseFlash_Click(sender As Object, e As EventArgs) Handles picBrowseFlash.Click, picBrowseWarmups.Click
        Dim openfile As New OpenFileDialog With {
            .InitialDirectory = main.CD + main.DtClassesStr.Rows(main.SelectedClass)(10),
            .Filter = "xml Files|*.xml|qna Files|*.qna|All Files|*.*"
        }
        If openfile.ShowDialog() = DialogResult.OK Then
            ' One handler serves both browse pictures; the sender picks which file box is set.
            If sender Is picBrowseFlash Then
                RtbFlashFile.Text = main.StoredPath(openfile.FileName)
            Else
                RtbPracticeFile.Text = main.StoredPath(openfile.FileName)
            End If
        End If
    End Sub

End Class
