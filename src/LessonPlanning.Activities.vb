' Sizes and positions the lesson-planning controls from one per-class size value, loads a lesson
' row of the selected course into them, and lets clicks cycle the per-activity status icons.
' RelativeSizing derives every font and gap from column 12 of the selected class row in
' main.DtClassesInt. It then lays controls out left to right and top to bottom, so each position
' reads sizes and locations set by earlier lines. FillBoxes picks the lesson row from column 28 of
' that class row, copies its columns into the controls, and rebuilds the activity lists last. The
' toggle handlers write new levels straight back into that same row of
' main.DtCourses(SelectedCourse). Option Compare Text makes the "=" string tests here, such as
' lessonLoaded, resized and the blank-activity check, ignore case.
Option Compare Text

Partial Class LessonPlanning
    Inherits System.Windows.Forms.Form

    Private Sub RelativeSizing()
        ' Each size is the class's size value times a factor, rounded to Integer (ties go to
        ' even). For a value of 25: MainFont 15, TinyFont 10, BtnFont 12.5 → 12, picFontsize 5.
        ' picFontsize is the gap unit used throughout the layout. The value must be large enough
        ' that TinyFont (×0.4) rounds to at least 1, because a Font of size 0 raises an exception.
        Dim MainFont As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim SmallFonts As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim TinyFont As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4
        Dim BtnFont As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim SmallBtnFonts As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim SmalllBtnFont As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim TinyBtnFonts As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim picFontsize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2
        TxtCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", MainFont, FontStyle.Regular)
        CmbUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallFonts, FontStyle.Regular)
        CmbLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallFonts, FontStyle.Regular)

        LblCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblTargets.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblDates.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblActivities.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblActTime.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblReflection.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblFlashFile.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblFlashInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblPracticeFile.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblPracticeInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)
        LblDescriptions.Font = New System.Drawing.Font("Microsoft Sans Serif", SmallBtnFonts, FontStyle.Bold)

        CbAutoCell.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyFont, FontStyle.Regular)
        CbAutoTalk.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyFont, FontStyle.Regular)
        RtbTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
        RtbDates.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
        RtbReflection.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
        RtbFlashFile.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
        RtbFlashInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
        RtbPracticeFile.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
        RtbPracticeInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)

        BtnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnRenameDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnImport.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnSaveClose.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)
        BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", BtnFont, FontStyle.Regular)


        ' The course box is 8 × MainFont wide, for example 120 px at MainFont 15. The unit and
        ' lesson combos copy that width, which is why TitleRowWidth below can count it three
        ' times.
        TxtCourse.Size = New Size(MainFont * 8, TxtCourse.Height)
        CmbUnit.Size = New Size(TxtCourse.Width, CmbUnit.Height)
        CmbLesson.Size = CmbUnit.Size
        BtnNew.Size = New Size(BtnFont * 10, CmbUnit.Height)
        BtnDelete.Size = New Size(BtnFont * 10, CmbUnit.Height)

        ' TitleRowWidth is the right edge shared by every row. It adds the title-row controls as
        ' they are sized at this point, plus ten gaps. The title row uses nine of those gaps (one
        ' margin and eight between controls), which leaves one gap after BtnDelete.
        Dim TitleRowWidth As Integer = LblCourse.Width + (TxtCourse.Width * 3) + LblUnit.Width + LblLesson.Width + BtnNew.Width + LblWarning.Width + BtnDelete.Width + (picFontsize * 10)


        ' Sizes the eight activity rows, indexes 0 to 7 of each control array. Each row holds a
        ' name combo, a minutes box, two square icons and a description box.
        For i As Integer = 0 To 7
            CbActivities(i).Font = New System.Drawing.Font("Microsoft Sans Serif", SmallFonts, FontStyle.Regular)
            ' The name combo is one gap wider than the flash-instructions label.
            CbActivities(i).Size = New Size(LblFlashInstructions.Width + (picFontsize), TxtCourse.Height)
            NudActivities(i).Font = New System.Drawing.Font("Microsoft Sans Serif", SmalllBtnFont, FontStyle.Regular)
            NudActivities(i).Size = New Size(SmalllBtnFont * 4, CbActivities(i).Height)
            ' The icons are squares as tall as the minutes box, so they match the row height.
            PicCell(i).Size = New Size(NudActivities(i).Height, NudActivities(i).Height)
            PicTalk(i).Size = PicCell(i).Size
            RtbActivities(i).Font = New System.Drawing.Font("Microsoft Sans Serif", TinyBtnFonts, FontStyle.Regular)
            ' The description width is what remains of TitleRowWidth after the combo, the minutes
            ' box, both icons and five gaps. The five gaps are the margin plus one before each
            ' control placed in the loop below, so every description box ends exactly at
            ' TitleRowWidth.
            RtbActivities(i).Size = New Size(TitleRowWidth - (PicCell(i).Width * 2) - NudActivities(i).Width - CbActivities(i).Width - (picFontsize * 5), TxtCourse.Height)
        Next

        BtnRenameDelete.Size = CbActivity0.Size

        ' The bottom buttons are 2.5 × BtnFont high, rounded by CInt. At BtnFont 12 that gives 30
        ' px.
        BtnImport.Size = New Size(BtnFont * 12, CInt(BtnFont * 2.5))
        BtnExport.Size = New Size(BtnFont * 12, CInt(BtnFont * 2.5))
        BtnSave.Size = New Size(BtnFont * 6, CInt(BtnFont * 2.5))
        BtnSaveClose.Size = New Size(BtnFont * 10, CInt(BtnFont * 2.5))
        BtnCancel.Size = New Size(BtnFont * 8, CInt(BtnFont * 2.5))

        picBrowseFlash.Size = PicCell(0).Size
        picBrowseWarmups.Size = PicCell(0).Size

        RtbReflection.Size = New Size(TitleRowWidth - LblFlashInstructions.Width - (picFontsize * 3), TxtCourse.Height)
        ' The file boxes are one browse icon plus one gap narrower than the reflection box. The
        ' browse icons placed after them therefore end at the reflection box's right edge.
        RtbFlashFile.Size = New Size(RtbReflection.Width - picBrowseFlash.Width - picFontsize, RtbFlashFile.Height)
        RtbFlashInstructions.Size = RtbReflection.Size
        RtbPracticeFile.Size = RtbFlashFile.Size
        RtbPracticeInstructions.Size = RtbFlashInstructions.Size

        'Location Sizing Re-write

        PanSwitch.Location = New Point(0, 0)
        ' Vertically centres the label on the course box: gap + half the box height − half the
        ' label height. For example, a gap of 5, a box 26 high and a label 20 high give 5 + 13 −
        ' 10 = 8.
        LblCourse.Location = New Point(picFontsize, CInt(picFontsize + (TxtCourse.Height / 2) - (LblCourse.Height / 2)))
        ' Each title-row control starts one gap after the previous control's right edge. The order
        ' of these lines must be kept, because each one reads the Location set just above it.
        TxtCourse.Location = New Point(LblCourse.Location.X + LblCourse.Width + picFontsize, picFontsize)
        LblUnit.Location = New Point(TxtCourse.Location.X + TxtCourse.Width + picFontsize, LblCourse.Location.Y)
        CmbUnit.Location = New Point(LblUnit.Location.X + LblUnit.Width + picFontsize, TxtCourse.Location.Y)
        LblLesson.Location = New Point(CmbUnit.Location.X + CmbUnit.Width + picFontsize, LblCourse.Location.Y)
        CmbLesson.Location = New Point(LblLesson.Location.X + LblLesson.Width + picFontsize, CmbUnit.Location.Y)
        BtnNew.Location = New Point(CmbLesson.Location.X + CmbLesson.Width + picFontsize, CmbLesson.Location.Y)

        ' The warning label is centred vertically on BtnNew, the same way the course label is
        ' centred on its box.
        LblWarning.Location = New Point(BtnNew.Location.X + BtnNew.Width + picFontsize, CInt(BtnNew.Location.Y + (BtnNew.Height / 2) - (LblWarning.Height / 2)))
        BtnDelete.Location = New Point(LblWarning.Location.X + LblWarning.Width + picFontsize, BtnNew.Location.Y)

        ' The panel spans the full TitleRowWidth and is four gaps taller than a title label.
        PanSwitch.Size = New Size(TitleRowWidth, LblUnit.Height + (picFontsize * 4))

        ' The targets box fills the row after its label and two gaps. It is sized before
        ' LblTargets is placed because the label's Y centring reads RtbTarget.Height.
        RtbTarget.Size = New Size(TitleRowWidth - LblTargets.Width - (picFontsize * 2), TxtCourse.Height)
        RtbDates.Size = RtbTarget.Size
        LblTargets.Location = New Point(picFontsize, CInt(CmbUnit.Location.Y + CmbUnit.Height + picFontsize + (RtbTarget.Height / 2) - (LblTargets.Height / 2)))
        RtbTarget.Location = New Point(LblTargets.Location.X + LblTargets.Width + picFontsize, CmbUnit.Location.Y + CmbUnit.Height + picFontsize)
        ' The dates label is right-aligned to end one gap before the dates box, rather than
        ' starting at the left margin.
        LblDates.Location = New Point(RtbTarget.Location.X - LblDates.Width - picFontsize, CInt(RtbTarget.Location.Y + RtbTarget.Height + picFontsize + (RtbDates.Height / 2) - (LblDates.Height / 2)))
        RtbDates.Location = New Point(RtbTarget.Location.X, RtbTarget.Location.Y + RtbTarget.Height + picFontsize)

        ' Centres the column headings over the first activity combo and the first minutes box.
        LblActivities.Location = New Point(CInt(picFontsize + (CbActivity0.Width / 2) - (LblActivities.Width / 2)), RtbDates.Location.Y + RtbDates.Height + picFontsize)
        LblActTime.Location = New Point(CInt(picFontsize + CbActivity0.Width + picFontsize + (NudAct0.Width / 2) - (LblActTime.Width / 2)), LblActivities.Location.Y)
        ' Cb width + Nud width + three gaps equals the X of the first PicCell (margin, combo, gap,
        ' minutes, gap). When CbActivity0 and NudAct0 have the first row's sizes, the auto
        ' checkboxes sit over the icon columns.
        CbAutoCell.Location = New Point(CbActivity0.Width + NudAct0.Width + (picFontsize * 3), LblActTime.Location.Y)
        CbAutoTalk.Location = New Point(CbAutoCell.Location.X + CbAutoCell.Width + picFontsize, CbAutoCell.Location.Y)
        ' The descriptions heading is right-aligned one gap inside TitleRowWidth.
        LblDescriptions.Location = New Point(TitleRowWidth - LblDescriptions.Width - picFontsize, LblActivities.Location.Y)

        ' The first activity row starts one gap below the checkboxes. Its controls are chained
        ' left to right with one-gap spacing.
        CbActivities(0).Location = New Point(picFontsize, CbAutoCell.Location.Y + CbAutoCell.Height + picFontsize)
        NudActivities(0).Location = New Point(picFontsize + CbActivities(0).Width + picFontsize, CbActivities(0).Location.Y)
        PicCell(0).Location = New Point(NudActivities(0).Location.X + NudActivities(0).Width + picFontsize, NudActivities(0).Location.Y)
        PicTalk(0).Location = New Point(PicCell(0).Location.X + PicCell(0).Width + picFontsize, PicCell(0).Location.Y)
        RtbActivities(0).Location = New Point(PicTalk(0).Location.X + PicTalk(0).Width + picFontsize, CbActivities(0).Location.Y)

        ' Each later row is stacked one gap below the row before it. This loop must run after row
        ' 0 is placed.
        For i As Integer = 1 To 7
            CbActivities(i).Location = New Point(picFontsize, CbActivities(i - 1).Location.Y + CbActivities(i - 1).Height + picFontsize)
            NudActivities(i).Location = New Point(picFontsize + CbActivities(i).Width + picFontsize, CbActivities(i).Location.Y)
            PicCell(i).Location = New Point(NudActivities(i).Location.X + NudActivities(i).Width + picFontsize, NudActivities(i).Location.Y)
            PicTalk(i).Location = New Point(PicCell(i).Location.X + PicCell(i).Width + picFontsize, PicCell(i).Location.Y)
            RtbActivities(i).Location = New Point(PicTalk(i).Location.X + PicTalk(i).Width + picFontsize, CbActivities(i).Location.Y)
        Next

        ' The reflection block starts below the last activity row and aligns its left edge with
        ' NudAct7. Its labels are right-aligned one gap before the boxes and vertically centred on
        ' them.
        RtbReflection.Location = New Point(NudAct7.Location.X, CbActivity7.Location.Y + CbActivity7.Height + picFontsize)
        LblReflection.Location = New Point(RtbReflection.Location.X - LblReflection.Width - picFontsize, CInt(RtbReflection.Location.Y + (RtbReflection.Height / 2) - (LblReflection.Height / 2)))
        RtbFlashFile.Location = New Point(RtbReflection.Location.X, RtbReflection.Location.Y + RtbReflection.Height + picFontsize)
        picBrowseFlash.Location = New Point(RtbFlashFile.Location.X + RtbFlashFile.Width + picFontsize, RtbFlashFile.Location.Y)
        LblFlashFile.Location = New Point(RtbFlashFile.Location.X - LblFlashFile.Width - picFontsize, CInt(RtbFlashFile.Location.Y + (RtbFlashFile.Height / 2) - (LblFlashFile.Height / 2)))

        RtbFlashInstructions.Location = New Point(RtbFlashFile.Location.X, RtbFlashFile.Location.Y + RtbFlashFile.Height + picFontsize)
        LblFlashInstructions.Location = New Point(RtbFlashInstructions.Location.X - LblFlashInstructions.Width - picFontsize, CInt(RtbFlashInstructions.Location.Y + (RtbFlashInstructions.Height / 2) - (LblFlashInstructions.Height / 2)))

        RtbPracticeFile.Location = New Point(RtbFlashInstructions.Location.X, RtbFlashInstructions.Location.Y + RtbFlashInstructions.Height + picFontsize)
        ' Reusing picBrowseFlash's X works because the two file boxes have the same width.
        picBrowseWarmups.Location = New Point(picBrowseFlash.Location.X, RtbPracticeFile.Location.Y)
        LblPracticeFile.Location = New Point(RtbPracticeFile.Location.X - LblPracticeFile.Width - picFontsize, CInt(RtbPracticeFile.Location.Y + (RtbPracticeFile.Height / 2) - (LblPracticeFile.Height / 2)))
        RtbPracticeInstructions.Location = New Point(RtbPracticeFile.Location.X, RtbPracticeFile.Location.Y + RtbPracticeFile.Height + picFontsize)
        LblPracticeInstructions.Location = New Point(RtbPracticeInstructions.Location.X - LblPracticeInstructions.Width - picFontsize, CInt(RtbPracticeInstructions.Location.Y + (RtbPracticeInstructions.Height / 2) - (LblPracticeInstructions.Height / 2)))

        ' The bottom button row starts one gap below the practice-instructions box. Import and
        ' Export start at that box's left edge.
        BtnRenameDelete.Location = New Point(picFontsize, RtbPracticeInstructions.Location.Y + RtbPracticeInstructions.Height + picFontsize)
        BtnImport.Location = New Point(RtbPracticeInstructions.Location.X, BtnRenameDelete.Location.Y)
        BtnExport.Location = New Point(BtnImport.Location.X + BtnImport.Width + picFontsize, BtnImport.Location.Y)

        ' Cancel ends at TitleRowWidth. Save & Close and Save are then chained leftward, one gap
        ' apart.
        BtnCancel.Location = New Point(TitleRowWidth - BtnCancel.Width, BtnImport.Location.Y)
        BtnSaveClose.Location = New Point(BtnCancel.Location.X - BtnSaveClose.Width - picFontsize, BtnCancel.Location.Y)
        BtnSave.Location = New Point(BtnSaveClose.Location.X - BtnSave.Width - picFontsize, BtnSaveClose.Location.Y)

    End Sub

    ''' <summary>
    ''' The lesson row's columns are used as follows: 0 unit, 1 lesson, 2 targets, 3 dates, 4–11
    ''' activity names, 12–19 descriptions, 20 reflection, 21–24 flash and practice file and
    ''' instructions, 25–32 minutes, 33–40 talk levels, 41–48 cell levels, 49–50 auto flags.
    ''' SelectedCourse must already index a course table, and column 28 of the class row must be a
    ''' valid row index in it.
    ''' </summary>
    Public Sub FillBoxes()
        selectedLesson = main.DtClassesInt.Rows(main.SelectedClass).Item(28)
        TxtCourse.Text = main.DtClassesStr.Rows(main.SelectedClass).Item(1)

        ' lessonLoaded reads "no" only while the unit and lesson texts are being set, and returns
        ' to "yes" right after.
        lessonLoaded = "no"
        CmbUnit.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(0)
        CmbLesson.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(1)
        lessonLoaded = "yes"
        RtbTarget.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(2)
        RtbDates.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(3)
        For i As Integer = 0 To 7
            CbActivities(i).Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 4)
            RtbActivities(i).Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 12)
        Next
        RtbReflection.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(20)
        RtbFlashFile.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(21)
        RtbFlashInstructions.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(22)
        RtbPracticeFile.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(23)
        RtbPracticeInstructions.Text = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(24)
        ' Assigning a NumericUpDown Value outside its Minimum–Maximum raises an exception. The
        ' stored minutes must therefore fall within each box's range.
        NudAct0.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(25)
        NudAct1.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(26)
        NudAct2.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(27)
        NudAct3.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(28)
        NudAct4.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(29)
        NudAct5.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(30)
        NudAct6.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(31)
        NudAct7.Value = main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(32)
        ' Talk levels 0–3 and cell levels 0–2 each pick one icon. A stored value outside those
        ' ranges matches no test and leaves the icon already shown.
        For i As Integer = 0 To 7
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 33) = 0 Then PicTalk(i).Image = My.Resources.talkingRed
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 33) = 1 Then PicTalk(i).Image = My.Resources.talking1
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 33) = 2 Then PicTalk(i).Image = My.Resources.talkingG
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 33) = 3 Then PicTalk(i).Image = My.Resources.talkingGreen

            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 41) = 0 Then PicCell(i).Image = My.Resources.CellRed
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 41) = 1 Then PicCell(i).Image = My.Resources.CellYellow
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(i + 41) = 2 Then PicCell(i).Image = My.Resources.CellGreen

        Next
        ' Only a stored value of exactly 1 checks the box. Any other value clears it.
        If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(49) = 1 Then
            CbAutoCell.Checked = True
        Else
            CbAutoCell.Checked = False
        End If
        If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(50) = 1 Then
            CbAutoTalk.Checked = True
        Else
            CbAutoTalk.Checked = False
        End If
        ' Runs last so the activity lists are rebuilt around the texts just loaded, and those
        ' texts are kept.
        PopulateActivities()
    End Sub


    ''' <summary>
    ''' Advances activity Tpic's talk level 0 → 1 → 2 → 3 → 0 in column Tpic + 33, for example
    ''' column 35 for Tpic 2, and swaps the icon to match. Level 3, or any value outside 0–2, resets
    ''' to 0 (red). The change goes into the table row directly, with no separate save step here.
    ''' </summary>
    Private Sub TogglePics(ByVal Tpic)
        If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 0 Then
            main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 1
            PicTalk(Tpic).Image = My.Resources.talking1
        Else
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 1 Then
                main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 2
                PicTalk(Tpic).Image = My.Resources.talkingG
            Else
                If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 2 Then
                    main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 3
                    PicTalk(Tpic).Image = My.Resources.talkingGreen
                Else
                    main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Tpic + 33) = 0
                    PicTalk(Tpic).Image = My.Resources.talkingRed
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Advances activity Cpic's phone level 0 → 1 → 2 → 0 (red, yellow, green) and updates its
    ''' icon, written straight into the course table row as TogglePics does.
    ''' </summary>
    Private Sub ToggleCellPics(ByVal Cpic)
        If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Cpic + 41) = 0 Then
            main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Cpic + 41) = 1
            PicCell(Cpic).Image = My.Resources.CellYellow
        Else
            If main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Cpic + 41) = 1 Then
                main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Cpic + 41) = 2
                PicCell(Cpic).Image = My.Resources.CellGreen
            Else
                ' Level 2, or any value other than 0 or 1, goes back to 0 (red).
                main.DtCourses(SelectedCourse).Rows(selectedLesson).Item(Cpic + 41) = 0
                PicCell(Cpic).Image = My.Resources.CellRed
            End If
        End If
    End Sub
    Private Sub PicTalk_Click(sender As Object, e As EventArgs) Handles PicTalk0.Click, PicTalk1.Click, PicTalk2.Click, PicTalk3.Click, PicTalk4.Click, PicTalk5.Click, PicTalk6.Click, PicTalk7.Click
        ' Array.IndexOf gives the clicked box's position in PicTalk. That position is the activity
        ' index, and the toggle adds it to the column base.
        TogglePics(Array.IndexOf(PicTalk, sender))
    End Sub
    Private Sub PicCell_Click(sender As Object, e As EventArgs) Handles PicCell0.Click, PicCell1.Click, PicCell2.Click, PicCell3.Click, PicCell4.Click, PicCell5.Click, PicCell6.Click, PicCell7.Click
        ' The same lookup in PicCell gives the activity index for the cell column.
        ToggleCellPics(Array.IndexOf(PicCell, sender))
    End Sub

    'each activity list offers the activity names used anywhere in the course; the texts stay
    Private Sub PopulateActivities()
        ' Each combo's typed text is saved before Items.Clear and restored afterwards, so
        ' rebuilding the list does not lose the current choice. Every combo receives the same
        ' list: each non-blank name from columns 4–11 of every row, in first-seen order, without
        ' repeats. For example, rows holding "Quiz","Game" and "Quiz","" give Quiz, Game.
        For i As Integer = 0 To 7
            Dim activityText As String = CbActivities(i).Text
            CbActivities(i).Items.Clear()
            For r As Integer = 0 To main.DtCourses(SelectedCourse).Rows.Count - 1
                For a As Integer = 4 To 11
                    Dim activity As String = main.DtCourses(SelectedCourse).Rows(r).Item(a)
                    If activity = "" Or CbActivities(i).Items.Contains(activity) Then Continue For
                    CbActivities(i).Items.Add(activity)
                Next
            Next
            CbActivities(i).Text = activityText
        Next
    End Sub

    'Double-Click Enlarge (descriptions) and Right-Click Enlarge (reflection); again to shrink
    Private Sub RtbActivity_DoubleClick(sender As Object, e As EventArgs) Handles RtbActivity0.DoubleClick, RtbActivity1.DoubleClick, RtbActivity2.DoubleClick, RtbActivity3.DoubleClick, RtbActivity4.DoubleClick, RtbActivity5.DoubleClick, RtbActivity6.DoubleClick, RtbActivity7.DoubleClick
        ' sender is passed on as a RichTextBox, since only the eight description boxes are wired
        ' to this handler.
        EnlargeBox(sender)
    End Sub
    Private Sub RtbReflection_MouseDown(sender As Object, e As MouseEventArgs) Handles RtbReflection.MouseDown
        ' Only the right button toggles the reflection box. Other clicks leave its size alone.
        If e.Button = MouseButtons.Right Then EnlargeBox(RtbReflection)
    End Sub
    ''' <summary>
    ''' resized is one flag shared by every box, so the next call shrinks whichever box it receives,
    ''' even if a different box was enlarged. The first call enlarges only if resized already reads
    ''' "small". Enlarging sets the height to five course-box heights, for example 26 → 130, and
    ''' BringToFront lets the box overlap the rows below it.
    ''' </summary>
    Private Sub EnlargeBox(box As RichTextBox)
        If resized = "small" Then
            box.Height = TxtCourse.Height * 5
            box.BringToFront()
            resized = "big"
        Else
            box.Height = TxtCourse.Height
            resized = "small"
        End If
    End Sub
End Class
