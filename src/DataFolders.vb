''' <summary>
''' Lets the user choose the folder holding the program's data. The dialog centers itself over main
''' and shows main.CD, and the picture opens a folder browser starting at the typed path. OK accepts
''' only an existing directory: it stores the path, updates main.CD, the current directory and
''' main's data, then closes; otherwise it warns and stays open. Cancel changes nothing.
''' </summary>
Public Class DataFolders

    Private Sub QnA_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RelativeSizing()
        Me.Location = New Point(main.Location.X + (main.Width / 2) - (Me.Width / 2), main.Location.Y + (main.Height / 2) - (Me.Height / 2))
        TxtFolder.Text = main.CD

    End Sub

    Private Sub PicDataFolder_Click(sender As Object, e As EventArgs) Handles PicDataFolder.Click
        FbdDataFolder.SelectedPath = TxtFolder.Text
        If FbdDataFolder.ShowDialog() = DialogResult.OK Then TxtFolder.Text = FbdDataFolder.SelectedPath
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        If My.Computer.FileSystem.DirectoryExists(TxtFolder.Text) Then
            ' Remembered for the next start; the data last saved there is read now.
            SaveSetting("GartaZo", "Start", "DataFolder", TxtFolder.Text)
            main.CD = TxtFolder.Text
            ' Changing the process directory makes relative file paths used afterwards resolve
            ' inside the chosen folder.
            ChDir(main.CD)
            main.RestoreData()
            Me.Close()
        Else
            MsgBox("Please select an existing folder")
        End If
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub RelativeSizing()

        Dim msize = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6))
        Dim msize2 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6))
        Dim msize3 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.7))
        Dim msize4 = CInt((main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2))


    End Sub
End Class
