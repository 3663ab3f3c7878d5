' Builds and refreshes the top toolbar of the main form for the class indexed by SelectedClass,
' and recolours the 40 seat controls from per-student points and class settings. DisplayTopStuff
' places each toolbar control to the right of the one before it, at the previous X plus its width
' plus extraSpace. It measures each text slot by giving the hidden lblTestWidth the toolbar font
' and a sample string, then reading its width. It then fills the class menu, redraws the board,
' and calls SetIconImages. Locateflashbuttons sizes its buttons from PicHidden, so it relies on
' DisplayTopStuff having run first. Option Compare Text makes every "yes"/"no" flag comparison
' here case-insensitive.
Option Compare Text
Option Explicit On
Imports System.Data.OleDb
Imports System.Math
Imports System.Threading
Imports System.Xml.Serialization
Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "starting"
#Region "global vars"

#End Region
#End Region

    ''' <summary>
    ''' Resets all 40 seats (indexes 0 to 39) to white, then draws each flagged student's picture
    ''' with an overlay, and finally paints warning colours depending on the consequence mode in
    ''' DtConsequences column 14.
    ''' </summary>
    Private Sub ChangeBordersold()
        Dim eat As String = "no"
        Dim talk As String = "no"
        For d As Int32 = 0 To 39

            seats(d).BackColor = Color.White
            Sunlight(d)

            If DtPoints(SelectedClass).Rows(d).Item(10) = 1 Then
                ' Pictures and overlays are drawn only when fullFlash, warmupsOn and TextAreaOn
                ' are all "no"; otherwise the seat keeps only the white reset.
                If (fullFlash = "no") And (warmupsOn = "no") And (TextAreaOn = "no") Then
                    SeatImage = DtStudStr(SelectedClass).Rows(d).Item(0)
                    ' A path with a leading slash is treated as relative to CD; for example
                    ' "\pics\a.jpg" becomes CD followed by "\pics\a.jpg". If the file is missing,
                    ' the background image is left unchanged, but the overlay is still set.
                    If SeatImage.StartsWith("\") Or SeatImage.StartsWith("/") Then
                        SeatImage = CD + SeatImage
                    End If
                    If My.Computer.FileSystem.FileExists(SeatImage) Then seats(d).BackgroundImage = Image.FromFile(SeatImage)
                    seats(d).Image = My.Resources.TransparencyYellow
                    seats(d).Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                End If
            End If
            ' This check runs after the points check, so a seat that meets both gets the plain
            ' Transparency overlay instead of the yellow one.
            If DtStudInt(SelectedClass).Rows(d).Item(1) = 1 Then
                If (fullFlash = "no") And (warmupsOn = "no") And (TextAreaOn = "no") Then
                    SeatImage = DtStudStr(SelectedClass).Rows(d).Item(0)
                    If SeatImage.StartsWith("\") Or SeatImage.StartsWith("/") Then
                        SeatImage = CD + SeatImage
                    End If
                    If My.Computer.FileSystem.FileExists(SeatImage) Then seats(d).BackgroundImage = Image.FromFile(SeatImage)
                    seats(d).Image = My.Resources.Transparency
                    seats(d).Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                End If
            End If
        Next

        'warnings
        If DtConsequences.Rows(SelectedClass).Item(14) = 1 Then
            ' In mode 1, eat and talk warnings are shown only when class columns 32 and 33
            ' respectively are 1 or 2.
            If (DtClassesInt.Rows(SelectedClass).Item(32) = 2) Or (DtClassesInt.Rows(SelectedClass).Item(32) = 1) Then eat = "yes"
            If (DtClassesInt.Rows(SelectedClass).Item(33) = 2) Or (DtClassesInt.Rows(SelectedClass).Item(33) = 1) Then talk = "yes"
            For d As Int32 = 0 To 39
                ' Red means only column 13 is positive, and black means only column 16 is
                ' positive. When both are positive, neither BackColor line fires, and the
                ' red_black image replaces the student picture as the background.
                If (DtPoints(SelectedClass).Rows(d).Item(13) > 0) And (DtPoints(SelectedClass).Rows(d).Item(16) = 0) And (eat = "yes") Then seats(d).BackColor = Color.Red
                If (DtPoints(SelectedClass).Rows(d).Item(13) = 0) And (DtPoints(SelectedClass).Rows(d).Item(16) > 0) And (talk = "yes") Then seats(d).BackColor = Color.Black
                If (DtPoints(SelectedClass).Rows(d).Item(13) > 0) And (DtPoints(SelectedClass).Rows(d).Item(16) > 0) And (talk = "yes") And (eat = "yes") Then seats(d).BackgroundImage = My.Resources.red_black
            Next
        End If
        'first warning
        If DtConsequences.Rows(SelectedClass).Item(14) = 2 Then
            ' Mode 2 applies the same colour rules without the eat/talk gates from the class
            ' settings.
            For d As Int32 = 0 To 39
                If (DtPoints(SelectedClass).Rows(d).Item(13) > 0) And (DtPoints(SelectedClass).Rows(d).Item(16) = 0) Then seats(d).BackColor = Color.Red
                If (DtPoints(SelectedClass).Rows(d).Item(13) = 0) And (DtPoints(SelectedClass).Rows(d).Item(16) > 0) Then seats(d).BackColor = Color.Black
                If (DtPoints(SelectedClass).Rows(d).Item(13) > 0) And (DtPoints(SelectedClass).Rows(d).Item(16) > 0) Then seats(d).BackgroundImage = My.Resources.red_black
            Next
        End If

    End Sub
#Region "regular timer"

    ''' <summary>
    ''' Lays out the toolbar strip, sets fonts from class column 12 (the base size), refreshes the
    ''' class menu and board, then sets the icon images last.
    ''' </summary>
    Public Sub DisplayTopStuff()
        If collapsed = "no" Then

            mnuMain.Visible = True
            mnuMain.Location = New Point(0, 0)
        End If
        ' Class column 30 gives the pixel gap that is inserted between neighbouring controls
        ' throughout the layout.
        extraSpace = DtClassesInt.Rows(SelectedClass).Item(30)
        ' The measuring label uses the same font as the date, clock and bell labels, so the widths
        ' read from it match those labels.
        lblTestWidth.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Bold)
        ' The menu font is half the base size; for example, a base of 16 gives 8.
        mnuMain.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) / 2, FontStyle.Bold)
        lblDate.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Bold)
        PicMove.Size = New Drawing.Size(PicMoveWidth, lblDate.Height)

        If picCollapse.Tag = "collapsed" Then
            ' When collapsed, PicMove sits below the menu. The menu's X is added here, and it was
            ' set to 0 above only when collapsed is "no".
            PicMove.Location = New Point(0, mnuMain.Location.X + mnuMain.Height)
            PicMove.Visible = True
        Else
            PicMove.Location = New Point(0, mnuMain.Height)
            PicMove.Visible = False
        End If
        ' The collapse button is half as wide as the date label is tall; a label height of 20
        ' gives a 10 by 20 button.
        picCollapse.Size = New Drawing.Size(lblDate.Height / 2, lblDate.Height)
        ' PicMove's width is counted even while it is hidden, so the rest of the strip does not
        ' shift when it is toggled.
        picCollapse.Location = New Point(PicMove.Location.X + PicMove.Width, PicMove.Location.Y)
        picCollapse.Visible = True

        lblDate.Location = New Point(picCollapse.Location.X + picCollapse.Width + extraSpace, picCollapse.Location.Y)
        lblDate.Visible = True

        ' "99/99" reserves the date slot. With a measured width of 50 and extraSpace of 4, PicExit
        ' lands at lblDate.X + 54.
        lblTestWidth.Text = "99/99"
        PicExit.Size = New Drawing.Size(lblDate.Height, lblDate.Height)
        PicExit.Location = New Point(lblDate.Location.X + lblTestWidth.Width + extraSpace, PicMove.Location.Y)
        PicExit.Visible = True
        lblClock.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Bold)

        lblClock.Location = New Point(PicExit.Location.X + PicExit.Width + extraSpace, PicMove.Location.Y)
        lblClock.Visible = True
        picBell.Size = PicExit.Size
        ' Measures an eight-character clock so the bell icon clears the widest time text.
        lblTestWidth.Text = "99:99:99"
        picBell.Location = New Point(lblClock.Location.X + lblTestWidth.Width + extraSpace, lblDate.Location.Y)
        picBell.Visible = True
        ' Class string column 16 chooses between the bell and no-bell icons.
        If DtClassesStr.Rows(SelectedClass)(16) = "yes" Then
            picBell.Image = My.Resources.Bell
        Else
            picBell.Image = My.Resources.NoBell
        End If
        lblBell.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Bold)
        lblBell.Location = New Point(picBell.Location.X + picBell.Width, PicMove.Location.Y)
        lblBell.Visible = True

        ' Class column 36 selects which schedule table to read, and SelectedClass selects the row
        ' within it.
        LblBegBell.Text = DtSchedules(DtClassesInt.Rows(SelectedClass).Item(36)).Rows(SelectedClass)(0)
        PicTimer.Size = picCollapse.Size
        lblTestWidth.Text = "99:99"
        ' The bell label's slot is reserved at the width of "99:99".
        PicTimer.Location = New Point(lblBell.Location.X + lblTestWidth.Width + extraSpace, lblDate.Location.Y)
        PicTimer.Visible = True
        LblTimer.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Regular)
        LblTimer.Size = New Drawing.Size(lblTestWidth.Width, lblDate.Height)
        LblTimer.Location = New Point(PicTimer.Location.X + PicTimer.Width, lblDate.Location.Y)
        LblTimer.Visible = True
        picNameTop.Size = picCollapse.Size
        picNameTop.Location = New Point(LblTimer.Location.X + lblTestWidth.Width + extraSpace, PicMove.Location.Y)
        picNameTop.Visible = True
        txtStudent.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12), FontStyle.Regular)
        txtStudent.Location = New Point(picNameTop.Location.X + picNameTop.Width, picNameTop.Location.Y)
        txtStudent.Visible = True
        txtStudent.Text = ""
        txtStudent.BackColor = System.Drawing.SystemColors.Window
        TxtStudentSS = 40
        Dim mysize As Int32 = 0
        ' The student name box is sized to fit nine digits at the current font.
        lblTestWidth.Text = "123456789"
        mysize = lblTestWidth.Width
        txtStudent.Size = New Point(mysize, lblDate.Height)
        picCellPhone.Size = PicExit.Size
        picCellPhone.Location = New Point(txtStudent.Location.X + txtStudent.Width + extraSpace, lblDate.Location.Y)
        picCellPhone.Visible = True

        PicTalk.Size = PicExit.Size
        PicTalk.Location = New Point(picCellPhone.Location.X + picCellPhone.Width + extraSpace, lblDate.Location.Y)
        PicTalk.Visible = True

        PicFood.Size = PicExit.Size
        PicFood.Location = New Point(PicTalk.Location.X + PicTalk.Width + extraSpace, lblDate.Location.Y)
        PicFood.Visible = True

        PicPrepared.Size = PicExit.Size
        PicPrepared.Location = New Point(PicFood.Location.X + PicFood.Width + extraSpace, lblDate.Location.Y)
        PicPrepared.Visible = True
        PicPrepared.BackColor = Color.White

        PicCleanUp.Size = PicExit.Size
        PicCleanUp.Location = New Point(PicPrepared.Location.X + PicPrepared.Width + extraSpace, lblDate.Location.Y)
        PicCleanUp.Visible = True
        PicCleanUp.BackColor = Color.White

        ' PicOther is twice as wide as it is tall, unlike the square icons around it.
        PicOther.Size = New Point(lblDate.Height * 2, lblDate.Height)
        PicOther.Location = New Point(PicCleanUp.Location.X + PicCleanUp.Width + extraSpace, lblDate.Location.Y)
        PicOther.Visible = True

        PicGoldStar.Size = PicExit.Size
        PicGoldStar.Location = New Point(PicOther.Location.X + PicOther.Width + extraSpace, lblDate.Location.Y)
        PicGoldStar.Visible = True

        Dim pickSize As Int32 = DtClassesInt.Rows(SelectedClass).Item(50)
        ' Class column 50 adds extra width to half the gold star's width; a 20-pixel star with a
        ' value of 15 gives a width of 25.
        PicHidden.Size = New Point(PicGoldStar.Width / 2 + pickSize, PicGoldStar.Height)
        PicHidden.Location = New Point(PicGoldStar.Location.X + PicGoldStar.Width, lblDate.Location.Y)
        PicHidden.Visible = True

        ' The rich text box spans from the left edge to PicHidden's right edge at strip height. It
        ' is sent to the back so it acts as a backdrop behind the toolbar controls.
        rtbBehindTools.Location = New Point(0, lblDate.Location.Y)
        rtbBehindTools.Size = New Point(PicHidden.Location.X + PicHidden.Width, lblDate.Height)
        rtbBehindTools.SendToBack()
        rtbBehindTools.Visible = True
        PopulateTmiClasses()

        ' The board is redrawn only when neither full flash nor collapsed is active; FlashWhite
        ' set to "flash" picks the flash cards, and any other value shows the whiteboard.
        If (fullFlash = "no") And (collapsed = "no") Then
            If FlashWhite = "flash" Then
                FlashCardsNormal()
            Else
                ViewWhiteBoard()
            End If
        End If
        SetIconImages()

    End Sub

    ''' <summary>
    ''' Fills exactly eight class menu items from column 0 of DtClassesStr, so that table must have
    ''' at least eight rows or the row lookup throws.
    ''' </summary>
    Public Sub PopulateTmiClasses()
        tmiClass0.Text = DtClassesStr.Rows(0)(0)
        tmiClass1.Text = DtClassesStr.Rows(1)(0)
        tmiClass2.Text = DtClassesStr.Rows(2)(0)
        tmiClass3.Text = DtClassesStr.Rows(3)(0)
        tmiClass4.Text = DtClassesStr.Rows(4)(0)
        tmiClass5.Text = DtClassesStr.Rows(5)(0)
        tmiClass6.Text = DtClassesStr.Rows(6)(0)
        tmiClass7.Text = DtClassesStr.Rows(7)(0)
    End Sub
    ''' <summary>
    ''' During a break, or during prep or clean-up time when consequence column 20 is 1, the icons
    ''' follow DtConsequences columns 10 to 13. Otherwise they follow class columns 35, 32, 33 and
    ''' 34.
    ''' </summary>
    Private Sub SetIconImages()

        'PicExit/cellphone/food/talking
        If (breakOn = "yes") Or (PrepTimeOn = 1 And (DtConsequences.Rows(SelectedClass).Item(20) = 1)) Or (CleanUpOn = 1 And DtConsequences.Rows(SelectedClass).Item(20) = 1) Then
            ' For the exit, cell and food icons, 0 gives red, 1 gives yellow, and any other value
            ' gives green.
            If DtConsequences.Rows(SelectedClass).Item(10) = 0 Then
                PicExit.Image = My.Resources.ExitRed
            Else
                If DtConsequences.Rows(SelectedClass).Item(10) = 1 Then
                    PicExit.Image = My.Resources.ExitYellow
                Else
                    PicExit.Image = My.Resources.ExitGreen
                End If
            End If
            If DtConsequences.Rows(SelectedClass).Item(11) = 0 Then
                picCellPhone.Image = My.Resources.CellRed
            Else
                If DtConsequences.Rows(SelectedClass).Item(11) = 1 Then
                    picCellPhone.Image = My.Resources.CellYellow
                Else
                    picCellPhone.Image = My.Resources.CellGreen
                End If
            End If
            If DtConsequences.Rows(SelectedClass).Item(12) = 0 Then
                PicFood.Image = My.Resources.FoodRed
            Else
                If DtConsequences.Rows(SelectedClass).Item(12) = 1 Then
                    PicFood.Image = My.Resources.FoodYellow
                Else
                    PicFood.Image = My.Resources.FoodGreen
                End If
            End If
            ' The talking icon has four levels: 0, 1 and 2 each have their own image, and any
            ' other value gives the green image.
            If DtConsequences.Rows(SelectedClass).Item(13) = 0 Then
                PicTalk.Image = My.Resources.talkingRed
            Else
                If DtConsequences.Rows(SelectedClass).Item(13) = 1 Then
                    PicTalk.Image = My.Resources.talking1
                Else
                    If DtConsequences.Rows(SelectedClass).Item(13) = 2 Then
                        PicTalk.Image = My.Resources.talkingG
                    Else
                        PicTalk.Image = My.Resources.talkingGreen
                    End If
                End If
            End If
        Else
            If DtClassesInt.Rows(SelectedClass).Item(35) = 0 Then
                PicExit.Image = My.Resources.ExitRed
            Else
                If DtClassesInt.Rows(SelectedClass).Item(35) = 1 Then
                    PicExit.Image = My.Resources.ExitYellow
                Else
                    PicExit.Image = My.Resources.ExitGreen
                End If
            End If
            ' StayInClass set to "yes" forces the exit icon to red after the class setting is
            ' applied, but only in this non-break branch.
            If StayInClass = "yes" Then PicExit.Image = My.Resources.ExitRed
            If DtClassesInt.Rows(SelectedClass).Item(32) = 0 Then
                picCellPhone.Image = My.Resources.CellRed
            Else
                If DtClassesInt.Rows(SelectedClass).Item(32) = 1 Then
                    picCellPhone.Image = My.Resources.CellYellow
                Else
                    picCellPhone.Image = My.Resources.CellGreen
                End If
            End If
            If DtClassesInt.Rows(SelectedClass).Item(33) = 0 Then
                PicFood.Image = My.Resources.FoodRed
            Else
                If DtClassesInt.Rows(SelectedClass).Item(33) = 1 Then
                    PicFood.Image = My.Resources.FoodYellow
                Else
                    PicFood.Image = My.Resources.FoodGreen
                End If
            End If
            If DtClassesInt.Rows(SelectedClass).Item(34) = 0 Then
                PicTalk.Image = My.Resources.talkingRed
            Else
                If DtClassesInt.Rows(SelectedClass).Item(34) = 1 Then
                    PicTalk.Image = My.Resources.talking1
                Else
                    If DtClassesInt.Rows(SelectedClass).Item(34) = 2 Then
                        PicTalk.Image = My.Resources.talkingG
                    Else
                        PicTalk.Image = My.Resources.talkingGreen
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sizes the flash card buttons as squares matching PicHidden's height, so it must run after
    ''' DisplayTopStuff has sized PicHidden. Positions are chained from btnBack.
    ''' </summary>
    Public Sub Locateflashbuttons()
        ' The reverse button uses the Wingdings 3 symbol font at 0.85 of the base size; for
        ' example, a base of 16 gives 13.6.
        btnReverse.Font = New Font("Wingdings 3", DtClassesInt.Rows(SelectedClass).Item(12) * 0.85, FontStyle.Bold)
        btnReverse.Size = New Point(PicHidden.Height, PicHidden.Height)
        btnPause.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.75, FontStyle.Bold)
        btnPause.Size = New Point(PicHidden.Height, PicHidden.Height)
        btnForward.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.85, FontStyle.Bold)
        btnForward.Size = New Point(PicHidden.Height, PicHidden.Height)
        btnTime.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.75, FontStyle.Bold)
        btnTime.Size = New Point(PicHidden.Height, PicHidden.Height)
        BtnSkip.Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass).Item(12) * 0.75, FontStyle.Bold)
        BtnSkip.Size = New Point(PicHidden.Height, PicHidden.Height)
        btnReverse.Location = New Point(btnBack.Location.X + btnBack.Width, btnBack.Location.Y)
        btnPause.Location = New Point(btnReverse.Location.X + btnReverse.Width, btnReverse.Location.Y)
        btnForward.Location = New Point(btnReverse.Location.X + btnReverse.Width, btnReverse.Location.Y)
        btnTime.Location = New Point(btnBack.Location.X, btnBack.Location.Y)
        BtnSkip.Location = New Point(btnForward.Location.X + btnForward.Width, btnForward.Location.Y)
    End Sub

#End Region
End Class
