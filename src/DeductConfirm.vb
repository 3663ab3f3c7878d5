' Asks whether to run the new day's deductions. On load the dialog sizes and positions its
' controls from the selected class's column 12 value, stays on top, and starts with "all"
' unchecked. Yes with "all" checked first marks the eight class rows for later deduction, then
' runs NewDayDeductions for the selected class; No closes without changes. Option Compare Text
' makes the "yes"/"no" string flags compare case-insensitively.
Option Compare Text
Public Class DeductConfirm
    Public DeductAll As String = "no"

    Private Sub DeductConfirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RelativeSizing()
        Me.Location = New Point(main.Location.X + (main.Width / 2) - (Me.Width / 2), main.Location.Y + (main.formh / 2) - (Me.Height / 2))
        Me.TopMost = True
        CbAll.Checked = False


    End Sub
    Private Sub RelativeSizing()

        Dim msize = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.8))
        Dim msize2 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6))
        Dim msize3 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6))

        PicCalendar.Location = New Point(0, 0)
        ' With a column 12 value of 20, msize is CInt(16.0) = 16, so the picture is 208 by 208.
        PicCalendar.Size = New Size((msize) * 13, (msize) * 13)

        LblTitle.Location = New Point(PicCalendar.Location.X + PicCalendar.Width, PicCalendar.Location.Y)
        LblTitle.Font = New Font("Microsoft Sans Serif", msize, FontStyle.Bold)

        LblExplain.Location = New Point(LblTitle.Location.X, LblTitle.Location.Y + LblTitle.Height + 5)
        LblExplain.Font = New Font("Microsoft Sans Serif", msize3, FontStyle.Regular)

        BtnYes.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Bold)
        ' Bottom-aligns the buttons with the picture: with msize2 = 12, each button is 48 by 36
        ' and sits at Y 208 - 36 = 172.
        BtnYes.Location = New Point(LblExplain.Location.X + 10, PicCalendar.Location.Y + PicCalendar.Height - (msize2) * 3)
        BtnYes.Size = New Size((msize2) * 4, (msize2) * 3)

        BtnNo.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Bold)
        BtnNo.Location = New Point(BtnYes.Location.X + BtnYes.Width + 10, BtnYes.Location.Y)
        BtnNo.Size = New Size((msize2) * 4, (msize2) * 3)

        CbAll.Font = New Font("Microsoft Sans Serif", msize3, FontStyle.Regular)
        ' Centres the check box vertically on the No button.
        CbAll.Location = New Point(BtnNo.Location.X + BtnNo.Width + 10, BtnNo.Location.Y + (BtnNo.Height / 2) - (CbAll.Height / 2))

        Me.Location = New Point(main.Location.X + (main.formw / 2) - (Me.Width / 2), main.Location.Y + (main.formh / 2) - (Me.Height / 2))

        Me.BringToFront()

    End Sub

    Private Sub BtnYes_Click(sender As Object, e As EventArgs) Handles BtnYes.Click

        If CbAll.Checked = True Then
            For j = 0 To 7
                ' Column 55 is set to 1 for classes whose column 31 is not today's day of week and
                ' to 0 otherwise; column 90 rises in both cases.
                If main.DtClassesInt.Rows(j).Item(31) <> main.computerDate.DayOfWeek Then
                    main.DtClassesInt.Rows(j).Item(55) = 1
                    main.DtClassesInt.Rows(j).Item(90) += 1
                Else
                    main.DtClassesInt.Rows(j).Item(55) = 0
                    main.DtClassesInt.Rows(j).Item(90) += 1
                End If
            Next

        End If

        NewDayDeductions()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The day's deductions for the selected class: on Yes, and at main's start for a class that
    ''' "all classes" marked (column 55).
    ''' </summary>
    Public Sub NewDayDeductions()
        Dim anythingInBanss = "no"
        For j = 0 To 39
            ' Any positive value in column 13 or 16 of the 40 rows makes DeductCellBans run once,
            ' after the scan.
            If main.DtPoints(main.SelectedClass).Rows(j).Item(13) > 0 Or main.DtPoints(main.SelectedClass).Rows(j).Item(16) > 0 Then anythingInBanss = "yes"


        Next
        If anythingInBanss = "yes" Then main.DeductCellBans()
        If main.DtConsequences.Rows(main.SelectedClass).Item(18) = 1 Then main.AddPoints()

        main.ResetDailyTracking()
        main.ClearGoldStars()
        If main.fullFlash = "no" And main.warmupsOn = "no" And main.TextAreaOn = "no" Then main.PictureSetter()

        ' Clears this class's mark so the start-up check does not deduct it again.
        main.DtClassesInt.Rows(main.SelectedClass).Item(55) = 0
    End Sub

    Private Sub BtnNo_Click(sender As Object, e As EventArgs) Handles BtnNo.Click

        Me.Close()
    End Sub
End Class
