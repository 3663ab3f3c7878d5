Option Compare Text
Public Class ClassSetUp

    Private Sub ClassSetUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sizing runs first because the centring below reads this form's Width and Height.
        RelativeSizing()
        TxtClassName.Text = main.DtClassesStr.Rows(main.SelectedClass)(0)
        TxtCourse.Text = main.DtClassesStr.Rows(main.SelectedClass)(1)
        TxtPicFolder.Text = main.DtClassesStr.Rows(main.SelectedClass)(4)
        TxtStart.Text = main.DtClassesStr.Rows(main.SelectedClass)(11)
        TxtEnd.Text = main.DtClassesStr.Rows(main.SelectedClass)(12)
        ' Option Compare Text makes this comparison ignore case, so "Yes" also ticks the box and
        ' any other value leaves it clear.
        CbHalfYear.Checked = (main.DtClassesStr.Rows(main.SelectedClass)(15) = "yes")
        ' The form is centred over main, and each Double from / is rounded on assignment: main at
        ' X 100 and 800 wide with this form 300 wide gives X 100 + 400 - 150 = 350.
        Me.Location = New Point(main.Location.X + main.Width / 2 - Me.Width / 2, main.Location.Y + main.Height / 2 - Me.Height / 2)
    End Sub

    Private Sub RelativeSizing()
        ' CInt rounds to even, so a column-12 value of 20 gives 12 and a 24 by 24 browse icon.
        Dim msize = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6)
        Me.Font = New Font("Microsoft Sans Serif", msize, FontStyle.Regular)
        PicBrowsePics.Size = New Size(msize * 2, msize * 2)
    End Sub

    Private Sub PicBrowsePics_Click(sender As Object, e As EventArgs) Handles PicBrowsePics.Click
        FbdPicFolder.SelectedPath = main.CD
        ' Replace removes every occurrence of CD, so a chosen path that does not contain CD is
        ' stored whole.
        If FbdPicFolder.ShowDialog() = DialogResult.OK Then
            ' A folder under CD is kept relative to it, as AssignPics reads it.
            TxtPicFolder.Text = FbdPicFolder.SelectedPath.Replace(main.CD, "")
        End If
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Dim course As String = TxtCourse.Text.Trim
        ' The course name becomes folder and file names.
        If course = "" Or course.IndexOfAny("\/:*?""<>|".ToCharArray) >= 0 Then
            MsgBox("You must provide a course name (without \ / : * ? "" < > |)")
            Exit Sub
        End If
        ' Both checks run before any row is written, so a rejected entry leaves the class row
        ' unchanged.
        If Not IsNumeric(TxtStart.Text) Or Not IsNumeric(TxtEnd.Text) Then
            MsgBox("Enter the school year start and end as month.day, e.g. 8.25 and 6.20")
            Exit Sub
        End If
        main.DtClassesStr.Rows(main.SelectedClass)(0) = TxtClassName.Text
        ' 8 = no course slot yet: the lesson planner looks the new course up
        If main.DtClassesStr.Rows(main.SelectedClass)(1) <> course Then main.DtClassesInt.Rows(main.SelectedClass)(37) = 8
        ' The old course is compared before this overwrite, and under Option Compare Text a change
        ' of case alone does not reset column 37.
        main.DtClassesStr.Rows(main.SelectedClass)(1) = course
        main.DtClassesStr.Rows(main.SelectedClass)(11) = TxtStart.Text
        main.DtClassesStr.Rows(main.SelectedClass)(12) = TxtEnd.Text
        If CbHalfYear.Checked Then
            main.DtClassesStr.Rows(main.SelectedClass)(15) = "yes"
        Else
            main.DtClassesStr.Rows(main.SelectedClass)(15) = "no"
        End If
        Dim newFolder As String = "no"
        ' The flag is taken before the overwrite below, so AssignPics runs only for a changed,
        ' non-empty folder.
        If main.DtClassesStr.Rows(main.SelectedClass)(4) <> TxtPicFolder.Text And TxtPicFolder.Text <> "" Then newFolder = "yes"
        main.DtClassesStr.Rows(main.SelectedClass)(4) = TxtPicFolder.Text
        If newFolder = "yes" Then main.AssignPics()
        main.SaveClass()
        main.PopulateTmiClasses()
        main.Birthdays()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub
End Class
