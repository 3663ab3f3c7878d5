''' <summary>
''' Form that sets eight classes side by side in one grid, with one statistic per row and one class
''' per column. Load scales the controls from a value of the selected class and fills
''' main.DtClassAverages with per-class totals. FillGrid copies that table into DgvCompare. Load
''' then hides class columns whose cells are all empty and sizes and centres the form. The two
''' buttons rewrite the same table as totals or as per-student averages, and each path ends in
''' FillGrid. Row k of DtClassAverages is class k, and its columns 0 to 19 are the statistics in
''' RowHeaders order.
''' </summary>
Public Class CompareClasses
    ''' <summary>
    ''' Entry j labels grid row j, which shows DtClassAverages column j. There are fourteen fixed
    ''' labels, then five names read from rows 18 to 22 of the selected class's rules table, then
    ''' "Stars", making twenty to match the twenty columns the calculate methods write. The array is
    ''' built when the form instance is constructed, so those five names follow the class selected
    ''' at that moment.
    ''' </summary>
    Dim RowHeaders() As String = {"Points", "Selected", "Percent", "Absences", "Tardies", "Tardy Time", "Exits", "Exit Time", "Cell Phone", "Food", "Talking", "Prepared", "Clean", "Other", main.DtRules(main.SelectedClass).Rows(18)(0), main.DtRules(main.SelectedClass).Rows(19)(0), main.DtRules(main.SelectedClass).Rows(20)(0), main.DtRules(main.SelectedClass).Rows(21)(0), main.DtRules(main.SelectedClass).Rows(22)(0), "Stars"}
    Private Sub CompareClasses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' RelativeSizing sets the grid fonts before any rows exist. CalculateClassTotals ends in
        ' FillGrid, so every row is present before the heights below are summed.
        Call RelativeSizing()
        Call CalculateClassTotals()
        ' The header height plus every row's height gives the height that shows all rows.
        Dim ht As Integer = DgvCompare.ColumnHeadersHeight
        For i As Integer = 0 To DgvCompare.Rows.Count - 1
            ht += DgvCompare.Rows(i).Height
        Next
        Dim wid As Integer = 0
        For i As Integer = 0 To 8
            wid += DgvCompare.Columns(i).Width
        Next
        DgvCompare.Size = New System.Drawing.Size(wid, ht)

        Dim WidWithoutNorms As Integer = 0
        ' Width starts with the label column, and only class columns that end up visible add to
        ' it.
        Dim FinalWidth As Integer = DgvCompare.Columns(0).Width
        For i As Integer = 1 To 8
            WidWithoutNorms += DgvCompare.Columns(i).Width
            Dim contents As String = ""
            ' CStr turns Nothing into an empty string, so a column is hidden only when all its
            ' cells are Nothing or empty. A column holding zeros stays visible.
            For j As Integer = 0 To DgvCompare.Rows.Count - 1
                contents &= CStr(DgvCompare.Rows(j).Cells(i).Value)
            Next
            If contents.Length = 0 Then
                DgvCompare.Columns(i).Visible = False
            Else
                FinalWidth += DgvCompare.Columns(i).Width
                DgvCompare.Columns(i).Visible = True
            End If
        Next
        ' The grid keeps the summed row height and takes only the visible columns' width.
        DgvCompare.Size = New System.Drawing.Size(FinalWidth, ht)

        ' The form's right and bottom edges are placed at the grid's right and bottom edges.
        Me.Size = New System.Drawing.Size(DgvCompare.Location.X + DgvCompare.Width, DgvCompare.Location.Y + DgvCompare.Height)
        ' Centres the form over the bounds saved in main. For example, formX 100, formw 800 and a
        ' form width of 400 give X = 100 + 400 - 200 = 300.
        Me.Location = New System.Drawing.Point((main.formX + main.formw / 2) - (Me.Width / 2), (main.formy + main.formh / 2) - (Me.Height / 2))
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the current DtClassAverages contents, so both calculate methods call
    ''' it last. It needs at least eight rows in DtClassesStr and DtClassAverages and at least nine
    ''' grid columns.
    ''' </summary>
    Private Sub FillGrid()
        DgvCompare.Rows.Clear()
        Dim temp As Double = 0
        For i As Integer = 0 To 7
            ' Grid column i + 1 is headed with the name in DtClassesStr row i, column 0, so grid
            ' column k + 1 belongs to class k.
            DgvCompare.Columns(i + 1).HeaderText = main.DtClassesStr.Rows(i)(0)
        Next

        For j As Integer = 0 To main.DtClassAverages.Columns.Count - 1
            ' One grid row per DtClassAverages column. The values pass through a String array, so
            ' the grid cells hold text.
            DgvCompare.Rows.Add(New String() {RowHeaders(j), main.DtClassAverages.Rows(0)(j), main.DtClassAverages.Rows(1)(j), main.DtClassAverages.Rows(2)(j), main.DtClassAverages.Rows(3)(j), main.DtClassAverages.Rows(4)(j), main.DtClassAverages.Rows(5)(j), main.DtClassAverages.Rows(6)(j), main.DtClassAverages.Rows(7)(j)})
        Next
        ' Rows 5 and 7 (Tardy Time and Exit Time) carry seconds summed from DtPoints columns 34
        ' and 23. After each ConvertSeconds call its result is read from StudentProfile.Converted,
        ' so that read must come directly after the call.
        For i As Integer = 1 To 8
            StudentProfile.ConvertSeconds(DgvCompare.Rows(5).Cells(i).Value)
            Dim temp1 As String = StudentProfile.Converted
            DgvCompare.Rows(5).Cells(i).Value = temp1

            StudentProfile.ConvertSeconds(DgvCompare.Rows(7).Cells(i).Value)
            Dim temp2 As String = StudentProfile.Converted
            DgvCompare.Rows(7).Cells(i).Value = temp2
        Next
    End Sub

    ''' <summary>
    ''' This only recomputes and refills the grid. Column visibility and form size stay as Load set
    ''' them.
    ''' </summary>
    Private Sub BtnTotals_Click(sender As Object, e As EventArgs) Handles BtnTotals.Click
        Call CalculateClassTotals()
    End Sub

    Private Sub BtnAverages_Click(sender As Object, e As EventArgs) Handles BtnAverages.Click
        Call CalculateClassAverages()
    End Sub

    ''' <summary>
    ''' Every size here scales from column 12 of the selected class's DtClassesInt row. A value of
    ''' 20 gives a grid header font of 12, a row font of 10, a title font of 14 and a button font of
    ''' 10.
    ''' </summary>
    Private Sub RelativeSizing()
        Dim GridCol As Integer = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6)
        Dim GridRow As Integer = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5)

        Dim TitleHeight As Integer = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.7)
        Dim BtnTitleHeight As Integer = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5)

        Dim Padding As Integer = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5)


        ' The / result is a Double, and converting it to Integer rounds half to even. A
        ' TitleHeight of 14 gives 7, and a TitleHeight of 9 gives 4.5, which becomes 4.
        Dim LblPadding As Integer = TitleHeight / 2

        LblTitle.Location = New System.Drawing.Point(LblPadding, LblPadding)

        LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", TitleHeight, FontStyle.Bold)
        BtnTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnTitleHeight, FontStyle.Regular)
        BtnAverages.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnTitleHeight, FontStyle.Regular)

        BtnTotals.Location = New Size(LblPadding, LblTitle.Location.Y + LblTitle.Height + LblPadding)
        ' Each button is half the title width minus the padding. With a title width of 200 and
        ' padding 7, BtnTotals spans 7 to 100 and BtnAverages spans 107 to 200, so the pair ends
        ' at x = 200 while the title, which starts at 7, ends at 207.
        BtnTotals.Size = New Size(LblTitle.Width / 2 - LblPadding, LblTitle.Height)
        BtnAverages.Location = New Size(BtnTotals.Location.X + BtnTotals.Width + LblPadding, BtnTotals.Location.Y)
        BtnAverages.Size = New Size(BtnTotals.Width, BtnTotals.Height)

        ' The grid sits one padding gap below the buttons. Load later reads this location to size
        ' the form.
        DgvCompare.Location = New System.Drawing.Point(LblPadding, BtnAverages.Location.Y + BtnAverages.Height + LblPadding)
        DgvCompare.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", GridCol, FontStyle.Bold)
        DgvCompare.RowsDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", GridRow, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Sums each class's DtPoints table over seats 0 to NumSessions - 1. Session count and student
    ''' count come from the selected class and are applied to all eight classes.
    ''' </summary>
    Public Sub CalculateClassTotals()
        Dim temp As Integer = 0
        ' Column 27 of the selected class's row sets how many DtPoints rows are summed. Each
        ' DtPoints(k) must have at least that many rows, or the row access throws.
        Dim NumSessions As Integer = main.DtClassesInt.Rows(main.SelectedClass)(27)
        Dim NumStudents As Integer = main.DtClassesInt.Rows(main.SelectedClass)(11)
        ' Class k's results go into DtClassAverages row k. Each statistic sums one DtPoints column
        ' in this order: 4, 0, (percent), 22, 33, 34, 8, 23, 11, 14, 19, 17, 24, 20, 28, 29, 30,
        ' 31, 32, 21.
        For k As Integer = 0 To 7
            ' Rows 0 to NumSessions - 1 are the seats in use. With NumSessions at 0 every sum is 0.
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(4)
            Next
            main.DtClassAverages.Rows(k)(0) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(0)
            Next
            main.DtClassAverages.Rows(k)(1) = temp
            temp = 0
            ' Percent is points divided by selected, times 100, rounded half to even. For example,
            ' 45 of 60 gives 75, and 1 of 8 gives 12.5, which rounds to 12. A selected total of 0
            ' stores 0 so there is no division by zero.
            If main.DtClassAverages.Rows(k)(1) <> 0 Then
                main.DtClassAverages.Rows(k)(2) = Math.Round(main.DtClassAverages.Rows(k)(0) / main.DtClassAverages.Rows(k)(1) * 100)
            Else
                main.DtClassAverages.Rows(k)(2) = 0
            End If
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(22)
            Next
            main.DtClassAverages.Rows(k)(3) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(33)
            Next
            main.DtClassAverages.Rows(k)(4) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(34)
            Next
            main.DtClassAverages.Rows(k)(5) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(8)
            Next
            main.DtClassAverages.Rows(k)(6) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(23)
            Next
            main.DtClassAverages.Rows(k)(7) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(11)
            Next
            main.DtClassAverages.Rows(k)(8) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(14)
            Next
            main.DtClassAverages.Rows(k)(9) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(19)
            Next
            main.DtClassAverages.Rows(k)(10) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(17)
            Next
            main.DtClassAverages.Rows(k)(11) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(24)
            Next
            main.DtClassAverages.Rows(k)(12) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(20)
            Next
            main.DtClassAverages.Rows(k)(13) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(28)
            Next
            main.DtClassAverages.Rows(k)(14) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(29)
            Next
            main.DtClassAverages.Rows(k)(15) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(30)
            Next
            main.DtClassAverages.Rows(k)(16) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(31)
            Next
            main.DtClassAverages.Rows(k)(17) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(32)
            Next
            main.DtClassAverages.Rows(k)(18) = temp
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(21)
            Next
            main.DtClassAverages.Rows(k)(19) = temp
            temp = 0
        Next

        ' Pushes the fresh totals to the grid.
        Call FillGrid()
    End Sub
    ''' <summary>
    ''' Uses the same column mapping as CalculateClassTotals, but divides each sum by the selected
    ''' class's student count (column 11) and rounds to one decimal. The selected class's count is
    ''' used for all eight classes. The division is floating-point, so a count of 0 gives Infinity
    ''' or NaN instead of throwing.
    ''' </summary>
    Public Sub CalculateClassAverages()
        Dim temp As Double = 0
        Dim NumSessions As Integer = main.DtClassesInt.Rows(main.SelectedClass)(27)
        Dim NumStudents As Integer = main.DtClassesInt.Rows(main.SelectedClass)(11)
        For k As Integer = 0 To 7
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(4)
            Next
            ' For example, a sum of 47 over 12 students is 3.9166, which is stored as 3.9.
            main.DtClassAverages.Rows(k)(0) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(0)
            Next
            main.DtClassAverages.Rows(k)(1) = Math.Round(temp / NumStudents, 1)
            temp = 0
            If main.DtClassAverages.Rows(k)(1) <> 0 Then
                ' Here the ratio is rounded to one decimal before multiplying by 100, so this
                ' percent moves in steps of 10. Averages of 3.9 and 5.0 give 0.78, which rounds to
                ' 0.8 and is stored as 80, while the totals path would give 78.
                main.DtClassAverages.Rows(k)(2) = Math.Round(main.DtClassAverages.Rows(k)(0) / main.DtClassAverages.Rows(k)(1), 1) * 100
            Else
                main.DtClassAverages.Rows(k)(2) = 0
            End If
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(22)
            Next
            main.DtClassAverages.Rows(k)(3) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(33)
            Next
            main.DtClassAverages.Rows(k)(4) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(34)
            Next
            main.DtClassAverages.Rows(k)(5) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(8)
            Next
            main.DtClassAverages.Rows(k)(6) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(23)
            Next
            main.DtClassAverages.Rows(k)(7) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(11)
            Next
            main.DtClassAverages.Rows(k)(8) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(14)
            Next
            main.DtClassAverages.Rows(k)(9) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(19)
            Next
            main.DtClassAverages.Rows(k)(10) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(17)
            Next
            main.DtClassAverages.Rows(k)(11) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(24)
            Next
            main.DtClassAverages.Rows(k)(12) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(20)
            Next
            main.DtClassAverages.Rows(k)(13) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(28)
            Next
            main.DtClassAverages.Rows(k)(14) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(29)
            Next
            main.DtClassAverages.Rows(k)(15) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(30)
            Next
            main.DtClassAverages.Rows(k)(16) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(31)
            Next
            main.DtClassAverages.Rows(k)(17) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(32)
            Next
            main.DtClassAverages.Rows(k)(18) = Math.Round(temp / NumStudents, 1)
            temp = 0
            For i As Integer = 0 To NumSessions - 1
                temp += main.DtPoints(k).Rows(i)(21)
            Next
            main.DtClassAverages.Rows(k)(19) = Math.Round(temp / NumStudents, 1)
            temp = 0.0
        Next

        ' Pushes the averages to the grid. Visibility and sizing from Load are left as they were.
        Call FillGrid()
    End Sub
End Class
