''' <summary>
''' Records "Other" or one of the custom norms (DtPoints 20, 28 to 32; titles in DtRules rows 16,
''' 18 to 22) against a student: the seat the menu was opened on, or one picked here.
''' </summary>
Public Class Other2
    ''' <summary>
    ''' Seats holds the seat number behind each CmbStudent entry, in the same order, so a combo
    ''' index is turned back into a seat number through this list.
    ''' </summary>
    Dim Seats As New List(Of Integer)
    ''' <summary>
    ''' Norms holds the rule number behind each LbNorms entry, in the same order.
    ''' </summary>
    Dim Norms As New List(Of Integer)

    Private Sub Other2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()
        ' Centres the dialog on the main form; the halved sizes are Doubles and are rounded back
        ' when the Point is built.
        Location = New Point(main.formX + main.formw / 2 - Width / 2, main.formy + main.formh / 2 - Height / 2)
        Seats.Clear()
        CmbStudent.Items.Clear()
        ' Only seats that main reports as present get an entry, so combo indexes and seat numbers
        ' can differ.
        For ss As Integer = 0 To 39
            If main.StudentPresent(ss) Then
                Seats.Add(ss)
                CmbStudent.Items.Add(main.DtStudStr(main.SelectedClass).Rows(ss)(1))
            End If
        Next
        ' IndexOf gives -1 when the current seat is not among the present ones, which leaves no
        ' student selected; BtnOk_Click checks for that case.
        CmbStudent.SelectedIndex = Seats.IndexOf(main.selectedSeat)
        Norms.Clear()
        LbNorms.Items.Clear()
        ' A norm is listed only when its title in DtRules is not empty.
        For Each rule As Integer In {20, 28, 29, 30, 31, 32}
            Dim title As String = main.DtRules(main.SelectedClass).Rows(main.NormRow(rule))(0)
            If title <> "" Then
                Norms.Add(rule)
                LbNorms.Items.Add(title)
            End If
        Next
        LbNorms.SelectedIndex = 0
    End Sub

    Private Sub RelativeSizing()
        ' Sizes follow column 12 like the other dialogs; for 20 the title is 16 and the rest 12.
        Dim msize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.8
        Dim msize2 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6

        LblTitle.Font = New Font("Microsoft Sans Serif", msize, FontStyle.Bold)
        CmbStudent.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Regular)
        LbNorms.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Regular)
        BtnOk.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Regular)
        BtnCancel.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Regular)

        LblTitle.Location = New Point(msize, msize / 2)
        CmbStudent.Location = New Point(msize, LblTitle.Location.Y + LblTitle.Height + msize / 2)
        ' For example msize2 = 12 makes the combo 240 wide, and the list below takes the same
        ' width.
        CmbStudent.Size = New Size(msize2 * 20, CmbStudent.Height)
        LbNorms.Location = New Point(msize, CmbStudent.Location.Y + CmbStudent.Height + msize / 2)
        LbNorms.Size = New Size(CmbStudent.Width, LbNorms.ItemHeight * 7)
        BtnOk.Size = New Size(msize2 * 6, msize2 * 3)
        BtnCancel.Size = BtnOk.Size
        BtnOk.Location = New Point(msize, LbNorms.Location.Y + LbNorms.Height + msize / 2)
        BtnCancel.Location = New Point(BtnOk.Location.X + BtnOk.Width + msize, BtnOk.Location.Y)
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        If CmbStudent.SelectedIndex = -1 Then
            MsgBox("Please select the student first")
            Exit Sub
        End If
        ' The picked seat is written to main.selectedSeat before TrackRule is called with the
        ' picked rule number.
        main.selectedSeat = Seats(CmbStudent.SelectedIndex)
        main.TrackRule(Norms(LbNorms.SelectedIndex))
        Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Close()
    End Sub
End Class
