''' <summary>
''' Asks a yes/no question and records the answer as "yes" or "no" in QnA.replace before closing;
''' closing any other way leaves that field unchanged. On load it scales its fonts and layout from
''' column 12 of the selected class's row and centres itself over main using main.formw and
''' main.formh.
''' </summary>
Public Class FileExists
    Private Sub BtnYes_Click(sender As Object, e As EventArgs) Handles BtnYes.Click
        QnA.replace = "yes"
        Me.Close()
    End Sub

    Private Sub BtnNo_Click(sender As Object, e As EventArgs) Handles BtnNo.Click
        QnA.replace = "no"
        Me.Close()
    End Sub
    Private Sub FileExists_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()
        Me.Location = New Point((main.Location.X + (main.formw / 2)) - (Me.Width / 2), (main.Location.Y + (main.formh / 2)) - (Me.Height / 2))
        Me.TopMost = True
    End Sub
    Private Sub RelativeSizing()
        Dim partTitle As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.7
        Dim partButton As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim partText As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5

        ' With column 12 at 20: title part 14, button 12, text 10, margin 7, and each button 48 by
        ' 36; the title part only sets the margin.
        Dim startLoc As Integer = partTitle / 2
        LblFileExists.Location = New Point(startLoc, startLoc)
        LblFileExists.Font = New Font("Microsoft Sans Serif", partText, FontStyle.Bold)

        BtnYes.Font = New Font("Microsoft Sans Serif", partButton, FontStyle.Regular)
        BtnYes.Location = New Point(startLoc, LblFileExists.Location.Y + LblFileExists.Height + startLoc)
        BtnYes.Size = New Size(partButton * 4, partButton * 3)

        BtnNo.Font = New Font("Microsoft Sans Serif", partButton, FontStyle.Regular)
        BtnNo.Location = New Point(BtnYes.Location.X + BtnYes.Width + startLoc, BtnYes.Location.Y)
        BtnNo.Size = New Size(BtnYes.Size)
    End Sub

End Class
