' Lets the user confirm a break on the main form and adjust its minutes and seconds, which are
' read from and saved to columns 21 and 22 of the selected class's row in main.DtClassesInt. On
' load the dialog scales its layout from column 12 of that row, centres itself over main, stays on
' top and starts a timer; after 60 ticks it closes without saving. Yes also restores main's view
' and may start a break, while No only saves.
Option Compare Text
Public Class BreakConfirm
    ''' <summary>
    ''' Counts timer ticks since load; the dialog closes itself at 60.
    ''' </summary>
    Dim seconds As Integer = 0
    Private Sub BreakConfirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()
        ' Centres horizontally on main's Width but vertically on main.formh; e.g. main at X=100
        ' with Width 800 and a 300-wide dialog gives X = 100 + 400 - 150 = 350.
        Me.Location = New Point((main.Location.X + (main.Width / 2)) - (Me.Width / 2), (main.Location.Y + (main.formh / 2)) - (Me.Height / 2))
        Me.TopMost = True
        NudBreakMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(21)
        NudBreakSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(22)
        seconds = 0
        TmrBreakConfirm.Start()
    End Sub

    Private Sub RelativeSizing()
        ' All sizes derive from column 12 of the class row and are rounded to Integer; a value of
        ' 20 gives title 16, button 12, text 12, numbers 10, and a margin of 16.
        Dim partTitle As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.8
        Dim partButton As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim partText As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim partNumbers As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5

        Dim startLoc As Integer = partTitle

        LblTitle.Font = New Font("Microsoft Sans Serif", partTitle, FontStyle.Bold)
        LblBreakMinutes.Font = New Font("Microsoft Sans Serif", partText, FontStyle.Regular)
        LblBreakSeconds.Font = New Font("Microsoft Sans Serif", partText, FontStyle.Regular)
        NudBreakMinutes.Font = New Font("Microsoft Sans Serif", partNumbers, FontStyle.Regular)
        NudBreakSeconds.Font = New Font("Microsoft Sans Serif", partNumbers, FontStyle.Regular)
        BtnNo.Font = New Font("Microsoft Sans Serif", partButton, FontStyle.Regular)
        BtnYes.Font = New Font("Microsoft Sans Serif", partButton, FontStyle.Regular)

        ' Fonts are set first because each position below chains from the size and position of the
        ' control above it, stacking rows one margin apart.
        LblTitle.Location = New Point(startLoc, startLoc / 2)
        LblBreakMinutes.Location = New Point(startLoc, LblTitle.Location.Y + LblTitle.Height + startLoc)
        NudBreakMinutes.Location = New Point(startLoc + LblTitle.Width - NudBreakMinutes.Width, LblBreakMinutes.Location.Y)
        NudBreakMinutes.Size = New Size(partTitle * 3, NudBreakMinutes.Height)
        LblBreakSeconds.Location = New Point(startLoc, LblBreakMinutes.Location.Y + LblBreakMinutes.Height + startLoc)
        NudBreakSeconds.Location = New Point(NudBreakMinutes.Location.X, LblBreakSeconds.Location.Y)
        NudBreakSeconds.Size = New Size(partTitle * 3, NudBreakSeconds.Height)
        BtnYes.Location = New Point(startLoc, LblBreakSeconds.Location.Y + LblBreakSeconds.Height + startLoc)
        BtnYes.Size = New Size(LblBreakMinutes.Width, LblTitle.Height * 0.75)
        BtnNo.Location = New Point(NudBreakSeconds.Location.X + NudBreakSeconds.Width - BtnNo.Width, BtnYes.Location.Y)
        BtnNo.Size = New Point(BtnYes.Width, BtnYes.Height)

        ' Fits the window to the laid-out controls, leaving one margin to the right of and below
        ' the No button.
        Me.ClientSize = New Size(BtnNo.Location.X + BtnNo.Width + startLoc, BtnNo.Location.Y + BtnNo.Height + startLoc)
    End Sub

    Private Sub BtnYes_Click(sender As Object, e As EventArgs) Handles BtnYes.Click
        main.Activate()
        If main.picCollapse.Tag = "collapsed" Then
            main.picCollapse.Tag = "expanded"
            main.Expand()
        End If
        main.DisplayTopStuff()
        ' Case-insensitive under Option Compare Text; the view is swapped only when none of the
        ' three modes is on.
        If main.warmupsOn = "no" And main.fullFlash = "no" And main.TextAreaOn = "no" Then
            main.Viewswap()
            main.PictureSetter()
        End If
        main.DtClassesInt.Rows(main.SelectedClass).Item(21) = NudBreakMinutes.Value
        main.DtClassesInt.Rows(main.SelectedClass).Item(22) = NudBreakSeconds.Value
        ' Skips starting a break if main's break timer is already running, so the duration is only
        ' saved.
        If main.TmrBreak.Enabled = False Then
            main.Break()
        End If
        TmrBreakConfirm.Stop()
        seconds = 0
        Me.Close()
    End Sub

    Private Sub BtnNo_Click(sender As Object, e As EventArgs) Handles BtnNo.Click
        main.DtClassesInt.Rows(main.SelectedClass).Item(21) = NudBreakMinutes.Value
        main.DtClassesInt.Rows(main.SelectedClass).Item(22) = NudBreakSeconds.Value
        TmrBreakConfirm.Stop()
        seconds = 0
        Me.Close()
    End Sub

    Private Sub TmrBreakConfirm_Tick(sender As Object, e As EventArgs) Handles TmrBreakConfirm.Tick
        seconds += 1
        If seconds >= 60 Then
            TmrBreakConfirm.Stop()
            seconds = 0
            Me.Close()
        End If
    End Sub
End Class
