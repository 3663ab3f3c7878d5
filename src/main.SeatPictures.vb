' Lays out and decorates 40 seat tiles on the form. Each tile is a group box (GbSeats) holding a
' picture box (seats) and overlay labels. All of it is driven by class tables indexed by
' SelectedClass and by student rows indexed by seat. PictureSetter is the entry point: it loads
' each active seat's photo, places and sizes its tile from stored coordinates, and arranges the
' labels through LocatePicElements. It then redraws every border through ChangeBorders, snaps
' every tile to the class grid and shifts apart tiles that share a position. SnapGrid and
' UnStacker write adjusted coordinates back to student columns 4 and 5, so positions persist in
' the table, and Option Compare Text makes every comparison with "yes" ignore case.
Option Compare Text
Option Strict Off
Option Explicit On
Partial Public Class main
    Inherits Form

    ''' <summary>
    ''' Arranges the labels inside tile x: name along the bottom, part at top left, selected at top
    ''' right, exit centred on the top edge and late just above the name. The other labels copy the
    ''' name label's font size, so PictureSetter must set that font before calling this.
    ''' </summary>
    Public Sub LocatePicElements(ByVal x)
        lblName(x).Location = New Point(0, GbSeats(x).Height - lblName(x).Height)
        lblPart(x).Font = New Font("Microsoft Sans Serif", lblName(x).Font.Size)
        lblPart(x).Location = New Point(0, 0)
        lblSelected(x).Font = New Font("Microsoft Sans Serif", lblName(x).Font.Size)
        lblSelected(x).Location = New Point(GbSeats(x).Width - lblSelected(x).Width, 0)
        LblExit(x).Font = New Font("Microsoft Sans Serif", lblName(x).Font.Size)
        ' Exit and late texts come from student string columns 12 and 13; PictureSetter calls this
        ' after filling them from integer columns 17 and 18, so these string values are the ones
        ' left showing.
        LblExit(x).Text = DtStudStr(SelectedClass).Rows(x)(12)
        LblExit(x).Location = New Point(GbSeats(x).Width / 2 - LblExit(x).Width / 2, 0)
        LblLate(x).Font = New Font("Microsoft Sans Serif", lblName(x).Font.Size)
        LblLate(x).Text = DtStudStr(SelectedClass).Rows(x)(13)
        LblLate(x).Location = New Point(0, lblName(x).Location.Y - LblLate(x).Height)


        ' Class column 20 switches the part and selected labels together.
        If DtClassesStr.Rows(SelectedClass)(20) = "yes" Then
            lblPart(x).Visible = True
            lblSelected(x).Visible = True
        Else
            lblPart(x).Visible = False
            lblSelected(x).Visible = False
        End If
        ' Late shows for a positive count in column 18 only while class column 36 is "yes".
        If DtStudInt(SelectedClass).Rows(x)(18) > 0 Then
            If DtClassesStr.Rows(SelectedClass)(36) = "yes" Then
                LblLate(x).Visible = True
            Else
                LblLate(x).Visible = False
            End If
        Else
            LblLate(x).Visible = False
        End If
        ' Exit starts hidden. A positive column 17 count with column 36 on shows exit when its
        ' string is non-empty, and can also turn late on even when the column 18 count is zero.
        LblExit(x).Visible = False
        If DtStudInt(SelectedClass).Rows(x)(17) > 0 Then
            If DtClassesStr.Rows(SelectedClass)(36) = "yes" Then
                If DtStudStr(SelectedClass).Rows(x)(12) <> "" Then
                    LblExit(x).Visible = True
                End If
                If DtStudStr(SelectedClass).Rows(x)(13) <> "" Then
                    LblLate(x).Visible = True
                End If
            End If
        End If
        If DtClassesStr.Rows(SelectedClass)(35) = "yes" Then
            lblName(x).Visible = True
        Else
            lblName(x).Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Rounds tile x to the nearest multiple of the class grid size (class columns 88 and 89), each
    ''' axis separately, and stores the result in student columns 4 and 5. Example with size 20: X
    ''' 47 has remainder 7, below 10, so it becomes 40; X 55 has remainder 15 and becomes 55 + 20 -
    ''' 15 = 60; an exact half rounds up.
    ''' </summary>
    Private Sub SnapGrid(ByVal x As Integer)
        Dim squaresizeX As Integer = DtClassesInt.Rows(SelectedClass)(88)
        Dim squaresizeY As Integer = DtClassesInt.Rows(SelectedClass)(89)
        Dim Xnew As Integer
        Dim Ynew As Integer
        If squaresizeX > 0 Then
            Dim xmod As Integer = GbSeats(x).Location.X Mod squaresizeX
            If xmod > 0 Then
                ' VB's / divides in floating point, so with size 15 the half is 7.5: remainder 7
                ' rounds down, 8 rounds up.
                If xmod < (squaresizeX / 2) Then
                    Xnew = GbSeats(x).Location.X - xmod
                Else
                    Xnew = GbSeats(x).Location.X + squaresizeX - xmod
                End If
            Else
                ' A zero remainder uses the stored column 4 value instead of the live location, as
                ' does a negative X, whose Mod result is negative; a grid size of 0 takes the same
                ' path below.
                Xnew = DtStudInt(SelectedClass).Rows(x)(4)
            End If
        Else
            Xnew = DtStudInt(SelectedClass).Rows(x)(4)
        End If
        If squaresizeY > 0 Then
            Dim ymod As Integer = GbSeats(x).Location.Y Mod squaresizeY
            If ymod > 0 Then
                If ymod < (squaresizeY / 2) Then
                    Ynew = GbSeats(x).Location.Y - ymod
                Else
                    Ynew = GbSeats(x).Location.Y + squaresizeY - ymod
                End If
            Else
                Ynew = DtStudInt(SelectedClass).Rows(x)(5)
            End If
        Else
            Ynew = DtStudInt(SelectedClass).Rows(x)(5)
        End If
        GbSeats(x).Location = New Point(Xnew, Ynew)
        DtStudInt(SelectedClass).Rows(x)(4) = Xnew
        DtStudInt(SelectedClass).Rows(x)(5) = Ynew
    End Sub
    ''' <summary>
    ''' Checks every ordered pair of the 40 tiles. When two share the same top-left point, it moves
    ''' the tile currently in the outer loop one grid step right and down and saves it. The partner
    ''' then no longer matches, so only the lower-indexed tile of a pair moves. With a grid size of
    ''' 0 the step is 0 and nothing moves.
    ''' </summary>
    Private Sub UnStacker()

        Dim squaresizeX As Double = DtClassesInt.Rows(SelectedClass)(88)
        Dim squaresizeY As Double = DtClassesInt.Rows(SelectedClass)(89)
        For x As Integer = 0 To 39
            For y As Integer = 0 To 39
                If Not (x = y) Then
                    If GbSeats(x).Location.X = GbSeats(y).Location.X And GbSeats(x).Location.Y = GbSeats(y).Location.Y Then
                        GbSeats(x).Location = New Point(GbSeats(x).Location.X + squaresizeX, GbSeats(x).Location.Y + squaresizeY)
                        DtStudInt(SelectedClass).Rows(x)(4) = GbSeats(x).Location.X
                        DtStudInt(SelectedClass).Rows(x)(5) = GbSeats(x).Location.Y
                    End If
                End If
            Next
        Next
        Exit Sub
    End Sub
    ''' <summary>
    ''' Class column 27 is the number of active seats; tiles from that index up to 39 are hidden
    ''' after the loop.
    ''' </summary>
    Public Sub PictureSetter()
        CountSeats()
        DeskSwapper()
        Dim Path As String
        For x As Integer = 0 To DtClassesInt.Rows(SelectedClass)(27) - 1 'go through seats
            Path = DtStudStr(SelectedClass).Rows(x)(0)
            ' A path starting with a slash is treated as relative and prefixed with CD; any other
            ' path is used as is.
            If Path.StartsWith("\") Or Path.StartsWith("/") Then
                Path = CD & Path
            End If
            ' Old images are disposed first because Image.FromFile keeps the file open until its
            ' image is disposed.
            ReleaseSeatImages(x)
            If My.Computer.FileSystem.FileExists(Path) Then
                seats(x).Image = System.Drawing.Image.FromFile(Path)
            Else
                ' A missing photo falls back to desk.jpg, looked up relative to the working
                ' directory.
                seats(x).Image = System.Drawing.Image.FromFile("desk.jpg")
            End If
            seats(x).BackgroundImage = Nothing
            GbSeats(x).Location = New Point(DtStudInt(SelectedClass).Rows(x)(4), DtStudInt(SelectedClass).Rows(x)(5))
            ' Student column 12 must be 0 for the tile to show.
            If DtStudInt(SelectedClass).Rows(x)(12) = 0 Then
                GbSeats(x).Visible = True
            Else
                GbSeats(x).Visible = False
            End If
            ' Every tile takes the class size from columns 0 (width) and 1 (height). The picture
            ' then fills it and is sent to the back so the labels draw over it.
            GbSeats(x).Size = New Size(DtClassesInt.Rows(SelectedClass)(0), DtClassesInt.Rows(SelectedClass)(1))
            seats(x).Location = New Point(0, 0)
            seats(x).Size = New Size(GbSeats(x).Width, GbSeats(x).Height)
            seats(x).Visible = True
            seats(x).SendToBack()
            lblName(x).Text = DtStudStr(SelectedClass).Rows(x)(1)
            lblPart(x).Text = DtPoints(SelectedClass).Rows(x)(4)
            lblSelected(x).Text = DtPoints(SelectedClass).Rows(x)(0)
            LblLate(x).Text = DtStudInt(SelectedClass).Rows(x)(18)
            LblExit(x).Text = DtStudInt(SelectedClass).Rows(x)(17)
            ' Padding scales with the picture width times class column 39; the gap exposes the
            ' picture's BackColor as the border that Change1Border colours.
            Dim seatPadding As Integer = seats(x).Width * DtClassesInt.Rows(SelectedClass)(39)

            seats(x).Padding = New Padding(seatPadding, seatPadding, seatPadding, seatPadding)
            ' Class column 4 scaled by picture height over class column 1. The picture was just
            ' given that height, so the factor is normally 1, e.g. column 4 = 10 gives a 10-point
            ' name.
            lblName(x).Font = New Font("Microsoft Sans Serif", DtClassesInt.Rows(SelectedClass)(4) * seats(x).Height / DtClassesInt.Rows(SelectedClass)(1))
            ' Equal minimum and maximum sizes pin the name label to the picture width and to a
            ' height of font size plus class column 3.
            lblName(x).MaximumSize = New Size(seats(x).Width, lblName(x).Font.Size + DtClassesInt.Rows(SelectedClass)(3))
            lblName(x).MinimumSize = New Size(seats(x).Width, lblName(x).Font.Size + DtClassesInt.Rows(SelectedClass)(3))
            LocatePicElements(x)

        Next
        For x As Integer = DtClassesInt.Rows(SelectedClass)(27) To 39
            GbSeats(x).Visible = False
        Next
        ' Borders are redrawn first, then all 40 tiles are snapped, hidden ones included. Snapping
        ' runs before UnStacker so overlap checks compare grid positions.
        ChangeBorders()
        For i As Integer = 0 To 39
            SnapGrid(i)
        Next
        UnStacker()
    End Sub
    ''' <summary>
    ''' Adds the sunlight image for a positive points column 26 unless student column 1 is 1. When
    ''' student column 8 is 1 it goes on the group box, because Change1Border later puts the photo
    ''' in the picture's background under the sparkle. Otherwise it goes on the picture's background
    ''' only while points column 10 is 0, since that overlay also uses the background.
    ''' </summary>
    Private Sub Sunlight(ByVal ss)

        If DtPoints(SelectedClass).Rows(ss)(26) > 0 And DtStudInt(SelectedClass).Rows(ss)(1) <> 1 Then
            Try
                If DtStudInt(SelectedClass).Rows(ss)(8) = 1 Then
                    GbSeats(ss).BackgroundImage = My.Resources.Sunlight
                Else
                    If DtPoints(SelectedClass).Rows(ss)(10) = 0 Then
                        seats(ss).BackgroundImage = My.Resources.Sunlight
                    End If
                End If
            Catch ex As Exception
                ' A failure is reported in a message box showing student column 1, and drawing
                ' continues.
                MsgBox("Oops, something went wrong--Sunlight" & DtStudInt(SelectedClass).Rows(ss)(1))
            End Try
        End If
        ' With column 26 at 0 only the group box background needs clearing, since Change1Border
        ' has already cleared the picture's.
        If DtPoints(SelectedClass).Rows(ss)(26) = 0 Then
            If DtStudInt(SelectedClass).Rows(ss)(8) = 1 Then
                GbSeats(ss).BackgroundImage = Nothing

            End If
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds one tile from scratch: it reloads the photo, resets both controls to white with the
    ''' standard padding, then applies sunlight, blue and each overlay in turn, so a later step wins
    ''' where two set the same property. SeatImage is a form-level field that each call overwrites.
    ''' </summary>
    Private Sub Change1Border(ByVal ss)
        Dim red As String = "no"
        Dim black As String = "no"
        SeatImage = DtStudStr(SelectedClass).Rows(ss)(0)
        If SeatImage.StartsWith("\") Or SeatImage.StartsWith("/") Then
            SeatImage = CD & SeatImage
        End If
        ReleaseSeatImages(ss)
        If My.Computer.FileSystem.FileExists(SeatImage) Then
            seats(ss).Image = System.Drawing.Image.FromFile(SeatImage)
        Else
            seats(ss).Image = System.Drawing.Image.FromFile("desk.jpg")
        End If
        seats(ss).BackgroundImage = Nothing
        seats(ss).BackColor = Color.White
        GbSeats(ss).BackColor = Color.White
        GbSeats(ss).BackgroundImage = Nothing
        ' the border as PictureSetter draws it; the out-of-room and absent overlays below take it away
        seats(ss).Padding = New Padding(GbSeats(ss).Width * DtClassesInt.Rows(SelectedClass)(39))
        Sunlight(ss)
        ' Student column 16 = 1 turns the padding border blue.
        If DtStudInt(SelectedClass).Rows(ss)(16) = 1 Then
            seats(ss).BackColor = Color.Blue
            GbSeats(ss).BackColor = Color.Blue
        End If


        ' Points column 10 = 1 moves the photo to the background under a yellow transparency.
        If DtPoints(SelectedClass).Rows(ss)(10) = 1 Then
            SeatImage = DtStudStr(SelectedClass).Rows(ss)(0)
            If SeatImage.StartsWith("\") Or SeatImage.StartsWith("/") Then
                SeatImage = CD & SeatImage
            End If
            If My.Computer.FileSystem.FileExists(SeatImage) Then
                seats(ss).BackgroundImage = System.Drawing.Image.FromFile(SeatImage)
            End If
            seats(ss).Image = My.Resources.TransparencyYellow
            seats(ss).Padding = New Padding(0, 0, 0, 0)

        End If
        ' Student column 1 = 1 does the same with the plain transparency; it runs after the column
        ' 10 step, so it prevails when both are set.
        If DtStudInt(SelectedClass).Rows(ss)(1) = 1 Then
            SeatImage = DtStudStr(SelectedClass).Rows(ss)(0)
            If SeatImage.StartsWith("\") Or SeatImage.StartsWith("/") Then
                SeatImage = CD & SeatImage
            End If
            If My.Computer.FileSystem.FileExists(SeatImage) Then
                seats(ss).BackgroundImage = System.Drawing.Image.FromFile(SeatImage)
            End If

            seats(ss).Image = My.Resources.Transparency
            seats(ss).Padding = New Padding(0, 0, 0, 0)

        End If
        ' In mode 1 a card colour shows only if class column 32 (red) or 33 (black) is 1 or 2;
        ' mode 2 below skips that check. Red needs points column 13 above 0 with column 16 at 0,
        ' black the reverse, and both positive sets the red_black background instead.
        If DtConsequences.Rows(SelectedClass)(14) = 1 Then 'flipped card system
            If DtClassesInt.Rows(SelectedClass)(32) = 2 Or DtClassesInt.Rows(SelectedClass)(32) = 1 Then
                red = "yes"
            End If
            If DtClassesInt.Rows(SelectedClass)(33) = 2 Or DtClassesInt.Rows(SelectedClass)(33) = 1 Then
                black = "yes"
            End If
            If DtPoints(SelectedClass).Rows(ss)(13) > 0 And DtPoints(SelectedClass).Rows(ss)(16) = 0 And red = "yes" Then
                seats(ss).BackColor = Color.Red
            End If
            If DtPoints(SelectedClass).Rows(ss)(13) = 0 And DtPoints(SelectedClass).Rows(ss)(16) > 0 And black = "yes" Then
                seats(ss).BackColor = Color.Black
            End If
            If DtPoints(SelectedClass).Rows(ss)(13) > 0 And DtPoints(SelectedClass).Rows(ss)(16) > 0 And black = "yes" And red = "yes" Then
                seats(ss).BackgroundImage = My.Resources.red_black
            End If
        End If
        If DtConsequences.Rows(SelectedClass)(14) = 2 Then
            If DtPoints(SelectedClass).Rows(ss)(13) > 0 And DtPoints(SelectedClass).Rows(ss)(16) = 0 Then
                seats(ss).BackColor = Color.Red
            End If
            If DtPoints(SelectedClass).Rows(ss)(13) = 0 And DtPoints(SelectedClass).Rows(ss)(16) > 0 Then
                seats(ss).BackColor = Color.Black
            End If
            If DtPoints(SelectedClass).Rows(ss)(13) > 0 And DtPoints(SelectedClass).Rows(ss)(16) > 0 Then
                seats(ss).BackgroundImage = My.Resources.red_black
            End If
        End If
        ' Student column 8 = 1 is applied last: the photo goes to the background under Sparkle2,
        ' replacing any card image set on the picture above.
        If DtStudInt(SelectedClass).Rows(ss)(8) = 1 Then
            SeatImage = DtStudStr(SelectedClass).Rows(ss)(0)
            If SeatImage.StartsWith("\") Or SeatImage.StartsWith("/") Then
                SeatImage = CD & SeatImage
            End If
            If My.Computer.FileSystem.FileExists(SeatImage) Then
                seats(ss).BackgroundImage = System.Drawing.Image.FromFile(SeatImage)
            End If
            seats(ss).Image = My.Resources.Sparkle2
        End If
        seats(ss).Location = New Point(0, 0)
        seats(ss).Size = New Size(GbSeats(ss).Width, GbSeats(ss).Height)
    End Sub
    ''' <summary>
    ''' Detaches both images before disposing them so the control never holds a disposed image, and
    ''' skips the second Dispose when both properties share one object.
    ''' </summary>
    Private Sub ReleaseSeatImages(ByVal x As Integer)
        Dim oldImage As System.Drawing.Image = seats(x).Image
        Dim oldBackground As System.Drawing.Image = seats(x).BackgroundImage
        seats(x).Image = Nothing
        seats(x).BackgroundImage = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        If oldBackground IsNot Nothing AndAlso oldBackground IsNot oldImage Then oldBackground.Dispose()
    End Sub
    ''' <summary>
    ''' Redraws all 40 tiles, including those PictureSetter hid.
    ''' </summary>
    Private Sub ChangeBorders()

        For x As Integer = 0 To 39
            Change1Border(x)
        Next
    End Sub
End Class
