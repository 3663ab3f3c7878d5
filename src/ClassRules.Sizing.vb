' Lays out every control on the rules form from one number, column 12 of the selected class's row
' in main.DtClassesInt. RelativeSizing turns that number into font sizes and a padding unit, then
' stacks panels down the left side (exit, cell, food, talk, other, break, exit restrictions) and
' places the right side (description, rule text, consequences, borders, options, buttons) against
' the left side's measured widths and heights. The order of the statements carries the layout:
' most positions read the Size or Location of a control set just before, and fonts are set before
' a control's height or width is read, so font-dependent sizes are current when used.
' main.SelectedClass must index an existing row when this runs.
Partial Public Class ClassRules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item(12) comes back as an Object, so each product is a Double that is rounded to the nearest
    ''' Integer on assignment, with ties going to the even number (15 * 0.5 = 7.5 gives 8, 13 * 0.5
    ''' = 6.5 gives 6). With a column value of 20: doubleSize 14, fullSize, halfSize and smallSize
    ''' 10, pad 4. A value that rounds a font size to 0 or below makes New Font throw an
    ''' ArgumentException.
    ''' </summary>
    Private Sub RelativeSizing()
        ' Used for the bold headings, and three times it is the side of every square icon, so it
        ' sets the scale of most of the form.
        Dim doubleSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.7
        Dim fullSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        ' fullSize, halfSize and smallSize all come out equal, so changing one factor only alters
        ' the controls that use that particular variable.
        Dim halfSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim smallSize As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        ' The single gap unit used between controls and along panel edges throughout the method.
        Dim pad As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2
        LblTitle.Location = New Point(pad, pad)                                                 'These are loose assumptions based on DT_CLASSES Column 12
        LblTitle.Font = New Font("Microsoft Sans Serif", doubleSize, FontStyle.Bold)
        ' Reads LblTitle's height after its font has been set just above, so the first panel
        ' clears the enlarged title.
        PanExit.Location = New Point(0, LblTitle.Location.Y + LblTitle.Height + pad)
        ' Every later icon copies this size, so the icon size is changed here only; with
        ' doubleSize 14 it is 42 by 42.
        PicExitRed.Size = New Size(doubleSize * 3, doubleSize * 3)
        PicExitYellow.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicExitGreen.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        ' Child positions are relative to their panel, so each panel's first icon sits at (pad,
        ' pad).
        PicExitRed.Location = New Point(pad, pad)
        PicExitYellow.Location = New Point(PicExitRed.Location.X + PicExitRed.Width + pad, PicExitRed.Location.Y)
        PicExitGreen.Location = New Point(PicExitYellow.Location.X + PicExitYellow.Width + pad, PicExitRed.Location.Y)
        ' Three icons with a pad before, between and after them: 3 * 42 + 4 * 4 = 142 wide and 42
        ' + 2 * 4 = 50 tall.
        PanExit.Size = New Size(pad * 4 + PicExitRed.Width * 3, PicExitRed.Height + pad * 2)
        PanCell.Location = New Point(0, PanExit.Location.Y + PanExit.Height)
        PicCellRed.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicCellYellow.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicCellGreen.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicCellRed.Location = New Point(pad, pad)
        PicCellYellow.Location = New Point(PicCellRed.Location.X + PicCellRed.Width + pad, PicCellRed.Location.Y)
        PicCellGreen.Location = New Point(PicCellYellow.Location.X + PicCellYellow.Width + pad, PicCellRed.Location.Y)
        ' The cell and food panels hold the same three-icon row, so they take PanExit's size
        ' rather than computing their own.
        PanCell.Size = New Size(PanExit.Width, PanExit.Height)
        PanFood.Location = New Point(0, PanCell.Location.Y + PanCell.Height)
        PicFoodRed.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicFoodYellow.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicFoodGreen.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicFoodRed.Location = New Point(pad, pad)
        PicFoodYellow.Location = New Point(PicFoodRed.Location.X + PicFoodRed.Width + pad, PicFoodRed.Location.Y)
        PicFoodGreen.Location = New Point(PicFoodYellow.Location.X + PicFoodYellow.Width + pad, PicFoodRed.Location.Y)
        PanFood.Size = New Size(PanExit.Width, PanExit.Height)
        PanTalk.Location = New Point(0, PanFood.Location.Y + PanFood.Height)
        PicTalkingRed.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicTalking1.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicTalkingG.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicTalkingOk.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicTalkingRed.Location = New Point(pad, pad)
        PicTalking1.Location = New Point(PicTalkingRed.Location.X + PicTalkingRed.Width + pad, PicTalkingRed.Location.Y)
        PicTalkingG.Location = New Point(PicTalking1.Location.X + PicTalking1.Width + pad, PicTalkingRed.Location.Y)
        PicTalkingOk.Location = New Point(PicTalkingG.Location.X + PicTalkingG.Width + pad, PicTalkingRed.Location.Y)
        ' PanTalk holds four icons, so it is one icon plus one pad wider than PanExit: 142 + 42 +
        ' 4 = 188.
        PanTalk.Size = New Size(PanExit.Width + PicExitRed.Width + pad, PanExit.Height)
        ' Because PanTalk sits at X 0, its width is also its right edge, so PanPrepClean starts
        ' flush against it on the same row.
        PanPrepClean.Location = New Point(PanTalk.Width, PanTalk.Location.Y)
        PicPrepared.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicCleanUp.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicPrepared.Location = New Point(pad, pad)
        PicCleanUp.Location = New Point(PicPrepared.Location.X + PicPrepared.Width + pad, pad)
        ' Two icons with three pads: 2 * 42 + 3 * 4 = 96 wide, matching PanTalk's height.
        PanPrepClean.Size = New Size(PicExitRed.Width * 2 + pad * 3, PanTalk.Height)
        PanOther.Location = New Point(0, PanTalk.Location.Y + PanTalk.Height)
        ' A provisional height of five icons; it is replaced further down once the custom text
        ' boxes have been stacked.
        PanOther.Size = New Size(PanTalk.Width + PanPrepClean.Width, PicExitRed.Height * 5)
        PicOther.Size = New Size(PicExitRed.Width * 3 + pad * 2, PicExitRed.Height)
        PicOther.Location = New Point(pad, pad)
        ' Takes the X of the fourth talk icon, so the gold star panel lines up with that icon
        ' column.
        PanGoldStar.Location = New Point(PicTalkingOk.Location.X, PicOther.Location.Y)
        PanGoldStar.Size = New Size(PicOther.Width + pad, PicOther.Height)
        PicTardy.Size = PicExitRed.Size
        ' PicGoldStar sits flush at the panel's right edge and PicTardy one icon plus one pad
        ' further left, so a gap of pad separates them.
        PicTardy.Location = New Point(PanGoldStar.Width - PicTardy.Width * 2 - pad, 0)
        PicGoldStar.Size = PicExitRed.Size
        PicGoldStar.Location = New Point(PanGoldStar.Width - PicGoldStar.Width, 0)
        TxtCustom0.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtCustom1.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtCustom2.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtCustom3.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtCustom4.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        ' Width fills PanOther less a pad on each side; the heights are read after the new fonts,
        ' and all five use TxtCustom0's height.
        TxtCustom0.Size = New Size(PanOther.Width - pad * 2, TxtCustom0.Height)
        TxtCustom1.Size = New Size(PanOther.Width - pad * 2, TxtCustom0.Height)
        TxtCustom2.Size = New Size(PanOther.Width - pad * 2, TxtCustom0.Height)
        TxtCustom3.Size = New Size(PanOther.Width - pad * 2, TxtCustom0.Height)
        TxtCustom4.Size = New Size(PanOther.Width - pad * 2, TxtCustom0.Height)
        ' The first text box starts one pad below PanGoldStar and each following box steps down by
        ' its predecessor's height plus pad.
        TxtCustom0.Location = New Point(pad, PanGoldStar.Location.Y + PanGoldStar.Height + pad)
        TxtCustom1.Location = New Point(pad, TxtCustom0.Location.Y + TxtCustom0.Height + pad)
        TxtCustom2.Location = New Point(pad, TxtCustom1.Location.Y + TxtCustom1.Height + pad)
        TxtCustom3.Location = New Point(pad, TxtCustom2.Location.Y + TxtCustom2.Height + pad)
        TxtCustom4.Location = New Point(pad, TxtCustom3.Location.Y + TxtCustom3.Height + pad)
        ' Recomputes PanOther's height so it encloses the last text box plus one pad, overriding
        ' the provisional five-icon height.
        PanOther.Size = New Size(PanTalk.Width + PanPrepClean.Width, TxtCustom4.Location.Y + TxtCustom4.Height + pad)
        PanBreak.Location = New Point(0, PanOther.Location.Y + PanOther.Height)
        LblBreakIcons.Font = New Font("Microsoft Sans Serif", doubleSize, FontStyle.Bold)
        ' Centres the label on the icon row: with icons 42 tall and a label 26 tall, (42 - 26) / 2
        ' + 4 = 12.
        LblBreakIcons.Location = New Point(pad, (PicExitRed.Height - LblBreakIcons.Height) / 2 + pad)
        PicExitBreak.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicCellBreak.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicFoodBreak.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicTalkBreak.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        ' Starts at the X of the third talk icon, so the four break icons follow the icon columns
        ' of the panels above.
        PicExitBreak.Location = New Point(PicTalkingG.Location.X, pad)
        PicCellBreak.Location = New Point(PicExitBreak.Location.X + PicExitBreak.Width + pad, PicExitBreak.Location.Y)
        PicFoodBreak.Location = New Point(PicCellBreak.Location.X + PicCellBreak.Width + pad, PicExitBreak.Location.Y)
        PicTalkBreak.Location = New Point(PicFoodBreak.Location.X + PicFoodBreak.Width + pad, PicExitBreak.Location.Y)
        CbPrepClean.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        CbPrepClean.Location = New Point(pad, PicTalkBreak.Location.Y + PicTalkBreak.Height + pad)
        ' Same width as PanOther; height ends one pad below the prepare and clean check box.
        PanBreak.Size = New Size(PanOther.Width, CbPrepClean.Location.Y + CbPrepClean.Height + pad)
        PanExitRestrictions.Location = New Point(0, PanBreak.Location.Y + PanBreak.Height)
        PicExitRestrictions.Size = New Size(PicExitRed.Width, PicExitRed.Height)
        PicExitRestrictions.Location = New Point(pad, pad)
        LblDoNotLeave.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        LblDoNotLeave.Location = New Point(PicExitRestrictions.Width + pad * 2, PicExitRestrictions.Location.Y)
        NudMinutes.Font = New Font("Microsoft Sans Serif", smallSize, FontStyle.Regular)
        ' Placed to the right of the label's measured width and centred vertically on it, so a
        ' longer label text pushes the minutes box right.
        NudMinutes.Location = New Point(LblDoNotLeave.Location.X + LblDoNotLeave.Width + pad, pad + (LblDoNotLeave.Height - NudMinutes.Height) / 2)
        CbPrompt.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        CbPrompt.Location = New Point(pad, PicExitRestrictions.Height + pad * 2)
        ' The height ends exactly at CbPrompt's bottom edge, with no pad below it.
        PanExitRestrictions.Size = New Size(PanOther.Width, PicExitRestrictions.Height + CbPrompt.Height + pad * 2)
        ' PicSelected goes right of the three-icon panels, at X equal to PanExit's width and level
        ' with PanExit, three icons tall.
        PicSelected.Size = New Size(PanExit.Width - pad, PicExitRed.Height * 3)
        PicSelected.Location = New Point(PanExit.Width, PanExit.Location.Y)
        LblPoints.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        NudPoints.Font = New Font("Microsoft Sans Serif", smallSize, FontStyle.Regular)
        ' Centres the label, a pad and NudPoints as one group under PicSelected by halving the
        ' width left over after all three.
        LblPoints.Location = New Point(PicSelected.Location.X + (PicSelected.Width - LblPoints.Width - pad - NudPoints.Width) / 2, PicSelected.Location.Y + PicSelected.Height + pad)
        NudPoints.Location = New Point(LblPoints.Location.X + LblPoints.Width + pad, (LblPoints.Height - NudPoints.Height) / 2 + LblPoints.Location.Y)
        ' PanDescription sits at the top of the form, one pad right of PicSelected.
        PanDescription.Location = New Point(PicSelected.Location.X + PicSelected.Width + pad, 0)
        LblDescription.Font = New Font("Microsoft Sans Serif", doubleSize, FontStyle.Bold)
        LblDescription.Location = New Point(pad, pad)
        TxtTitle.Font = New Font("Microsoft Sans Serif", doubleSize, FontStyle.Bold)
        TxtTitle.Location = New Point(LblDescription.Location.X + LblDescription.Width + pad, pad)
        ' A provisional size; the width is set again at the end of the method once RtbRule's width
        ' is known.
        PanDescription.Size = New Size(TxtTitle.Location.X + TxtTitle.Width + pad, TxtTitle.Height + pad * 2)
        RtbRule.Font = New Font("Microsoft Sans Serif", doubleSize, FontStyle.Regular)
        ' PanDescription is at Y 0, so its height is its bottom edge, and the rule text box starts
        ' directly below it.
        RtbRule.Location = New Point(PanDescription.Location.X, PanDescription.Height)
        RtbRule.Padding = New Padding(pad, pad, pad, pad)
        ' PanCustom starts right of PanOther on PanTalk's row; its width is 28 * doubleSize, 392
        ' with doubleSize 14.
        PanCustom.Location = New Point(PanOther.Width, PanTalk.Location.Y)
        PanCustom.Size = New Size(doubleSize * 28, PanTalk.Height * 2 + PanOther.Height)
        LblCustom.Font = New Font("Microsoft Sans Serif", doubleSize, FontStyle.Bold)
        LblCustom.Location = New Point(pad, pad)
        TxtConsequence1.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence2.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence3.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence4.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence5.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence6.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence7.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        TxtConsequence8.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        ' Each consequence box fills PanCustom less a pad on each side and keeps its own
        ' font-derived height.
        TxtConsequence1.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence2.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence3.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence4.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence5.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence6.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence7.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence8.Size = New Size(PanCustom.Width - pad * 2, TxtConsequence1.Height)
        TxtConsequence1.Location = New Point(pad, LblCustom.Height + pad * 2)
        TxtConsequence2.Location = New Point(pad, TxtConsequence1.Location.Y + TxtConsequence1.Height + pad)
        ' Each step uses TxtConsequence1's height, so all eight boxes are assumed to share that
        ' height.
        TxtConsequence3.Location = New Point(pad, TxtConsequence2.Location.Y + TxtConsequence1.Height + pad)
        TxtConsequence4.Location = New Point(pad, TxtConsequence3.Location.Y + TxtConsequence1.Height + pad)
        TxtConsequence5.Location = New Point(pad, TxtConsequence4.Location.Y + TxtConsequence1.Height + pad)
        TxtConsequence6.Location = New Point(pad, TxtConsequence5.Location.Y + TxtConsequence1.Height + pad)
        TxtConsequence7.Location = New Point(pad, TxtConsequence6.Location.Y + TxtConsequence1.Height + pad)
        TxtConsequence8.Location = New Point(pad, TxtConsequence7.Location.Y + TxtConsequence1.Height + pad)
        LblPromptInternventions.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        ' Leaves a double pad between the last consequence box and the interventions label.
        LblPromptInternventions.Location = New Point(pad, TxtConsequence8.Location.Y + TxtConsequence1.Height + pad * 2)
        NudTrigger.Font = New Font("Microsoft Sans Serif", smallSize, FontStyle.Regular)
        NudTrigger.Location = New Point(LblPromptInternventions.Width + pad * 2, LblPromptInternventions.Location.Y)
        ' Placed under PanCustom; the provisional height reaches down to the bottom of
        ' PanExitRestrictions and is replaced below.
        PanBorders.Location = New Point(PanExitRestrictions.Width, PanCustom.Location.Y + PanCustom.Height)
        PanBorders.Size = New Size(PanCustom.Width, PanExitRestrictions.Location.Y + PanExitRestrictions.Height - (PanCustom.Location.Y + PanCustom.Height))
        CbAutoBan.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        CbAutoBan.Location = New Point(pad, pad)
        LblShowBorders.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        LblShowBorders.Location = New Point(pad * 4, CbAutoBan.Location.Y + CbAutoBan.Height + pad)
        RbNever.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        RbWhenAllowed.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        RbAlways.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        ' All three radio buttons share a left edge taken from RbWhenAllowed's width,
        ' right-aligned inside PanBorders and stacked with no gaps.
        RbNever.Location = New Point(PanBorders.Width - RbWhenAllowed.Width - pad, LblShowBorders.Location.Y)
        RbWhenAllowed.Location = New Point(RbNever.Location.X, RbNever.Location.Y + RbNever.Height)
        RbAlways.Location = New Point(RbNever.Location.X, RbWhenAllowed.Location.Y + RbWhenAllowed.Height)
        ' The panel must enclose whichever ends lower, the label or the last radio button, so the
        ' larger bottom edge is kept.
        Dim largerHeight As Integer = LblShowBorders.Location.Y + LblShowBorders.Height
        If RbAlways.Location.Y + RbAlways.Height > largerHeight Then largerHeight = RbAlways.Location.Y + RbAlways.Height
        PanBorders.Size = New Size(PanCustom.Width, largerHeight + pad)
        PanOptions.Location = New Point(PanCustom.Location.X + PanCustom.Width, PanCustom.Location.Y)
        CbTeachable.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        CbAddPoint.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        CbApplyAll.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        NudAdd.Font = New Font("Microsoft Sans Serif", halfSize, FontStyle.Regular)
        CbTeachable.Location = New Point(pad, pad * 2)
        CbAddPoint.Location = New Point(pad, CbTeachable.Location.Y + CbTeachable.Height + pad * 2)
        ' NudAdd is placed inside CbAddPoint's horizontal span near its right end and raised by
        ' one pad.
        NudAdd.Location = New Point(CbAddPoint.Width - NudAdd.Width - pad, CbAddPoint.Location.Y - pad)
        NudAdd.Size = New Size(halfSize * 4, NudAdd.Height)
        CbApplyAll.Location = New Point(pad, CbAddPoint.Location.Y + CbAddPoint.Height + pad * 2)
        ' PanOptions width follows CbAddPoint's width, and its height ends one pad below
        ' CbApplyAll.
        PanOptions.Size = New Size(CbAddPoint.Width + pad * 2, CbApplyAll.Location.Y + CbApplyAll.Height + pad)
        PanExport.Location = New Point(PanOptions.Location.X, PanOptions.Location.Y + PanOptions.Height)
        ' Sized so the export panel's bottom meets PanBorders' bottom: its top is PanOptions'
        ' bottom, and it adds the rest of PanCustom's height plus PanBorders' height.
        PanExport.Size = New Size(PanOptions.Width, PanCustom.Height - PanOptions.Height + PanBorders.Height)
        BtnOk.Font = New Font("Microsoft Sans Serif", fullSize, FontStyle.Regular)
        ' With fullSize 10 each button is 100 by 30.
        BtnOk.Size = New Size(fullSize * 10, fullSize * 3)
        BtnCancel.Font = New Font("Microsoft Sans Serif", fullSize, FontStyle.Regular)
        BtnCancel.Size = BtnOk.Size
        BtnExport.Font = New Font("Microsoft Sans Serif", fullSize, FontStyle.Regular)
        ' BtnExport is half again as tall as BtnOk; 30 * 1.5 gives 45.
        BtnExport.Size = New Size(BtnOk.Width, BtnOk.Height * 1.5)
        ' Centres the button in PanExport; the halves are Doubles rounded to an Integer on the way
        ' into Point.
        BtnOk.Location = New Point(PanExport.Width / 2 - BtnOk.Width / 2, pad * 2)
        BtnCancel.Location = New Point(PanExport.Width / 2 - BtnCancel.Width / 2, BtnOk.Location.Y + BtnOk.Height + pad * 2)
        ' BtnExport and BtnCancel share a width, so reusing Cancel's X keeps it centred.
        BtnExport.Location = New Point(BtnCancel.Location.X, BtnCancel.Location.Y + BtnCancel.Height + pad * 2)
        ' Runs only now because it needs PanOptions' width; the rule box spans PanCustom plus
        ' PanOptions and reaches down to PanTalk's top.
        RtbRule.Size = New Size(PanCustom.Width + PanOptions.Width, PanTalk.Location.Y - RtbRule.Location.Y)
        TxtTitle.Size = New Size(RtbRule.Width - LblDescription.Width - pad * 2, TxtTitle.Height)
        ' Recentres the title over PanOther's final width, using the title width measured with the
        ' bold font.
        LblTitle.Location = New Point((PanOther.Width - LblTitle.Width) / 2, LblTitle.Location.Y)
        ' Widens the description panel to match RtbRule so the top band and the rule text share
        ' one right edge.
        PanDescription.Size = New Size(RtbRule.Width, TxtTitle.Height + pad * 2)
    End Sub
End Class
