''' <summary>
''' A Yes/No confirmation dialog whose answer ends up in TimerReset when it closes. On load it sizes
''' its fonts, spacing and buttons from column 12 of the selected row of main.DtClassesInt. It then
''' centers itself over main and stays topmost. Each button writes "yes" or "no" before closing.
''' </summary>
Public Class TimerResetConfirm

    ''' <summary>
    ''' Stays "no" if the window is closed without pressing either button.
    ''' </summary>
    Public TimerReset As String = "no"

    Private Sub TimerResetConfirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sizing runs first so that the Me.Width and Me.Height used for centering are final.
        RelativeSizing()
        Me.Location = New Point(main.Location.X + (main.Width / 2) - (Me.Width / 2), main.Location.Y + (main.formh / 2) - (Me.Height / 2))
        Me.TopMost = True
    End Sub

#Region "Changing the size of elements relative to font size"
    Private Sub RelativeSizing()
        ' bz and FontSz are 60% of the column-12 value and partstep is 30%; for example, a value
        ' of 20 gives font 12, step 6 and buttons 36 high.
        Dim bz As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim FontSz As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim partstep As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.3

        LblConfirm.Font = New Font("Microsoft Sans Serif", FontSz, FontStyle.Bold)
        BtnYes.Font = New Font("Microsoft Sans Serif", FontSz, FontStyle.Bold)
        BtnNo.Font = New Font("Microsoft Sans Serif", FontSz, FontStyle.Bold)

        LblConfirm.Location = New Point(partstep, partstep)

        ' Each button is half the label width minus one step, so a 200-wide label with step 6
        ' gives 94-wide buttons.
        BtnYes.Size = New Size(CInt(LblConfirm.Width / 2 - partstep), bz * 3)
        BtnNo.Size = BtnYes.Size

        BtnYes.Location = New Point(partstep, LblConfirm.Location.Y + LblConfirm.Height + partstep)
        ' Right-aligns No so its right edge lines up with the label's right edge.
        BtnNo.Location = New Point(LblConfirm.Width + partstep - BtnNo.Width, BtnYes.Location.Y)

    End Sub
#End Region

#Region "Main Form Dialogue Box Layout"
    Private Sub BtnYes_Click(sender As Object, e As EventArgs) Handles BtnYes.Click
        TimerReset = "yes"
        Close()
    End Sub

    Private Sub BtnNo_Click(sender As Object, e As EventArgs) Handles BtnNo.Click
        TimerReset = "no"
        Close()
    End Sub
#End Region

End Class
