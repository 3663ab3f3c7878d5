' A dialog for picking one of eight consequence texts for a student, either by clicking a box or
' by a random highlight that slows to a stop, and then adding the choice to that student's record.
' On load it fills the boxes from the selected class's consequence row and sizes every control
' from one size value in the class table. The field box holds the highlighted index and is shared
' by the timer, the click handlers and OK. OK puts the new entry, with a timestamp, ahead of any
' earlier entries in column 7 of the student row.
Option Compare Text
Imports System.Text
Public Class Triggered
    Public TxtConsequences As TextBox()
    Private StudentName As String = ""
    Private box As Integer
    Private RandomInterval As Integer

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Saves the designer interval, because each tick lengthens it and every random run must
        ' restart at the starting speed.
        RandomInterval = TmrRandom.Interval

        ' Array position decides the index each box has everywhere else. This must come after
        ' InitializeComponent, which creates the controls.
        TxtConsequences = {TxtConsequence1, TxtConsequence2, TxtConsequence3, TxtConsequence4, TxtConsequence5, TxtConsequence6, TxtConsequence7, TxtConsequence8}
    End Sub

    Private Sub Triggered_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RelativeSizing()

        For i As Integer = 0 To 7

            ' Column i of the class's consequence row fills box i, so the row needs at least eight
            ' columns.
            TxtConsequences(i).Text = main.DtConsequences.Rows(main.SelectedClass).Item(i)

        Next

        ' Centers the dialog over the main form. For example, formX 100, formw 800 and Width 400
        ' give X = 100 + 400 - 200 = 300.
        Location = New Point(main.formX + main.formw / 2 - Width / 2, main.formy + main.formh / 2 - Height / 2)
        TopMost = True

    End Sub

    Private Sub RelativeSizing()

        ' Column 12 is the base size for the whole layout. A value of 20 gives text 10, buttons
        ' 12, title 14 and spacer 4.
        Dim TxtSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim BtnSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim LblSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.7
        Dim Spacer As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2

        LblTitle.Font = New Font("Microsoft Sans Serif", LblSize, FontStyle.Regular)

        StudentName = main.DtStudStr(main.SelectedClass).Rows(main.student).Item(1)
        LblTitle.Text = StudentName & " is experiencing difficulty with class norms. " & vbCrLf & "Select an appropriate corrective action from the options below."

        For txt As Integer = 0 To 7

            TxtConsequences(txt).Font = New Font("Microsoft Sans Serif", TxtSize, FontStyle.Regular)
            ' Each box is half the title width less one spacer, so two columns fit across the
            ' panel.
            TxtConsequences(txt).Size = New Size(LblTitle.Width / 2 - Spacer, TxtConsequences(txt).Height)

        Next

        BtnCancel.Font = New Font("Microsoft Sans Serif", BtnSize, FontStyle.Regular)
        BtnOk.Font = New Font("Microsoft Sans Serif", BtnSize, FontStyle.Regular)
        BtnRandom.Font = New Font("Microsoft Sans Serif", BtnSize, FontStyle.Regular)


        LblTitle.Location = New Point(0, 0)
        PanConsequences.Location = New Point(0, LblTitle.Location.Y + LblTitle.Height + Spacer)

        ' Boxes 0 to 3 stack down the left column. Each row is the height of box 0 plus one
        ' spacer.
        TxtConsequences(0).Location = New Point(Spacer, Spacer)
        TxtConsequences(1).Location = New Point(Spacer, TxtConsequences(0).Location.Y + TxtConsequences(0).Height + Spacer)
        TxtConsequences(2).Location = New Point(Spacer, TxtConsequences(1).Location.Y + TxtConsequences(0).Height + Spacer)
        TxtConsequences(3).Location = New Point(Spacer, TxtConsequences(2).Location.Y + TxtConsequences(0).Height + Spacer)

        ' Boxes 4 to 7 form the right column, starting two spacers past the width of box 0 and
        ' lining up with the left rows.
        TxtConsequences(4).Location = New Point(TxtConsequences(0).Width + Spacer * 2, TxtConsequences(0).Location.Y)
        TxtConsequences(5).Location = New Point(TxtConsequences(4).Location.X, TxtConsequences(1).Location.Y)
        TxtConsequences(6).Location = New Point(TxtConsequences(4).Location.X, TxtConsequences(2).Location.Y)
        TxtConsequences(7).Location = New Point(TxtConsequences(4).Location.X, TxtConsequences(3).Location.Y)

        ' The panel ends one spacer below the last box.
        PanConsequences.Size = New Size(LblTitle.Width, TxtConsequences(7).Location.Y + TxtConsequences(7).Height + Spacer)

        ' With BtnSize 12 the buttons are 108 by 30; OK and Cancel copy this size.
        BtnRandom.Size = New Size(BtnSize * 9, BtnSize * 2.5)
        BtnRandom.Location = New Point(TxtConsequences(3).Width / 2 - Spacer - BtnRandom.Width / 2, PanConsequences.Location.Y + PanConsequences.Height + Spacer)
        BtnRandom.BringToFront()

        BtnOk.Size = BtnRandom.Size
        ' OK sits just left of the middle of the right column, and Cancel sits just right of it.
        BtnOk.Location = New Point(TxtConsequences(7).Location.X + TxtConsequences(7).Width / 2 - BtnOk.Width - Spacer, BtnRandom.Location.Y)

        BtnCancel.Size = BtnRandom.Size
        BtnCancel.Location = New Point(BtnOk.Location.X + BtnOk.Width + Spacer, BtnOk.Location.Y)

    End Sub

    Private Sub BtnRandom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRandom.Click

        TmrRandom.Interval = RandomInterval
        TmrRandom.Start()

    End Sub

    Private Sub TmrRandom_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TmrRandom.Tick


        'New random order.
        Randomize()
        ' Rnd is in [0,1), so Int(8 * Rnd + 1) - 1 lies in 0..7. For example, Rnd 0.99 gives
        ' Int(8.92) - 1 = 7.
        box = Int(TxtConsequences.Count * Rnd() + 1) - 1

        For i As Integer = 0 To 7

            TxtConsequences(i).BackColor = SystemColors.GradientInactiveCaption

        Next

        TxtConsequences(box).BackColor = SystemColors.Info

        My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)

        'slows down the selection
        TmrRandom.Interval = TmrRandom.Interval + 10
        If TmrRandom.Interval >= 400 Then

            TmrRandom.Stop()

        End If

    End Sub

    Private Sub BtnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOk.Click

        Dim consequence As New StringBuilder

        'dates the selected consequence
        consequence.Append(DateTime.Now & "--" & TxtConsequences(box).Text)

        ' The new entry goes first. A newline separates it only when earlier text exists.
        If main.DtStudStr(main.SelectedClass).Rows(main.selectedSeat).Item(7) = "" Then

            consequence.Append(main.DtStudStr(main.SelectedClass).Rows(main.selectedSeat).Item(7))

        Else

            'adds the earlier consequences
            consequence.Append(Environment.NewLine + main.DtStudStr(main.SelectedClass).Rows(main.selectedSeat).Item(7))

        End If


        'updates the consequences
        main.DtStudStr(main.SelectedClass).Rows(main.selectedSeat).Item(7) = consequence

        'closes the form
        Me.Close()

    End Sub

    ''' <summary>
    ''' Clears every highlight and sets box, so OK uses this choice. A running timer is not stopped
    ''' and can still move the choice.
    ''' </summary>
    Private Sub SelectConsequence(ByVal c)

        For i As Integer = 0 To 7
            TxtConsequences(i).BackColor = SystemColors.GradientInactiveCaption
        Next

        TxtConsequences(c).BackColor = SystemColors.Info
        box = c

    End Sub

    ''' <summary>
    ''' Each box's click handler passes its fixed array index.
    ''' </summary>
    Private Sub TxtConsequence1_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence1.Click

        SelectConsequence(0)

    End Sub

    Private Sub TxtConsequence2_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence2.Click

        SelectConsequence(1)

    End Sub

    Private Sub TxtConsequence3_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence3.Click

        SelectConsequence(2)

    End Sub

    Private Sub TxtConsequence4_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence4.Click

        SelectConsequence(3)

    End Sub

    Private Sub TxtConsequence5_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence5.Click

        SelectConsequence(4)

    End Sub

    Private Sub TxtConsequence6_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence6.Click

        SelectConsequence(5)

    End Sub

    Private Sub TxtConsequence7_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence7.Click

        SelectConsequence(6)

    End Sub

    Private Sub TxtConsequence8_click(ByVal sender As Object, ByVal e As EventArgs) Handles TxtConsequence8.Click

        SelectConsequence(7)

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancel.Click

        ' Closes without changing the student's record.
        Me.Close()

    End Sub

End Class
