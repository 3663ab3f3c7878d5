Public Class DataFolders

    Private Sub QnA_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RelativeSizing()
        ' Centres the dialog on the main window; VB's / gives Doubles, which are rounded to whole
        ' pixels when passed to Point.
        Me.Location = New Point(main.Location.X + (main.Width / 2) - (Me.Width / 2), main.Location.Y + (main.Height / 2) - (Me.Height / 2))

    End Sub

    Private Sub RelativeSizing()

        Dim msize = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6))
        Dim msize2 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6))
        Dim msize3 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.7))
        Dim msize4 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2))


    End Sub
End Class
