' Edits four per-class settings (columns 39, 40, 88 and 89 of the selected row in
' main.DtClassesInt) through numeric boxes and previews every change at once. On load the form
' scales its fonts and layout from column 12 and centres itself over main. It then fills the boxes
' while Loading is "yes" so the ValueChanged handlers don't write back. After that, each box
' change writes its column and calls main.PictureSetter, and the size buttons call
' main.ResizePics. Ok commits through Save and main.SaveClass, while Cancel only closes and leaves
' the live edits in the table.
Option Compare Text
Option Explicit On
Imports Microsoft.VisualBasic.FileIO
Public Class Adjustments
    Dim totalWidth As Integer
    ''' <summary>
    ''' Guard flag holding "yes" or "no"; under Option Compare Text the string tests ignore case.
    ''' </summary>
    Dim Loading As String = "yes"
    ''' <summary>
    ''' Step handed to main.ResizePics, set to +0.1 or -0.1 just before each call.
    ''' </summary>
    Dim picSizer As Double = 0
    ''' <summary>
    ''' TbTotalW is filled by CalculateTbTotal, and TotalExtraSpace is how far it falls short of
    ''' main.formw.
    ''' </summary>
    Public TotalExtraSpace, TbTotalW, FontSize As Integer
    Dim Rounded, Remainder As Integer
    ''' <summary>
    ''' Layout runs before filling so the boxes already have their final fonts. Centring example:
    ''' main at X 100 with width 800 and this form 300 wide gives X = 100 + 400 - 150 = 350.
    ''' </summary>
    Private Sub Adjustments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RelativeSizing()
        Me.Location = New System.Drawing.Point(main.Location.X + main.Width / 2 - Me.Width / 2, main.Location.Y + main.Height / 2 - Me.Height / 2)

        FillBoxes()
    End Sub
    ''' <summary>
    ''' Negative values in columns 30 and 50 are clamped to zero here, as in Redisplay. Each stored
    ''' value must lie within its NumericUpDown's Minimum and Maximum, or the assignment throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub FillBoxes()
        If main.DtClassesInt.Rows(main.SelectedClass).Item(30) < 0 Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(30) = 0
        End If
        If main.DtClassesInt.Rows(main.SelectedClass).Item(50) < 0 Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(50) = 0
        End If
        Loading = "yes"
        NudBorder.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(39)
        NudRatio.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(40)
        NudToleranceX.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(88)
        NudToleranceY.Value = main.DtClassesInt.Rows(main.SelectedClass).Item(89)
        CbApplyAll.Checked = False
        Loading = "no"
    End Sub
    ''' <summary>
    ''' Every size derives from column 12; with 20 it gives fnt4 10, fnt5 12, fnt4a 10 and fnt6 8,
    ''' and fnt6 serves as the margin between controls. CInt rounds halves to even, so a column
    ''' value of 1 makes fnt4 0, and a zero-size Font throws ArgumentException.
    ''' </summary>
    Private Sub RelativeSizing()
        Dim fnt3, fnt4, fnt5, fnt4a, fnt6 As Integer
        fnt3 = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.7)
        fnt4 = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5)
        fnt5 = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6)
        fnt4a = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5)
        fnt6 = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4)
        'fonts
        LblTestWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4, System.Drawing.FontStyle.Regular)
        LblTestWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4, System.Drawing.FontStyle.Regular)
        btnIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4, System.Drawing.FontStyle.Regular)
        btnDecrease.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4, System.Drawing.FontStyle.Regular)
        LblBorderSize.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt5, System.Drawing.FontStyle.Regular)
        NudBorder.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4a, System.Drawing.FontStyle.Regular)
        LblPicRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt5, System.Drawing.FontStyle.Regular)
        NudRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4a, System.Drawing.FontStyle.Regular)
        LblSnapGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt5, System.Drawing.FontStyle.Regular)
        LblHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt5, System.Drawing.FontStyle.Regular)
        LblVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt5, System.Drawing.FontStyle.Regular)
        NudToleranceX.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4a, System.Drawing.FontStyle.Regular)
        NudToleranceY.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4a, System.Drawing.FontStyle.Regular)

        CbApplyAll.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4a, System.Drawing.FontStyle.Regular)
        btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4, System.Drawing.FontStyle.Regular)
        BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", fnt4, System.Drawing.FontStyle.Regular)
        NudBorder.Size = New System.Drawing.Size(fnt4a * 5, LblBorderSize.Height)
        NudRatio.Size = New System.Drawing.Size(fnt4a * 4, LblBorderSize.Height)
        NudToleranceX.Size = NudRatio.Size
        NudToleranceY.Size = NudRatio.Size
        LblTitle.Location = New System.Drawing.Point(fnt6, fnt6)
        PanPictures.Location = New System.Drawing.Point(0, LblTitle.Location.Y + LblTitle.Height + fnt6)
        ' The label's width with this text and font sets the button sizes below, so the buttons
        ' grow with the font.
        LblTestWidth.Text = "Picture Size"
        btnIncrease.Size = New System.Drawing.Size(CInt(LblTestWidth.Width * 1.2), LblTestWidth.Height * 3)
        btnDecrease.Size = New System.Drawing.Size(btnIncrease.Width, btnIncrease.Height)
        btnIncrease.Location = New System.Drawing.Point(fnt6, fnt6)
        ' This X is provisional; both buttons are re-centred at the end, once the panel width is
        ' known.
        btnDecrease.Location = New System.Drawing.Point(LblPicRatio.Width + NudRatio.Width + fnt6 * 2 - btnDecrease.Width, btnIncrease.Location.Y)
        LblBorderSize.Location = New System.Drawing.Point(fnt6, btnIncrease.Location.Y + btnIncrease.Height + fnt6)
        ' NudBorder.Width cancels out, leaving LblHorizontal.Width + fnt6 * 5; e.g. 60 + 40 = 100.
        ' NudRatio is right-aligned to this box's right edge, and both tolerance boxes reuse
        ' NudRatio's X.
        NudBorder.Location = New System.Drawing.Point(LblHorizontal.Width + NudBorder.Width + fnt6 * 6 - NudBorder.Width - fnt6, LblBorderSize.Location.Y + LblBorderSize.Height / 2 - NudBorder.Height / 2)
        LblPicRatio.Location = New System.Drawing.Point(fnt6, LblBorderSize.Location.Y + LblBorderSize.Height + fnt6)
        NudRatio.Location = New System.Drawing.Point(NudBorder.Location.X + NudBorder.Width - NudRatio.Width, LblPicRatio.Location.Y + LblPicRatio.Height / 2 - NudRatio.Height / 2)

        LblSnapGrid.Location = New System.Drawing.Point(fnt6, LblPicRatio.Location.Y + LblPicRatio.Height + fnt6)
        LblHorizontal.Location = New System.Drawing.Point(fnt6 * 3, LblSnapGrid.Location.Y + LblSnapGrid.Height + fnt6)
        NudToleranceX.Location = New System.Drawing.Point(NudRatio.Location.X, LblHorizontal.Location.Y)
        LblVertical.Location = New System.Drawing.Point(fnt6 * 3, NudToleranceX.Location.Y + NudToleranceX.Height + fnt6)
        NudToleranceY.Location = New System.Drawing.Point(NudRatio.Location.X, LblVertical.Location.Y)

        ' The panel is sized from the last control's bottom-right corner, so every control above
        ' must already be placed.
        PanPictures.Size = New System.Drawing.Size(NudToleranceY.Location.X + NudToleranceY.Width + fnt6 * 3, NudToleranceY.Location.Y + NudToleranceY.Height + fnt6 * 2)

        CbApplyAll.Location = New System.Drawing.Point(fnt5, PanPictures.Location.Y + PanPictures.Height + fnt6)
        ' Ok is a square 1.1 times the checkbox height, and Cancel is 1.5 times wider than Ok.
        btnOk.Size = New System.Drawing.Size(CInt(CbApplyAll.Height * 1.1), CInt(CbApplyAll.Height * 1.1))
        btnOk.Location = New System.Drawing.Point(CbApplyAll.Location.X + CbApplyAll.Width + fnt6, CbApplyAll.Location.Y)
        BtnCancel.Size = New System.Drawing.Size(CInt(btnOk.Width * 1.5), btnOk.Height)
        BtnCancel.Location = New System.Drawing.Point(btnOk.Location.X + btnOk.Width + fnt5, btnOk.Location.Y)
        ' Needs PanPictures.Width, so this centring must follow the panel sizing.
        LblTitle.Location = New System.Drawing.Point(PanPictures.Width / 2 - LblTitle.Width / 2, fnt6)
        ' Centres the pair and the gap; with a panel 300 wide, buttons 80 wide and a gap of 8,
        ' Increase sits at 150 - 84 = 66 and Decrease at 154.
        btnIncrease.Location = New System.Drawing.Point(PanPictures.Width / 2 - (btnIncrease.Width + fnt6 + btnDecrease.Width) / 2, fnt6)
        btnDecrease.Location = New System.Drawing.Point(btnIncrease.Location.X + btnIncrease.Width + fnt6, btnIncrease.Location.Y)

    End Sub
    ''' <summary>
    ''' With CbApplyAll checked the values go to rows 0 to 7 through SaveAll; otherwise only the
    ''' selected row changes.
    ''' </summary>
    Sub Save()
        If CbApplyAll.Checked = True Then
            SaveAll()
        Else
            main.DtClassesInt.Rows(main.SelectedClass).Item(39) = NudBorder.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(40) = NudRatio.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(88) = NudToleranceX.Value
            main.DtClassesInt.Rows(main.SelectedClass).Item(89) = NudToleranceY.Value
        End If
    End Sub
    ''' <summary>
    ''' Indexes rows 0 to 7 directly, so the table needs at least eight rows or the row indexer
    ''' throws. Besides the four box values, it copies columns 0 to 4, 20 and 50 from the selected
    ''' row into every row.
    ''' </summary>
    Private Sub SaveAll()
        Dim cln As Integer
        For cln = 0 To 7
            main.DtClassesInt.Rows(cln).Item(39) = NudBorder.Value
            main.DtClassesInt.Rows(cln).Item(40) = NudRatio.Value
            main.DtClassesInt.Rows(cln).Item(88) = NudToleranceX.Value
            main.DtClassesInt.Rows(cln).Item(89) = NudToleranceY.Value
            main.DtClassesInt.Rows(cln).Item(0) = main.DtClassesInt.Rows(main.SelectedClass).Item(0)
            main.DtClassesInt.Rows(cln).Item(1) = main.DtClassesInt.Rows(main.SelectedClass).Item(1)
            main.DtClassesInt.Rows(cln).Item(2) = main.DtClassesInt.Rows(main.SelectedClass).Item(2)
            main.DtClassesInt.Rows(cln).Item(3) = main.DtClassesInt.Rows(main.SelectedClass).Item(3)
            main.DtClassesInt.Rows(cln).Item(4) = main.DtClassesInt.Rows(main.SelectedClass).Item(4)
            main.DtClassesInt.Rows(cln).Item(20) = main.DtClassesInt.Rows(main.SelectedClass).Item(20)
            main.DtClassesInt.Rows(cln).Item(50) = main.DtClassesInt.Rows(main.SelectedClass).Item(50)

        Next
    End Sub
    ''' <summary>
    ''' Measures sample strings in LblTestWidth at the given bold size and sums them. Example: label
    ''' height 20 and widths 40, 70, 50 and 90 for the four texts give 30 + 40 + 200 + 70 + 50 + 50
    ''' + 90 + 10 = 540. The label keeps the bold font and the last text afterwards.
    ''' </summary>
    Sub CalculateTbTotal(ByVal FntSize As Integer)
        LblTestWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", FntSize, System.Drawing.FontStyle.Bold)
        LblTestWidth.Text = "99/99"
        Dim BoxWidthRnk, DeadSpace As Integer
        BoxWidthRnk = LblTestWidth.Width
        DeadSpace = CInt(LblTestWidth.Height / 2)
        Dim BoxWidthClg As Integer = LblTestWidth.Height
        LblTestWidth.Text = "99:99:99"
        Dim BoxWidthTime As Integer = LblTestWidth.Width
        LblTestWidth.Text = "99:99"
        Dim BoxWidthLap As Integer = LblTestWidth.Width
        ' BoxWidthBt reuses the "99:99" width, so that width counts twice in the total.
        Dim BoxWidthBt As Integer = BoxWidthLap
        LblTestWidth.Text = "123456789"
        Dim BoxWidthBib As Integer = LblTestWidth.Width
        Dim DeadSpace2 As Integer = CInt(BoxWidthClg / 2)

        TbTotalW = DeadSpace * 3 + BoxWidthRnk + BoxWidthClg * 10 + BoxWidthTime + BoxWidthLap + BoxWidthBt + BoxWidthBib + DeadSpace2
    End Sub
    ''' <summary>
    ''' Acts only when the measured width is below main.formw; otherwise columns 30 and 50 stay as
    ''' they were.
    ''' </summary>
    Sub SpaceToFitScreen()
        CalculateTbTotal(CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12)))
        If TbTotalW < main.formw Then
            TotalExtraSpace = main.formw - TbTotalW
            ' Splits the spare width into 13 parts: formw 1000 and TbTotalW 540 leave 460, so
            ' column 30 gets 35 and column 50 gets 460 - 455 = 5.
            Rounded = CInt(Math.Floor(TotalExtraSpace / 13))
            Remainder = TotalExtraSpace - Rounded * 13
            main.DtClassesInt.Rows(main.SelectedClass).Item(30) = Rounded
            main.DtClassesInt.Rows(main.SelectedClass).Item(50) = Remainder
            Loading = "yes"
            Loading = "no"
        End If
    End Sub
    Private Sub BtnStretchShrink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StretchShrink()
    End Sub
    ''' <summary>
    ''' SpaceToFitScreen measures again from column 12, so TbTotalW ends up coming from that call.
    ''' </summary>
    Sub StretchShrink()
        FontSize = CInt(main.DtClassesInt.Rows(main.SelectedClass).Item(12))
        CalculateTbTotal(FontSize)
        SpaceToFitScreen()
    End Sub
    ''' <summary>
    ''' Writes column 39 immediately and redraws through main.PictureSetter; nothing is written
    ''' while FillBoxes is loading.
    ''' </summary>
    Private Sub NudBorder_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NudBorder.ValueChanged
        If Loading = "no" Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(39) = NudBorder.Value
            main.PictureSetter()
        End If
    End Sub
    ''' <summary>
    ''' Besides column 40, this rescales column 0 as a percentage of column 1; e.g. ratio 80 with
    ''' column 1 at 250 gives 200.
    ''' </summary>
    Private Sub NudRatio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NudRatio.ValueChanged
        If Loading = "no" Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(40) = NudRatio.Value
            ' Item 5 is the width at the original size (ResizePics scales it): the ratio of item 6.
            main.DtClassesInt.Rows(main.SelectedClass).Item(5) = (NudRatio.Value / 100) * (main.DtClassesInt.Rows(main.SelectedClass).Item(6))
            main.DtClassesInt.Rows(main.SelectedClass).Item(0) = (NudRatio.Value / 100) * (main.DtClassesInt.Rows(main.SelectedClass).Item(1))
            main.PictureSetter()
        End If
    End Sub
    ''' <summary>
    ''' Clamps columns 30 and 50 to zero before main redraws its top and bottom areas.
    ''' </summary>
    Private Sub Redisplay()
        If main.DtClassesInt.Rows(main.SelectedClass).Item(30) < 0 Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(30) = 0
        End If
        If main.DtClassesInt.Rows(main.SelectedClass).Item(50) < 0 Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(50) = 0
        End If
        main.DisplayTopStuff()
        main.DisplayBottomStuff()
    End Sub
    ''' <summary>
    ''' Each click passes one step of +0.1 to main.ResizePics; repeated clicks call it again with
    ''' the same step.
    ''' </summary>
    Private Sub BtnIncrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncrease.Click
        Me.picSizer = 0.1
        main.ResizePics(picSizer)
    End Sub

    ''' <summary>
    ''' Same live pattern as the border box, for column 88.
    ''' </summary>
    Private Sub NudToleranceX_ValueChanged(sender As Object, e As EventArgs) Handles NudToleranceX.ValueChanged
        If Loading = "no" Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(88) = NudToleranceX.Value
            main.PictureSetter()
        End If
    End Sub

    ''' <summary>
    ''' Same live pattern for column 89.
    ''' </summary>
    Private Sub NudToleranceY_ValueChanged(sender As Object, e As EventArgs) Handles NudToleranceY.ValueChanged
        If Loading = "no" Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(89) = NudToleranceY.Value
            main.PictureSetter()
        End If
    End Sub

    Private Sub BtnDecrease_Click(sender As Object, e As EventArgs) Handles btnDecrease.Click
        Me.picSizer = -0.1
        main.ResizePics(picSizer)

    End Sub

    ''' <summary>
    ''' Save must write the table before main.SaveClass runs, and PictureSetter then redraws from
    ''' the saved values before the form closes.
    ''' </summary>
    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Save()
        main.SaveClass()
        main.PictureSetter()
        Close()
    End Sub

    ''' <summary>
    ''' Closes without Save, but values already written by the ValueChanged handlers or resized by
    ''' ResizePics stay as they are.
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Close()
    End Sub

End Class
