''' <summary>
''' Gives every student in class a gold star at once (PicGoldStar left click).
''' </summary>
Public Class GoldStarsAll

    Private Sub GoldStarsAll_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()
        Location = New Point(main.formX + main.formw / 2 - Width / 2, main.formy + main.formh / 2 - Height / 2)
    End Sub

    Private Sub RelativeSizing()
        ' Sizes follow column 12 like the other dialogs; for 20 the title is 16 and the buttons 12.
        Dim msize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.8
        Dim msize2 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6

        LblTitle.Font = New Font("Microsoft Sans Serif", msize, FontStyle.Bold)
        BtnYes.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Regular)
        BtnNo.Font = New Font("Microsoft Sans Serif", msize2, FontStyle.Regular)

        PicGoldStar.Location = New Point(msize, msize)
        PicGoldStar.Size = New Size(msize * 5, msize * 5)
        LblTitle.Location = New Point(PicGoldStar.Location.X + PicGoldStar.Width + msize, PicGoldStar.Location.Y)
        BtnYes.Size = New Size(msize2 * 5, msize2 * 3)
        BtnNo.Size = BtnYes.Size
        BtnYes.Location = New Point(LblTitle.Location.X, LblTitle.Location.Y + LblTitle.Height + msize)
        BtnNo.Location = New Point(BtnYes.Location.X + BtnYes.Width + msize, BtnYes.Location.Y)
    End Sub

    Private Sub BtnYes_Click(sender As Object, e As EventArgs) Handles BtnYes.Click
        ' TrackRule acts on the selected seat, which is put back afterwards.
        Dim seat As Integer = main.selectedSeat
        For ss As Integer = 0 To 39
            If main.StudentPresent(ss) Then
                main.selectedSeat = ss
                main.TrackRule(21)
            End If
        Next
        main.selectedSeat = seat
        Close()
    End Sub

    Private Sub BtnNo_Click(sender As Object, e As EventArgs) Handles BtnNo.Click
        Close()
    End Sub
End Class
