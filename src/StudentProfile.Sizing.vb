' Resizes and repositions the student profile form's controls from one scale value stored in
' column 12 of the class row selected in main. That value is cut into font sizes and a gap unit,
' Set1. Fonts are set first, then sizes and positions are built from those results, so the order
' of steps matters: many lines read a width or height set a few lines earlier. The controls form
' three columns of stacked panels: the picture and custom-field column on the left, the cell,
' food, exit, tardy, seating and button panels in the middle, and the two logs with the absence
' panel on the right. Most panels get their size last, from their lowest child's bottom edge plus
' one gap, and the next panel is placed under them.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Microsoft.VisualBasic
Partial Public Class StudentProfile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call rebuilds every Font and recomputes the layout from the current row values, so it
    ''' can run again after column 12 or column 40 changes.
    ''' </summary>
    Private Sub RelativeSizing() 'ajsute the sizing of the studetn profile depending on preferences. mostly just increases the text and pic sizes.
        ' The cell is read as an Object, and the product is stored as an Integer using VB's
        ' round-half-to-even rule: a value of 25 gives 12.5, which becomes 12, while 27 gives
        ' 13.5, which becomes 14.
        Dim ReallyBigtext As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim BigText As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim SmalText As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        'the others
        Dim Set5 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        ' Set4 is the smaller label font. With a value of 20 it is 8, while the half-sized sets
        ' are 10.
        Dim Set4 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4
        Dim Set3 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim Set2 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        ' Set1 is the gap unit used for every margin below. A value of 20 gives 4, and 22 gives
        ' 4.4, which becomes 4.
        Dim Set1 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2

        'set the font on a bunch of labels
        LblAverageExit.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        ' A Font size must be above zero or the constructor throws, so the column 12 value must
        ' keep the 0.4 and 0.5 shares above zero after rounding. A value of 1 gives 0.5, which
        ' rounds to 0.
        LblExitTime.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblBDay.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblCellBan.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblCellCount.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        Label3.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblTotalExits.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblFormat.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblName.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblNotSitBy.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblPoints.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        lblSelected.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblFoodBan.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblFoodCount.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblTardyCount.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblTotalLate.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        LblAverageLate.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)
        ' NudTardies gets the number-box size Set3 here rather than the label size.
        NudTardies.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        LblIncident.Font = New Font("Microsoft Sans Serif", Set5, FontStyle.Regular)

        'set the fon on all the smaller labels
        Label1.Font = New Font("Microsoft Sans Serif", Set4, FontStyle.Regular)
        Label2.Font = New Font("Microsoft Sans Serif", Set4, FontStyle.Regular)
        ' Label3 already got Set5 above; this later assignment wins, so it ends up at Set4 like
        ' the other small labels.
        Label3.Font = New Font("Microsoft Sans Serif", Set4, FontStyle.Regular)
        Label4.Font = New Font("Microsoft Sans Serif", Set4, FontStyle.Regular)

        'set the font on all the number boxes
        nudCellBan.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        nudCellCount.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        nudPoints.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        nudSelected.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudAbsent.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudCleanUp.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudCustom0.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudCustom1.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudCustom2.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudCustom3.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudCustom4.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudExit.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudFoodBan.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudFoodCount.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudGoldStar.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudOther.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudPrepared.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)
        NudTalk.Font = New Font("Microsoft Sans Serif", Set3, FontStyle.Regular)

        'set the font on all the text boxes
        TxtAverageExit.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        txtBDay.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        txtName.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        txtNotSitBy.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtTotalExit.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtTotalLate.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtAverageLate.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtCustom0.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtCustom1.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtCustom2.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtCustom3.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)
        TxtCustom4.Font = New Font("Microsoft Sans Serif", ReallyBigtext, FontStyle.Regular)

        'set the font on the checkboxes
        cbAbsent.Font = New Font("Microsoft Sans Serif", BigText, FontStyle.Regular)
        cbAssigned.Font = New Font("Microsoft Sans Serif", BigText, FontStyle.Regular)
        cbCellPhone.Font = New Font("Microsoft Sans Serif", BigText, FontStyle.Regular)
        CbFood.Font = New Font("Microsoft Sans Serif", BigText, FontStyle.Regular)
        CbNeverSelect.Font = New Font("Microsoft Sans Serif", BigText, FontStyle.Regular)

        'set the font on the buttons
        BtnCancel.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        BtnClear.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        btnClearSitBy.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        BtnExport.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        btnNew.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        btnOK.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        btnRemove.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)
        BtnSave.Font = New Font("Microsoft Sans Serif", SmalText, FontStyle.Regular)

        'set the size of the set number boxes 
        nudCellBan.Size = New Size(Set3 * 4, nudCellBan.Height)
        ' Every number box copies nudCellBan's Size, so only the width is scaled (Set3 * 4, e.g.
        ' 10 * 4 = 40), and the height stays whatever nudCellBan currently reports.
        nudCellCount.Size = nudCellBan.Size
        nudPoints.Size = nudCellBan.Size
        nudSelected.Size = nudCellBan.Size
        NudAbsent.Size = nudCellBan.Size
        NudCleanUp.Size = nudCellBan.Size
        NudCustom0.Size = nudCellBan.Size
        NudCustom1.Size = nudCellBan.Size
        NudCustom2.Size = nudCellBan.Size
        NudCustom3.Size = nudCellBan.Size
        NudCustom4.Size = nudCellBan.Size
        NudExit.Size = nudCellBan.Size
        NudFoodBan.Size = nudCellBan.Size
        NudFoodCount.Size = nudCellBan.Size
        NudGoldStar.Size = nudCellBan.Size
        NudOther.Size = nudCellBan.Size
        NudPrepared.Size = nudCellBan.Size
        NudTalk.Size = nudCellBan.Size
        NudTardies.Size = nudCellBan.Size

        'set the size of the pic sizes used to represents the things in the scrolly box on the left
        PicTalk.Size = New Size(nudCellBan.Width, nudCellBan.Width)
        ' The picture icons are squares whose side equals the number-box width, so they grow with
        ' Set3.
        picCellBan.Size = PicTalk.Size
        PicTardy.Size = PicTalk.Size
        ' The edit icons are half the tardy and exit icons. 40 gives 20, and an odd side such as
        ' 41 gives 20.5, which rounds to 20.
        PicEditTardy.Size = New Size(PicTardy.Width / 2, PicTardy.Height / 2)
        picStudentProfile.Size = PicTalk.Size
        PicExit.Size = PicTalk.Size
        PicEditExit.Size = New Size(PicExit.Width / 2, PicExit.Height / 2)
        PicCleanUp.Size = PicTalk.Size
        PicFood.Size = PicTalk.Size
        ' PicOther is two icons wide but only one number box tall.
        PicOther.Size = New Size(PicTalk.Width * 2, nudCellBan.Height)
        PicGoldStar.Size = PicTalk.Size
        PicPrepared.Size = PicTalk.Size

        'set the button at the top to change stuff based on the size
        btnNew.Location = New Point(0, 0)
        ' The width reads picStudentProfile before it is moved and sized below. The same width is
        ' computed again once the profile picture is placed, and that later value is the one kept.
        btnNew.Size = New Size(picStudentProfile.Location.X + picStudentProfile.Width + Set1, SmalText * 3)
        'adjust the positioning of the pic towards the left (below the buttons)
        PanPic.Location = New Point(0, btnNew.Height)
        'arrange these correctly somewhere
        PicTalk.Location = New Point(Set1, nudPoints.Height + (Set1 * 3))
        ' Each row puts its label at the icon's top-right corner. Every label takes Label1's X, so
        ' all four rows share one column.
        Label1.Location = New Point(PicTalk.Location.X + PicTalk.Width, PicTalk.Location.Y)
        ' The number box is bottom-aligned with the icon: its Y is the icon's bottom minus the
        ' box's own height.
        NudTalk.Location = New Point(Label1.Location.X, PicTalk.Location.Y + PicTalk.Height - NudTalk.Height)
        ' Each icon starts one gap below the previous icon's bottom edge.
        PicPrepared.Location = New Point(Set1, PicTalk.Location.Y + PicTalk.Height + Set1)
        Label2.Location = New Point(Label1.Location.X, PicPrepared.Location.Y)
        NudPrepared.Location = New Point(Label1.Location.X, PicPrepared.Location.Y + PicPrepared.Height - NudPrepared.Height)
        PicCleanUp.Location = New Point(Set1, PicPrepared.Location.Y + PicPrepared.Height + Set1)
        Label3.Location = New Point(Label1.Location.X, PicCleanUp.Location.Y)
        NudCleanUp.Location = New Point(Label1.Location.X, PicCleanUp.Location.Y + PicCleanUp.Height - NudCleanUp.Height)
        PicGoldStar.Location = New Point(Set1, PicCleanUp.Location.Y + PicCleanUp.Height + Set1)
        Label4.Location = New Point(Label1.Location.X, PicGoldStar.Location.Y)
        NudGoldStar.Location = New Point(Label1.Location.X, PicGoldStar.Location.Y + PicGoldStar.Height - NudGoldStar.Height)

        ' This is the height of the four icon rows plus five gaps. Icons of 40 and Set1 of 4 give
        ' 160 + 20 = 180. The profile picture starts one gap above the first icon, so it ends one
        ' gap below the gold star icon.
        Dim Whatsleft As Integer = (PicTalk.Height * 4) + (Set1 * 5)

        '=============================================================================
        'control the the big student profile thing
        '=============================================================================
        picStudentProfile.Location = New Point(NudTalk.Location.X + NudTalk.Width + Set1, PicTalk.Location.Y - Set1)
        ' Column 40 is taken as a percentage of the height for the width: a height of 180 and a
        ' value of 75 give a width of 135. The value must stay above zero for the picture to have
        ' a width.
        picStudentProfile.Size = New Size(((Whatsleft * main.DtClassesInt.Rows(main.SelectedClass).Item(40)) / 100), Whatsleft)

        nudPoints.Location = New Point(picStudentProfile.Location.X, Set1)
        ' The label sits just left of nudPoints and is vertically centered on it: half the box
        ' height minus half the label height.
        lblPoints.Location = New Point(nudPoints.Location.X - lblPoints.Width, (nudPoints.Location.Y + nudPoints.Height / 2) - (lblPoints.Height / 2))

        ' nudSelected's right edge lines up with the profile picture's right edge, on the same row
        ' as nudPoints.
        nudSelected.Location = New Point((picStudentProfile.Location.X + picStudentProfile.Width) - nudSelected.Width, nudPoints.Location.Y)
        lblSelected.Location = New Point(nudSelected.Location.X - lblSelected.Width, lblPoints.Location.Y)

        ' The name box starts one gap below the picture and takes its width, so the fields match
        ' the picture column.
        txtName.Location = New Point(picStudentProfile.Location.X, picStudentProfile.Location.Y + picStudentProfile.Height + Set1)
        txtName.Size = New Size(picStudentProfile.Width, txtName.Height)

        ' Left-side labels end one gap before their text box, so labels wider than the space to
        ' the left would overlap the icon column.
        lblName.Location = New Point(txtName.Location.X - lblName.Width - Set1, txtName.Location.Y)
        txtBDay.Location = New Point(txtName.Location.X, txtName.Location.Y + txtName.Height + Set1)
        ' The birthday box is 45% of the name width: 135 gives 60.75, which is stored as 61.
        txtBDay.Size = New Size(txtName.Width * 0.45, txtBDay.Height)


        lblBDay.Location = New Point(txtBDay.Location.X - lblBDay.Width - Set1, txtBDay.Location.Y)

        ' lblFormat's right edge meets the name box's right edge, on the birthday row.
        lblFormat.Location = New Point((txtName.Location.X + txtName.Width) - lblFormat.Width, txtBDay.Location.Y)

        'fix the panel thing's  size to cobntain everything
        PanPic.Size = New Size(picStudentProfile.Location.X + picStudentProfile.Width + Set1, lblFormat.Location.Y + txtBDay.Height + Set1)

        '=============================================================================
        'Other stuff
        '=============================================================================
        btnNew.Size = New Size(picStudentProfile.Location.X + picStudentProfile.Width + Set1, SmalText * 3)

        ' PanOther starts where PanPic ends. The left column keeps stacking downward from here.
        PanOther.Location = New Point(0, PanPic.Height + PanPic.Location.Y)
        PicOther.Location = New Point(Set1, Set1)

        ' NudOther sits two gaps right of PicOther and is vertically centered on it.
        NudOther.Location = New Point(PicOther.Location.X + PicOther.Width + Set1 * 2, PicOther.Location.Y + (PicOther.Height / 2) - (NudOther.Height / 2))

        ' The loop indexes 0 to 4, so Boxes must hold at least five controls. Each one's width
        ' leaves room for a custom number box and three gaps across the panel.
        For i As Integer = 0 To 4
            Boxes(i).Size = New Size(PanPic.Width - NudCustom0.Width - (Set1 * 3), TxtCustom0.Height)
        Next
        ' The five boxes stack one gap apart under PicOther. Each Y reads the previous box's
        ' position and height, so they must be placed in order.
        Boxes(0).Location = New Point(Set1, PicOther.Location.Y + PicOther.Height + Set1)
        Boxes(1).Location = New Point(Set1, Boxes(0).Location.Y + Boxes(0).Height + Set1)
        Boxes(2).Location = New Point(Set1, Boxes(1).Location.Y + Boxes(1).Height + Set1)
        Boxes(3).Location = New Point(Set1, Boxes(2).Location.Y + Boxes(2).Height + Set1)
        Boxes(4).Location = New Point(Set1, Boxes(3).Location.Y + Boxes(3).Height + Set1)
        ' The custom number boxes are right-aligned with the profile picture and take the row of
        ' their matching Boxes entry.
        NudCustom0.Location = New Point(picStudentProfile.Location.X + picStudentProfile.Width - NudCustom0.Width, Boxes(0).Location.Y)
        NudCustom1.Location = New Point(NudCustom0.Location.X, Boxes(1).Location.Y)
        NudCustom2.Location = New Point(NudCustom0.Location.X, Boxes(2).Location.Y)
        NudCustom3.Location = New Point(NudCustom0.Location.X, Boxes(3).Location.Y)
        NudCustom4.Location = New Point(NudCustom0.Location.X, Boxes(4).Location.Y)

        ' PanOther ends one gap below the last custom number box.
        PanOther.Size = New Size(PanPic.Width, (NudCustom4.Location.Y + NudCustom4.Height) + Set1)

        ' btnRemove sits directly under PanOther and matches its width, forming the bottom of the
        ' left column.
        btnRemove.Location = New Size(0, PanOther.Location.y + PanOther.Height)
        btnRemove.Size = New Size(PanOther.Width, btnRemove.Height)
        '' end of that mess

        '=============================================================================
        'Cell Phone shit and food shit
        '=============================================================================

        PanCell.Location = New Point(PanPic.width, 0)
        ' PanCell sits at X = PanPic.Width and Y = 0, starting the middle column. Its controls
        ' stack from one gap inside the top-left corner.
        cbCellPhone.Location = New Point(Set1, Set1)
        nudCellBan.Location = New Point(Set1, cbCellPhone.Location.Y + cbCellPhone.height + Set1)
        LblCellBan.Location = New Point(nudCellBan.Location.X + nudCellBan.Width + Set1, nudCellBan.Location.Y)

        nudCellCount.Location = New Point(Set1, nudCellBan.Location.Y + nudCellBan.Height + Set1)
        ' The X comes from nudCellBan. That matches nudCellCount's own X because both boxes share
        ' Set1 as X and have equal widths.
        lblCellCount.Location = New Point(nudCellBan.Location.X + nudCellCount.Width + Set1, nudCellCount.Location.Y)

        ' Every middle panel ends up as wide as PanPic, since each one copies the width of the
        ' panel above it.
        PanCell.Size = New Size(PanPic.Width, lblCellCount.Location.Y + lblCellCount.Height + Set1)
        ' picCellBan is right-aligned inside PanCell with a one-gap margin.
        picCellBan.Location = New Point((PanCell.Width - picCellBan.Width) - Set1, cbCellPhone.Location.Y)

        ' PanFood's Y equals PanCell's bottom edge only because PanCell sits at Y = 0.
        PanFood.Location = New Point(PanPic.Width, PanCell.Height)
        CbFood.Location = New Point(Set1, Set1)

        NudFoodBan.Location = New Point(Set1, CbFood.Location.Y + CbFood.Height + Set1)
        LblFoodBan.Location = New Point(NudFoodBan.Location.X + NudFoodBan.Width + Set1, NudFoodBan.Location.Y)

        NudFoodCount.Location = New Point(Set1, NudFoodBan.Location.Y + NudFoodBan.Height + Set1)
        LblFoodCount.Location = New Point(NudFoodCount.Location.X + NudFoodCount.Width + Set1, NudFoodCount.Location.Y)

        ' PicFood reuses picCellBan's X, so the middle column's icons line up on the right.
        PicFood.Location = New Point(picCellBan.Location.X, Set1)

        PanFood.Size = New Size(PanCell.Width, LblFoodCount.Location.Y + LblFoodCount.Height + Set1)

        PanExit.Location = New Point(PanPic.Width, PanFood.Location.Y + PanFood.Height)
        ' The first row starts two gaps down, leaving more top margin than the cell and food
        ' panels have.
        NudExit.Location = New Point(Set1, Set1 * 2)
        LblTotalExits.Location = New Point(NudExit.Location.X + NudExit.Width + Set1, NudExit.Location.Y)

        TxtTotalExit.Location = New Point(Set1, NudExit.Location.Y + NudExit.Height + Set1)
        ' Both exit time boxes copy the birthday box's size, so they follow the 45% width computed
        ' above.
        TxtTotalExit.Size = New Size(txtBDay.Size)
        LblExitTime.Location = New Point(TxtTotalExit.Location.X + TxtTotalExit.Width + Set1, TxtTotalExit.Location.Y)

        TxtAverageExit.Location = New Point(Set1, TxtTotalExit.Location.Y + TxtTotalExit.Height + Set1)
        TxtAverageExit.Size = New Size(txtBDay.Size)

        LblAverageExit.Location = New Point(TxtAverageExit.Location.X + TxtAverageExit.Width + Set1, TxtAverageExit.Location.Y)

        ' PicExit is placed from PanFood's width, which equals PanExit's width.
        PicExit.Location = New Point(PanFood.Width - PicExit.Width - Set1, Set1)
        ' The edit icon sits one gap below PicExit, and their right edges line up.
        PicEditExit.Location = New Point(PicExit.Location.X + PicExit.Width - PicEditExit.Width, PicExit.Location.Y + PicExit.Height + Set1)

        PanExit.Size = New Size(PanFood.Width, TxtAverageExit.Location.Y + TxtAverageExit.Height + Set1)

        ' The tardy panel repeats the exit panel's layout directly beneath it.
        PanTardies.Location = New Point(PanExit.Location.X, PanExit.Location.Y + PanExit.Height)
        NudTardies.Location = New Point(Set1, Set1 * 2)
        LblTardyCount.Location = New Point(NudTardies.Location.X + NudTardies.Width + Set1, NudTardies.Location.Y)


        TxtTotalLate.Location = New Point(Set1, NudTardies.Location.Y + NudTardies.Height + Set1)
        TxtTotalLate.Size = New Size(TxtTotalExit.Size)
        ' The position is taken from the matching exit text box. It lines up with TxtTotalLate
        ' only while both panels keep the same row offsets and equal number-box heights.
        LblTotalLate.Location = New Point(TxtTotalExit.Location.X + TxtTotalExit.Width + Set1, TxtTotalExit.Location.Y)


        TxtAverageLate.Location = New Point(TxtTotalLate.Location.X, TxtTotalLate.Location.Y + TxtTotalLate.Height + Set1)
        TxtAverageLate.Size = New Size(TxtTotalLate.Size)
        LblAverageLate.Location = New Point(LblTotalLate.Location.X, TxtAverageLate.Location.Y)

        ' PicTardy shares the icon column set by picCellBan.
        PicTardy.Location = New Point(picCellBan.Location.X, Set1)
        PicEditTardy.Location = New Point(PicTardy.Location.X + PicTardy.Width - PicEditTardy.Width, PicTardy.Location.Y + PicTardy.Height + Set1)

        PanTardies.Size = New Size(PanExit.Width, TxtAverageLate.Location.Y + TxtAverageLate.Height + Set1)


        '=============================================================================
        'do the zeug with the class not sitting by stuff and such
        '=============================================================================
        PanSeat.Location = New Point(PanTardies.Location.X, PanTardies.Location.Y + PanTardies.Height)
        ' The seating panel follows the tardy panel. Its label, button row and checkbox rows stack
        ' with one gap between them.
        lblNotSitBy.Location = New Point(Set1, Set1)
        btnClearSitBy.Location = New Point(Set1, lblNotSitBy.Location.Y + lblNotSitBy.Height + Set1)
        ' The clear button is six SmalText units wide and as tall as the text box beside it.
        btnClearSitBy.Size = New Size(SmalText * 6, txtNotSitBy.Height)
        txtNotSitBy.Location = New Point(btnClearSitBy.Location.X + btnClearSitBy.Width + Set1, btnClearSitBy.Location.Y)
        ' The text box fills the rest of the row: panel width minus the button and three gaps
        ' (left margin, between, right margin).
        txtNotSitBy.Size = New Size(PanExit.Width - btnClearSitBy.Width - (Set1 * 3), txtNotSitBy.Height)

        CbNeverSelect.Location = New Point(Set1, btnClearSitBy.Location.Y + btnClearSitBy.Height + Set1)
        ' cbAbsent is right-aligned on the same row as CbNeverSelect.
        cbAbsent.Location = New Point(PanExit.Width - cbAbsent.Width - Set1, CbNeverSelect.Location.Y)
        cbAssigned.Location = New Point(Set1, CbNeverSelect.Location.Y + CbNeverSelect.Height + Set1)

        PanSeat.Size = New Size(PanExit.Width, cbAssigned.Location.Y + cbAssigned.Height + Set1)

        '=============================================================================
        'ok and cancel
        '=============================================================================
        PanButtons.Location = New Point(PanSeat.Location.X, PanSeat.Location.Y + PanSeat.Height)
        ' BtnSave copies BtnClear's size as it is before BtnClear is resized in the log section
        ' below.
        BtnSave.Size = New Size(BtnClear.Size)
        ' OK is one and a half times as wide as Save. For example, a width of 60 gives 90.
        btnOK.Size = New Size(BtnSave.Width * 1.5, BtnSave.Height)
        BtnCancel.Size = New Size(BtnSave.Size)

        BtnSave.Location = New Point(Set1, Set1)
        btnOK.Location = New Point(BtnSave.Location.X + BtnSave.Width + Set1, BtnSave.Location.Y)
        BtnCancel.Location = New Point(btnOK.Location.X + btnOK.Width + Set1, BtnSave.Location.Y)

        ' The button panel is one button tall plus a gap above and below.
        PanButtons.Size = New Size(PanSeat.Width, btnOK.Height + (Set1 * 2))

        ' A positive value means the left column ends lower than the middle column's last panel; a
        ' negative value means it ends higher.
        Dim difference As Integer = (btnRemove.Location.Y + btnRemove.Height) - (PanButtons.Location.Y + PanButtons.Height) 'CAlculate how much height you're missing

        '=============================================================================
        'Log Section
        '=============================================================================
        PanLog.Location = New Point(PanCell.Location.X + PanCell.Width, 0)
        ' The log buttons are six by three SmalText units, so a SmalText of 10 gives 60 by 30.
        BtnClear.Size = New Size(SmalText * 6, SmalText * 3)
        BtnExport.Size = New Size(BtnClear.Size)
        BtnClearA.Size = New Size(BtnClear.Size)
        BtnExportA.Size = New Size(BtnClear.Size)

        ' The width is four gaps plus two buttons and the attendance label. The height stops at
        ' PanSeat's bottom, which is exactly PanButtons' top.
        PanLog.Size = New Size(Set1 + BtnClearA.Width + Set1 + LblAttendance.Width + Set1 + BtnExportA.Width + Set1, PanSeat.Location.Y + PanSeat.Height)

        BtnClear.Location = New Point(Set1, Set1)
        ' The export button is right-aligned one gap from the panel edge, level with the clear
        ' button.
        BtnExport.Location = New Point(PanLog.Width - BtnExport.Width - Set1, BtnClear.Location.Y)
        ' The incident label is centered horizontally in the panel and vertically on the clear
        ' button.
        LblIncident.Location = New Point((PanLog.Width / 2) - (LblIncident.Width / 2), (BtnClear.Location.Y + (BtnClear.Height / 2)) - LblIncident.Height / 2)

        RtbBehaviorLog.Location = New Point(Set1, BtnClear.Location.Y + BtnClear.Height + Set1)
        ' The two logs split what is left after two button rows and five gaps. A height of 500,
        ' buttons 30 tall and Set1 of 4 give (500 - 60 - 20) / 2 = 210 each.
        RtbBehaviorLog.Size = New Size(PanLog.Width - (Set1 * 2), ((PanLog.Height - (BtnClear.Height * 2) - (Set1 * 5)) / 2))

        BtnClearA.Location = New Point(Set1, RtbBehaviorLog.Location.Y + RtbBehaviorLog.Height + Set1)
        BtnExportA.Location = New Point(PanLog.Width - BtnExportA.Width - Set1, BtnClearA.Location.Y)
        LblAttendance.Location = New Point((PanLog.Width / 2) - (LblAttendance.Width / 2), (BtnClearA.Location.Y + (BtnClearA.Height / 2)) - LblAttendance.Height / 2)

        RtbAttendanceLog.Location = New Point(Set1, BtnClearA.Location.Y + BtnClearA.Height + Set1)
        ' The attendance log copies the behavior log's size, so both halves match.
        RtbAttendanceLog.Size = New Size(RtbBehaviorLog.Size)

        ' PanAbsence begins at PanLog's bottom, which equals PanButtons' top. With the same height
        ' it sits level with the button panel.
        PanAbsence.Location = New Point(PanLog.Location.X, PanLog.Location.Y + PanLog.Height)
        NudAbsent.Location = New Point(Set1, Set1)
        LblAbsences.Location = New Point(NudAbsent.Location.X + NudAbsent.Width + Set1, NudAbsent.Location.Y)
        ' The absence panel is as wide as the log panel and as tall as the button panel.
        PanAbsence.Size = New Size(PanLog.Width, PanButtons.Height)

    End Sub
End Class
