' Provides a dialog for editing per-class timer durations, each kept as minutes plus seconds,
' along with a breaks yes/no flag; all of these live in main's DtClassesInt and DtClassesStr rows.
' On load it copies the selected class's row into the spinners, sizes and stacks its panels from
' that class's column 12 value, and centres itself on main. On OK it takes one of two paths. While
' a timer is running it parks the values in main's hold fields; otherwise it writes them into the
' tables through Save and refreshes main's display. Option Compare Text makes the "yes"
' comparisons here case-insensitive.
Option Compare Text

Public Class TimerSetup
    ''' <summary>
    ''' Handles OK in three steps: hold or save the durations depending on timer state, record the
    ''' breaks flag for the selected class, then close.
    ''' </summary>
    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        ' While either timer is enabled, the table rows are left unchanged; the values go into
        ' hold45 to hold63 and TimersHeld is set to "yes" instead.
        If main.tmrTimer.Enabled = True Or main.TmrBreak.Enabled = True Then
            ' CInt rounds the spinner's Decimal value half-to-even, so whole-number spinners pass
            ' through unchanged.
            main.hold45 = CInt(nudMinutes.Value)
            main.hold46 = CInt(nudSeconds.Value)
            main.hold47 = CInt(nudIntMinutes.Value)
            main.hold48 = CInt(nudIntSeconds.Value)
            main.hold56 = CInt(NudBreakMinutes.Value)
            main.hold57 = CInt(NudBreakSeconds.Value)
            main.hold58 = CInt(NudCleanUpMinutes.Value)
            main.hold59 = CInt(NudCleanUpSeconds.Value)
            main.hold60 = CInt(NudChallengeMinutes.Value)
            main.hold61 = CInt(NudChallengeSeconds.Value)
            main.hold62 = CInt(NudPrepMinutes.Value)
            main.hold63 = CInt(NudPrepSeconds.Value)
            main.TimersHeld = "yes"
        End If
        ' This condition is the exact negation of the one above, so exactly one branch runs. Save
        ' comes first so main's timerMinutes and timerSeconds are already updated when DisplayTime
        ' is called.
        If main.tmrTimer.Enabled = False And main.TmrBreak.Enabled = False Then
            Save()
            main.DisplayTime()
        End If

        ' The breaks flag is written for the selected class even when the durations were only
        ' held, so this flag never waits for the timers to stop.
        If CbBreaks.Checked = True Then
            main.DtClassesStr.Rows(main.SelectedClass).Item(21) = "yes"
        Else
            main.DtClassesStr.Rows(main.SelectedClass).Item(21) = "no"
        End If
        Close()

    End Sub
    ''' <summary>
    ''' Copies every spinner into DtClassesInt and the breaks flag into DtClassesStr. It targets
    ''' either the selected class or, with CbSaveAll ticked, rows 0 to 7. It also refreshes main's
    ''' timerMinutes and timerSeconds from columns 16 and 17.
    ''' </summary>
    Private Sub Save()
        If CbSaveAll.Checked = True Then
            ' Rows 0 through 7 are indexed directly, so this branch needs at least eight class
            ' rows; column 20 is not written in either branch.
            For c = 0 To 7
                main.DtClassesInt.Rows(c).Item(16) = nudMinutes.Value
                main.DtClassesInt.Rows(c).Item(17) = nudSeconds.Value
                main.DtClassesInt.Rows(c).Item(18) = nudIntMinutes.Value
                main.DtClassesInt.Rows(c).Item(19) = nudIntSeconds.Value
                main.DtClassesInt.Rows(c).Item(21) = NudBreakMinutes.Value
                main.DtClassesInt.Rows(c).Item(22) = NudBreakSeconds.Value
                main.DtClassesInt.Rows(c).Item(23) = NudCleanUpMinutes.Value
                main.DtClassesInt.Rows(c).Item(24) = NudCleanUpSeconds.Value
                main.DtClassesInt.Rows(c).Item(25) = NudChallengeMinutes.Value
                main.DtClassesInt.Rows(c).Item(26) = NudChallengeSeconds.Value
                main.DtClassesInt.Rows(c).Item(48) = NudPrepMinutes.Value
                main.DtClassesInt.Rows(c).Item(49) = NudPrepSeconds.Value
                ' Reassigned on every pass, but since every row gets identical values, the final
                ' result equals the form's current minutes and seconds.
                main.timerMinutes = main.DtClassesInt.Rows(c).Item(16)
                main.timerSeconds = main.DtClassesInt.Rows(c).Item(17)
                If CbBreaks.Checked = True Then
                    main.DtClassesStr.Rows(c).Item(21) = "yes"
                Else
                    main.DtClassesStr.Rows(c).Item(21) = "no"
                End If
            Next
        Else
            ' Same column mapping as the loop, applied only to the row at main.SelectedClass.
            main.DtClassesInt.Rows(main.SelectedClass).Item(16) = nudMinutes.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(17) = nudSeconds.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(18) = nudIntMinutes.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(19) = nudIntSeconds.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(21) = NudBreakMinutes.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(22) = NudBreakSeconds.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(23) = NudCleanUpMinutes.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(24) = NudCleanUpSeconds.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(25) = NudChallengeMinutes.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(26) = NudChallengeSeconds.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(48) = NudPrepMinutes.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(49) = NudPrepSeconds.Value
            main.timerMinutes = main.DtClassesInt.Rows(main.SelectedClass).Item(16)
            main.timerSeconds = main.DtClassesInt.Rows(main.SelectedClass).Item(17)
            If CbBreaks.Checked = True Then
                main.DtClassesStr.Rows(main.SelectedClass).Item(21) = "yes"
            Else
                main.DtClassesStr.Rows(main.SelectedClass).Item(21) = "no"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the spinners from the selected class, lays out the controls, then centres the dialog
    ''' on main and keeps it above other windows.
    ''' </summary>
    Private Sub TimerSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Columns map to spinners as 16/17 all-purpose, 18/19 interval, 21/22 break, 23/24
        ' clean-up, 25/26 challenge, 48/49 prep; NumericUpDown throws ArgumentOutOfRangeException
        ' if a stored value lies outside its Minimum and Maximum.
        nudMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(16)
        nudSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(17)
        nudIntMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(18)
        nudIntSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(19)
        NudBreakMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(21)
        NudBreakSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(22)
        NudCleanUpMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(23)
        NudCleanUpSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(24)
        NudChallengeMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(25)
        NudChallengeSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(26)
        NudPrepMinutes.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(48)
        NudPrepSeconds.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(49)
        ' Only "yes" in any letter case ticks the box; any other value leaves CbBreaks at its
        ' designer state rather than clearing it.
        If main.DtClassesStr.Rows(main.SelectedClass).Item(21) = "yes" Then
            CbBreaks.Checked = True
        End If
        ' Save-to-all starts unticked on every open, so overwriting all classes needs a fresh
        ' choice each time.
        CbSaveAll.Checked = False

        RelativeSizing()

        ' Centres on main's stored bounds: formX 100, formw 800 and Width 300 give X = 100 + 400 -
        ' 150 = 350; the Double result converts to Integer implicitly.
        Location = New Point(
            main.formX + main.formw / 2 - Width / 2,
            main.formy + main.formh / 2 - Height / 2)
        TopMost = True
    End Sub


    ''' <summary>
    ''' Scales fonts, then positions six panels and the bottom controls, all derived from the
    ''' selected class's column 12.
    ''' </summary>
    Private Sub RelativeSizing()
        ' With column 12 at 20, the 0.5 factors give 10 and intxy gives 8; with 25, 12.5 converts
        ' to the even 12. A value of 1 or less yields 0, which the Font constructor rejects with
        ' an exception.
        Dim intx2 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim intx As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim inty As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim Cbxy As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim intxy As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4

        ' Fonts are set before any positioning because the layout below reads each control's
        ' current Width and Height.
        lblIntMinutes.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        lblIntSeconds.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblInterval.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        lblMinutes1.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        lblSeconds1.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblAllPurpose.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblBreakMinutes.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblBreakSeconds.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblBreak.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblChallengeMinutes.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblChallengeSeconds.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblChallenge.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblCleanUpMinutes.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblCleanUpSeconds.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblClean.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblPrep.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblPrepMinutes.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        LblPrepSeconds.Font = New Font("Microsoft Sans Serif", intx, FontStyle.Regular)
        CbBreaks.Font = New Font("Microsoft Sans Serif", Cbxy, FontStyle.Regular)
        CbSaveAll.Font = New Font("Microsoft Sans Serif", Cbxy, FontStyle.Regular)

        BtnOk.Font = New Font("Microsoft Sans Serif", intx2, FontStyle.Regular)
        nudIntMinutes.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        lblIntSeconds.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        lblMinutes1.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        lblSeconds1.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblBreakMinutes.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblBreakSeconds.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblChallengeMinutes.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblChallengeSeconds.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblCleanUpMinutes.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblCleanUpSeconds.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblPrepMinutes.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)
        LblPrepSeconds.Font = New Font("Microsoft Sans Serif", inty, FontStyle.Regular)

        ' Each panel holds a minutes spinner above a seconds spinner, unit labels to their right,
        ' and a title label in a third column. PanPrep is laid out first, and every other panel
        ' copies its size.
        PanPrep.Location = New Point(0, 0)
        NudPrepMinutes.Location = New Point(CInt(intxy), CInt(intxy))
        ' The unit label sits one gap right of the spinner and is vertically centred on it by
        ' adding half the height difference to the spinner's Y.
        LblPrepMinutes.Location = New Point(NudPrepMinutes.Location.X + NudPrepMinutes.Width + CInt(intxy), NudPrepMinutes.Location.Y + NudPrepMinutes.Height / 2 - LblPrepMinutes.Height / 2)
        NudPrepSeconds.Location = New Point(CInt(intxy), NudPrepMinutes.Location.X + NudPrepMinutes.Height + CInt(intxy))
        LblPrepSeconds.Location = New Point(LblPrepMinutes.Location.X, NudPrepSeconds.Location.Y + NudPrepSeconds.Height / 2 - LblPrepSeconds.Height / 2)
        ' Width covers spinner, unit label, title label and four gaps. Height covers two spinner
        ' rows and three gaps; for example, 20-pixel spinners and intxy 8 give 40 + 24 = 64.
        PanPrep.Size = New Size(NudPrepMinutes.Width + lblSeconds1.Width + LblClean.Width + intxy * 4, NudPrepMinutes.Height * 2 + intxy * 3)
        ' The title column starts past the spinner, unit label and two gaps; later panels reuse
        ' this X so every title lines up.
        LblPrep.Location = New Point(NudPrepMinutes.Width + lblSeconds1.Width + intxy * 2, (PanPrep.Height / 2 - LblPrep.Height / 2))

        ' Panels stack top to bottom as prep, all-purpose, interval, challenge, break, clean-up,
        ' each placed at the previous panel's bottom edge.
        PanAllPurpose.Location = New Point(0, PanPrep.Height)
        PanAllPurpose.Size = PanPrep.Size
        nudMinutes.Location = New Point(CInt(intxy), CInt(intxy))
        lblMinutes1.Location = New Point(nudMinutes.Location.X + nudMinutes.Width + CInt(intxy), nudMinutes.Location.Y + nudMinutes.Height / 2 - lblMinutes1.Height / 2)
        nudSeconds.Location = New Point(CInt(intxy), nudMinutes.Location.Y + nudMinutes.Height + CInt(intxy))
        lblSeconds1.Location = New Point(nudSeconds.Location.X + nudSeconds.Width + CInt(intxy), nudSeconds.Location.Y + nudSeconds.Height / 2 - lblSeconds1.Height / 2)
        LblAllPurpose.Location = New Point(LblPrep.Location.X, (PanAllPurpose.Height / 2 - LblAllPurpose.Height / 2))

        PanInterval.Location = New Point(0, PanAllPurpose.Location.Y + PanAllPurpose.Height)
        PanInterval.Size = PanPrep.Size
        nudIntMinutes.Location = New Point(CInt(intxy), CInt(intxy))
        lblIntMinutes.Location = New Point(nudIntMinutes.Location.X + nudIntMinutes.Width + CInt(intxy), nudIntMinutes.Location.Y + nudIntMinutes.Height / 2 - lblIntMinutes.Height / 2)
        nudIntSeconds.Location = New Point(CInt(intxy), nudIntMinutes.Location.Y + nudMinutes.Height + CInt(intxy))
        lblIntSeconds.Location = New Point(nudIntSeconds.Location.X + nudIntSeconds.Width + CInt(intxy), nudIntSeconds.Location.Y + nudIntSeconds.Height / 2 - lblIntSeconds.Height / 2)
        LblInterval.Location = New Point(LblPrep.Location.X, (PanInterval.Height / 2 - LblInterval.Height / 2))

        PanChallenge.Location = New Point(0, PanInterval.Location.Y + PanInterval.Height)
        PanChallenge.Size = PanPrep.Size
        NudChallengeMinutes.Location = New Point(CInt(intxy), CInt(intxy))
        LblChallengeMinutes.Location = New Point(NudChallengeMinutes.Location.X + NudChallengeMinutes.Width + CInt(intxy), NudChallengeMinutes.Location.Y + NudChallengeMinutes.Height / 2 - LblChallengeMinutes.Height / 2)
        NudChallengeSeconds.Location = New Point(CInt(intxy), NudChallengeMinutes.Location.Y + NudChallengeMinutes.Height + CInt(intxy))
        LblChallengeSeconds.Location = New Point(NudChallengeSeconds.Location.X + NudChallengeSeconds.Width + CInt(intxy), NudChallengeSeconds.Location.Y + NudChallengeSeconds.Height / 2 - LblChallengeSeconds.Height / 2)
        LblChallenge.Location = New Point(LblPrep.Location.X, (PanInterval.Height / 2 - LblChallenge.Height / 2))

        PanBreak.Location = New Point(0, PanChallenge.Location.Y + PanChallenge.Height)
        PanBreak.Size = PanPrep.Size
        NudBreakMinutes.Location = New Point(CInt(intxy), CInt(intxy))
        LblBreakMinutes.Location = New Point(NudBreakMinutes.Location.X + NudBreakMinutes.Width + CInt(intxy), NudBreakMinutes.Location.Y + NudBreakMinutes.Height / 2 - LblBreakMinutes.Height / 2)
        NudBreakSeconds.Location = New Point(CInt(intxy), NudBreakMinutes.Location.Y + NudBreakMinutes.Height + CInt(intxy))
        LblBreakSeconds.Location = New Point(NudBreakSeconds.Location.X + NudBreakSeconds.Width + CInt(intxy), NudBreakSeconds.Location.Y + NudBreakSeconds.Height / 2 - LblBreakSeconds.Height / 2)
        ' Title and checkbox are centred as a pair, so the title rises by half the checkbox height
        ' and the box sits directly beneath it.
        LblBreak.Location = New Point(LblPrep.Location.X, (PanInterval.Height / 2 - (LblBreak.Height + CbBreaks.Height) / 2))
        CbBreaks.Location = New Point(LblBreak.Location.X, LblBreak.Location.Y + LblBreak.Height)

        PanClean.Location = New Point(0, PanBreak.Location.Y + PanBreak.Height)
        PanClean.Size = PanPrep.Size
        NudCleanUpMinutes.Location = New Point(CInt(intxy), CInt(intxy))
        LblCleanUpMinutes.Location = New Point(NudCleanUpMinutes.Location.X + NudCleanUpMinutes.Width + CInt(intxy), NudCleanUpMinutes.Location.Y + NudCleanUpMinutes.Height / 2 - LblCleanUpMinutes.Height / 2)
        NudCleanUpSeconds.Location = New Point(CInt(intxy), nudIntMinutes.Location.Y + nudMinutes.Height + CInt(intxy))
        LblCleanUpSeconds.Location = New Point(NudCleanUpSeconds.Location.X + NudCleanUpSeconds.Width + CInt(intxy), NudCleanUpSeconds.Location.Y + NudCleanUpSeconds.Height / 2 - LblCleanUpSeconds.Height / 2)
        LblClean.Location = New Point(LblPrep.Location.X, (PanInterval.Height / 2 - LblClean.Height / 2))

        ' The button measures 10 by 3 font units: intx2 of 10 gives 100 by 30 pixels.
        BtnOk.Size = New Size(CInt(intx2) * 10, CInt(intx2) * 3)
        ' The button is right-aligned with the panels' right edge and placed one gap below the
        ' clean-up panel, the last in the stack.
        BtnOk.Location = New Point(PanClean.Width - BtnOk.Width, PanClean.Location.Y + PanClean.Height + CInt(intxy))

        ' Save-to-all sits one gap left of the button, vertically centred on it, so it must be
        ' placed after the button.
        CbSaveAll.Location = New Point(BtnOk.Location.X - CbSaveAll.Width - CInt(intxy), BtnOk.Location.Y + BtnOk.Height / 2 - CbSaveAll.Height / 2)

    End Sub
End Class
