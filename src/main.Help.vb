Partial Public Class main

    ''' <summary>
    ''' Shows the running version from VersionNumber, then opens the web site; MsgBox is modal, so
    ''' the browser opens only after the box is closed.
    ''' </summary>
    Private Sub TmiCheckForUpdates_Click(sender As Object, e As EventArgs) Handles TmiCheckForUpdates.Click
        MsgBox("This is GartaZo version " & VersionNumber & "." & Environment.NewLine & "The newest version is on GartaZo.example.")
        System.Diagnostics.Process.Start("https://gartazo.example/")
    End Sub
    Private Sub GartaZocomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GartaZocomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://gartazo.example/")
    End Sub
    Private Sub TmiWebSiteVideos_Click(sender As Object, e As EventArgs) Handles TmiWebSiteVideos.Click
        System.Diagnostics.Process.Start("https://gartazo.example/videos/")
    End Sub
    Private Sub TmiStudentPics_Click(sender As Object, e As EventArgs) Handles TmiStudentPics.Click
        System.Diagnostics.Process.Start("https://teacher-app.example/student-pictures/")
    End Sub
    Private Sub TmiGiveFeedback_Click(sender As Object, e As EventArgs) Handles TmiGiveFeedback.Click
        System.Diagnostics.Process.Start("https://teacher-app.example/feedback/")
    End Sub
    ''' <summary>
    ''' The check resolves the bare file name against the process's working directory, while the
    ''' launch below uses the full path under CD.
    ''' </summary>
    Private Sub TmiEditInWord_Click(sender As Object, e As EventArgs) Handles TmiEditInWord.Click
        If IO.File.Exists("EmergencyProcedures.rtf") Then
            ' Starting a document path opens it in whatever program Windows associates with .rtf
            ' files.
            System.Diagnostics.Process.Start(CD & "\EmergencyProcedures.rtf")
        Else
            ' If the file is absent, nothing opens; the message gives the exact name and the CD
            ' folder to put it in.
            MsgBox("Create an RTF file called EmergencyProcedures.rtf" & Environment.NewLine & " and store it in " & CD)
        End If
    End Sub
End Class
