Option Compare Text

Partial Public Class LessonPlanning
    Inherits System.Windows.Forms.Form

    Dim lessonLoaded As String = "no"
    Dim CourseLoaded As String = "no"
    Dim Saving As String = "no"
    Dim NewLesson As String = "no"
    ''' <summary>
    ''' PicTalkNum starts at 1 for all eight activities, while PicCellNum (0 To 7) starts at 0.
    ''' </summary>
    Dim PicTalkNum() As Integer = New Integer() {1, 1, 1, 1, 1, 1, 1, 1}
    Dim PicCellNum(7) As Integer
    Dim ChangingLessons As String = "no"
    Dim resized As String = "small"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Assigns the activities' controls to arrays to make them iteratable
        RtbActivities = New System.Windows.Forms.RichTextBox() {RtbActivity0, RtbActivity1, RtbActivity2, RtbActivity3, RtbActivity4, RtbActivity5, RtbActivity6, RtbActivity7}
        ' Index i means the same activity in every one of these arrays, so each must keep eight
        ' entries in the same order.
        CbActivities = New System.Windows.Forms.ComboBox() {CbActivity0, CbActivity1, CbActivity2, CbActivity3, CbActivity4, CbActivity5, CbActivity6, CbActivity7}
        NudActivities = New System.Windows.Forms.NumericUpDown() {NudAct0, NudAct1, NudAct2, NudAct3, NudAct4, NudAct5, NudAct6, NudAct7}
        PicTalk = New PictureBox() {PicTalk0, PicTalk1, PicTalk2, PicTalk3, PicTalk4, PicTalk5, PicTalk6, PicTalk7}
        PicCell = New PictureBox() {PicCell0, PicCell1, PicCell2, PicCell3, PicCell4, PicCell5, PicCell6, PicCell7}

    End Sub
    Private Sub LessonPlanning_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' LessonChecker runs first, so the saved-lesson bounds check in LpLoad sees the table with
        ' empty rows already removed.
        LessonChecker()
        LpLoad()
        RelativeSizing()

        ' Centres this form on main, e.g. main at X=100 and 800 wide with this form 400 wide gives
        ' X = 100 + 400 - 200 = 300; the Double sums are rounded back to Integer for the Point.
        Me.Location = New Point(main.Location.X + (CDbl(main.Width) / 2) - (CDbl(Me.Width) / 2), main.Location.Y + (CDbl(main.Height) / 2) - (CDbl(Me.Height) / 2))
        ' Clears the highlight the boxes can show on their text when the form opens.
        For i As Integer = 0 To 7
            CbActivities(i).SelectionLength = 0
        Next
        TxtCourse.SelectionLength = 0
        CmbUnit.SelectionLength = 0
        CmbLesson.SelectionLength = 0
        lessonLoaded = "yes"
    End Sub

    'if there is a row without contents, then delete it
    Private Sub LessonChecker()
        Dim counter As Integer = main.DtCourses(SelectedCourse).Rows.Count - 1
        'counting back from the end in order to avoid skipping lessons
        For i As Integer = counter To 0 Step -1
            ' Option Compare Text makes these string tests case-insensitive; a row counts as empty
            ' only when both of its first two columns are blank.
            If main.DtCourses(SelectedCourse).Rows(i)(0) = "" And main.DtCourses(SelectedCourse).Rows(i)(1) = "" Then
                main.DtCourses(SelectedCourse).Rows(i).Delete()
                ' Resets the saved lesson to the last row index, which becomes -1 once every row
                ' is removed.
                selectedLesson = main.DtCourses(SelectedCourse).Rows.Count - 1
                ' Column 28 holds the class's saved lesson, read back by LpLoad.
                main.DtClassesInt.Rows(main.SelectedClass).Item(28) = selectedLesson
            End If
        Next
    End Sub
    Private Sub LpLoad()
        Try
            NewFile = "no"
            LessonChanged = "no"
            unitChanged = "no"
            SelectedCourse = main.DtClassesInt.Rows(main.SelectedClass)(37)
            ' Slots run 0 to 7, and 8 means no slot is resolved yet, which triggers the searches
            ' below.
            If SelectedCourse > 8 Then
                SelectedCourse = 8
            End If
            'if the saved lesson is beyond the course's lessons, this sets to 0
            If main.DtClassesInt.Rows(main.SelectedClass)(28) > (main.DtCourses(SelectedCourse).Rows.Count - 1) Then
                selectedLesson = 0
            Else
                selectedLesson = main.DtClassesInt.Rows(main.SelectedClass)(28)
            End If

            Me.Location = New Point(main.Location.X + (CDbl(main.Width) / 2) - (CDbl(Me.Width) / 2), main.Location.Y + (CDbl(main.Height) / 2) - (CDbl(Me.Height) / 2))

            'These loops ensure that Course is set properly. This might seem redundent but it allows for course switching without destroying variation
            If SelectedCourse = 8 Then
                For i As Integer = 0 To 7
                    ' The first slot whose name matches the class's course name wins, compared
                    ' case-insensitively.
                    If main.DtCourseNames.Rows(i)(0) = main.DtClassesStr.Rows(main.SelectedClass)(1) Then
                        SelectedCourse = i
                        main.DtClassesInt.Rows(main.SelectedClass)(37) = i

                        ' Setting i to 7 lets Next step it to 8, which ends the loop after this
                        ' match.
                        i = 7 ' exit loop

                    End If
                Next
            End If
            ' With no match, the first slot still named "Course" is claimed and renamed to the
            ' class's course name. If none is free, SelectedCourse stays 8.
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

            FillBoxes()

            PopulateCMBUnits()
            PopulateCMBLessons()

            lessonLoaded = "yes"
        Catch
            MsgBox("Oops, something went wrong--LessonPlanner.LpLoad()")
        End Try
    End Sub

End Class
