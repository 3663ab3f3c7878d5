' Edits one student of the selected class, the one at main.selectedSeat, in a dialog. On load it
' sizes itself and copies that student's rows from main's tables into the controls: DtStudStr,
' DtPoints, DtStudInt, DtRules and DtAttendanceLogs. It then centres itself over main. Edits stay
' in the controls and in two text boxes' Tag values until Save or OK, which check the birthday
' with EnterBirthdays.WrongDate, write every box back and have main refresh. FillingBoxes marks
' the load, so the count handler does not change points while values are being set. Remove resets
' the seat's rows and unlinks any partner that points at it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StudentProfile
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picStudentProfile As System.Windows.Forms.PictureBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblSelected As System.Windows.Forms.Label
    Friend WithEvents lblPoints As System.Windows.Forms.Label
    Friend WithEvents lblBDay As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtBDay As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents cbCellPhone As System.Windows.Forms.CheckBox
    Friend WithEvents cbAssigned As System.Windows.Forms.CheckBox
    Friend WithEvents ttStudProfile As System.Windows.Forms.ToolTip
    Friend WithEvents lblFormat As System.Windows.Forms.Label
    Friend WithEvents LblCellBan As Label
    Friend WithEvents cbAbsent As System.Windows.Forms.CheckBox
    Friend WithEvents lblCellCount As System.Windows.Forms.Label
    Friend WithEvents btnRemove As Button
    Friend WithEvents btnNew As Button
    Friend WithEvents txtNotSitBy As TextBox
    Friend WithEvents lblNotSitBy As Label
    Friend WithEvents btnClearSitBy As Button
    Friend WithEvents nudPoints As NumericUpDown
    Friend WithEvents nudSelected As NumericUpDown
    Friend WithEvents nudCellCount As NumericUpDown
    Friend WithEvents picCellBan As PictureBox
    Friend WithEvents nudCellBan As NumericUpDown
    Friend WithEvents PicOther As PictureBox
    Friend WithEvents PicGoldStar As PictureBox
    Friend WithEvents PicTalk As PictureBox
    Friend WithEvents PicTask As PictureBox
    Friend WithEvents PicExit As PictureBox
    Friend WithEvents PicFood As PictureBox
    Friend WithEvents PicPrepared As PictureBox
    Friend WithEvents NudTalk As NumericUpDown
    Friend WithEvents NudPrepared As NumericUpDown
    Friend WithEvents NudTask As NumericUpDown
    Friend WithEvents NudOther As NumericUpDown
    Friend WithEvents NudGoldStar As NumericUpDown
    Friend WithEvents NudFoodBan As NumericUpDown
    Friend WithEvents NudFoodCount As NumericUpDown
    Friend WithEvents CbFood As CheckBox
    Friend WithEvents LblFoodBan As Label
    Friend WithEvents LblFoodCount As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelTask As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents NudExit As NumericUpDown
    Friend WithEvents TxtTotalExit As TextBox
    Friend WithEvents TxtAverageExit As TextBox
    Friend WithEvents LblTotalExits As Label
    Friend WithEvents LblExitTime As Label
    Friend WithEvents LblAverageExit As Label
    Friend WithEvents PicCleanUp As PictureBox
    Friend WithEvents NudCleanUp As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CbNeverSelect As CheckBox
    Friend WithEvents RtbBehaviorLog As RichTextBox
    Friend WithEvents LblIncident As Label
    Friend WithEvents BtnExport As Button
    Friend WithEvents BtnSave As Button
    Friend WithEvents RtbExport As RichTextBox
    Friend WithEvents TxtCustom4 As TextBox
    Friend WithEvents TxtCustom1 As TextBox
    Friend WithEvents TxtCustom0 As TextBox
    Friend WithEvents TxtCustom3 As TextBox
    Friend WithEvents TxtCustom2 As TextBox
    Friend WithEvents NudCustom0 As NumericUpDown
    Friend WithEvents NudCustom1 As NumericUpDown
    Friend WithEvents NudCustom2 As NumericUpDown
    Friend WithEvents NudCustom3 As NumericUpDown
    Friend WithEvents NudCustom4 As NumericUpDown
    Friend WithEvents BtnClear As Button
    Friend WithEvents NudAbsent As NumericUpDown
    Friend WithEvents NudTardies As NumericUpDown
    Friend WithEvents LblTardyCount As Label
    Friend WithEvents TxtTotalLate As TextBox
    Friend WithEvents LblAverageLate As Label
    Friend WithEvents TxtAverageLate As TextBox
    Friend WithEvents LblTotalLate As Label
    Friend WithEvents PanPic As Panel
    Friend WithEvents PanOther As Panel
    Friend WithEvents PanCell As Panel
    Friend WithEvents PanFood As Panel
    Friend WithEvents PanExit As Panel
    Friend WithEvents PanTardies As Panel
    Friend WithEvents PicTardy As PictureBox
    Friend WithEvents PanSeat As Panel
    Friend WithEvents PanLog As Panel
    Friend WithEvents BtnExportA As Button
    Friend WithEvents BtnClearA As Button
    Friend WithEvents RtbAttendanceLog As RichTextBox
    Friend WithEvents LblAttendance As Label
    Friend WithEvents PanButtons As Panel
    Friend WithEvents PanAbsence As Panel
    Friend WithEvents LblAbsences As Label
    Friend WithEvents PicEditExit As PictureBox
    Friend WithEvents PicEditTardy As PictureBox

    ''' <summary>
    ''' Filled in New only after InitializeComponent, because the text boxes do not exist before
    ''' that; FillBoxes indexes it 0 to 4 alongside the five NudCustom controls.
    ''' </summary>
    Public Boxes As TextBox()
    ''' <summary>
    ''' Receives the parsed time in EditTime_Click; only its hour, minute and second are read.
    ''' </summary>
    Dim Passback As Date
    ''' <summary>
    ''' Raw text from the input box; an empty string, which is also what a cancelled box returns,
    ''' leaves the time unchanged.
    ''' </summary>
    Public TimeEdit As String
    ''' <summary>
    ''' Output of ConvertSeconds; each caller reads it right after the call, because the next call
    ''' overwrites it.
    ''' </summary>
    Public Converted As String
    Dim Valid As String
    ''' <summary>
    ''' "yes" while FillBoxes runs and "no" afterwards; before the first fill it holds Nothing,
    ''' which does not equal "no", so count changes during designer setup are not treated as edits
    ''' either.
    ''' </summary>
    Dim FillingBoxes As String

    Public Sub New()
        InitializeComponent()
        ' The five custom norm boxes, in the order of DtPoints 28 to 32 and rules rows 18 to 22.
        Boxes = {TxtCustom0, TxtCustom1, TxtCustom2, TxtCustom3, TxtCustom4}
    End Sub

    ''' <summary>
    ''' Sizing runs before filling and centring uses the final Width and Height; e.g. main at X 100
    ''' and 1000 wide with this form 400 wide gives X = 100 + 500 - 200 = 400.
    ''' </summary>
    Private Sub StudentProfile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()
        FillBoxes()
        Me.Location = New Point(main.Location.X + main.Width / 2 - Me.Width / 2, main.Location.Y + main.Height / 2 - Me.Height / 2)
    End Sub

    ''' <summary>
    ''' The student of main.selectedSeat: photo, name, birthday, counters (DtPoints), bans, exits and
    ''' tardies, seating flags (DtStudInt) and the two logs.
    ''' </summary>
    Private Sub FillBoxes()
        ' Makes NudCount_ValueChanged only record each count's starting value in its Tag instead
        ' of charging points for it.
        FillingBoxes = "yes"
        Dim c As Integer = main.SelectedClass
        Dim ss As Integer = main.selectedSeat
        picStudentProfile.Image = main.StudentPicture(ss)
        txtName.Text = main.DtStudStr(c).Rows(ss)(1)
        ' Birthdays are stored with dots and shown with slashes, e.g. "3.14" appears as "3/14";
        ' SaveBoxes turns them back.
        txtBDay.Text = main.DtStudStr(c).Rows(ss)(4).Replace(".", "/")
        nudPoints.Value = main.DtPoints(c).Rows(ss)(4)
        nudSelected.Value = main.DtPoints(c).Rows(ss)(0)
        ' Flag columns hold 1 for on; any other value leaves the box unchecked.
        cbCellPhone.Checked = main.DtPoints(c).Rows(ss)(12) = 1
        nudCellBan.Value = main.DtPoints(c).Rows(ss)(13)
        nudCellCount.Value = main.DtPoints(c).Rows(ss)(11)
        CbFood.Checked = main.DtPoints(c).Rows(ss)(15) = 1
        NudFoodBan.Value = main.DtPoints(c).Rows(ss)(16)
        NudFoodCount.Value = main.DtPoints(c).Rows(ss)(14)
        NudPrepared.Value = main.DtPoints(c).Rows(ss)(17)
        NudTask.Value = main.DtPoints(c).Rows(ss)(18)
        NudTalk.Value = main.DtPoints(c).Rows(ss)(19)
        NudOther.Value = main.DtPoints(c).Rows(ss)(20)
        NudGoldStar.Value = main.DtPoints(c).Rows(ss)(21)
        NudAbsent.Value = main.DtPoints(c).Rows(ss)(22)
        NudCleanUp.Value = main.DtPoints(c).Rows(ss)(24)
        Dim nuds() As NumericUpDown = {NudCustom0, NudCustom1, NudCustom2, NudCustom3, NudCustom4}
        For i As Integer = 0 To 4
            ' The custom norm names come from rules rows 18 to 22, column 0, so they are the same
            ' for every student of the class; only the counts are per student.
            Boxes(i).Text = main.DtRules(c).Rows(18 + i)(0)
            nuds(i).Value = main.DtPoints(c).Rows(ss)(28 + i)
        Next
        ' exits: count 8, total seconds 23; tardies: count 33, total seconds 34
        NudExit.Value = main.DtPoints(c).Rows(ss)(8)
        ' The Tag keeps the total as whole seconds for SaveBoxes and EditTime_Click; Val turns a
        ' blank or non-numeric cell into 0.
        TxtTotalExit.Tag = CInt(Val(main.DtPoints(c).Rows(ss)(23)))
        ConvertSeconds(TxtTotalExit.Tag)
        TxtTotalExit.Text = Converted
        ' Resets Converted to 0:00:00 so the average shows zero, without dividing, when there are
        ' no exits.
        ConvertSeconds(0)
        ' The average goes through Val into an Integer and so is rounded; e.g. 305 seconds over 2
        ' exits is 152.5, stored as 152 and shown as 0:02:32.
        If NudExit.Value > 0 Then ConvertSeconds(TxtTotalExit.Tag / NudExit.Value)
        TxtAverageExit.Text = Converted
        NudTardies.Value = main.DtPoints(c).Rows(ss)(33)
        TxtTotalLate.Tag = CInt(Val(main.DtPoints(c).Rows(ss)(34)))
        ConvertSeconds(TxtTotalLate.Tag)
        TxtTotalLate.Text = Converted
        ConvertSeconds(0)
        If NudTardies.Value > 0 Then ConvertSeconds(TxtTotalLate.Tag / NudTardies.Value)
        TxtAverageLate.Text = Converted
        ' Column 2 holds the seat index of the student this one must not sit by; 40 means none, so
        ' only values below 40 are looked up for a name.
        If main.DtStudInt(c).Rows(ss)(2) < 40 Then
            txtNotSitBy.Text = main.DtStudStr(c).Rows(main.DtStudInt(c).Rows(ss)(2))(1)
        Else
            txtNotSitBy.Text = ""
        End If
        cbAssigned.Checked = main.DtStudInt(c).Rows(ss)(0) = 1
        cbAbsent.Checked = main.DtStudInt(c).Rows(ss)(1) = 1
        CbNeverSelect.Checked = main.DtStudInt(c).Rows(ss)(11) = 1
        RtbBehaviorLog.Text = main.DtStudStr(c).Rows(ss)(7)
        RtbAttendanceLog.Clear()
        ' Attendance rows belong to a student by the name in column 0; columns 1 and 2 are joined
        ' with two spaces, one line per row.
        For r As Integer = 0 To main.DtAttendanceLogs(c).Rows.Count - 1
            If main.DtAttendanceLogs(c).Rows(r)(0) = txtName.Text Then
                RtbAttendanceLog.AppendText(main.DtAttendanceLogs(c).Rows(r)(1) & "  " & main.DtAttendanceLogs(c).Rows(r)(2) & Environment.NewLine)
            End If
        Next
        FillingBoxes = "no"
    End Sub

    ''' <summary>
    ''' Writes the boxes back to the student's rows and redraws the seat chart.
    ''' </summary>
    Private Sub SaveBoxes()
        Dim c As Integer = main.SelectedClass
        Dim ss As Integer = main.selectedSeat
        main.DtStudStr(c).Rows(ss)(1) = txtName.Text
        ' Reverses the slash display from FillBoxes, so "3/14" is stored as "3.14".
        main.DtStudStr(c).Rows(ss)(4) = txtBDay.Text.Replace("/", ".")
        main.DtPoints(c).Rows(ss)(4) = nudPoints.Value
        main.DtPoints(c).Rows(ss)(0) = nudSelected.Value
        main.DtPoints(c).Rows(ss)(13) = nudCellBan.Value
        ' The check box is not written back; only a ban of zero clears flag 12, and a nonzero ban
        ' leaves the stored flag as it was.
        If nudCellBan.Value = 0 Then main.DtPoints(c).Rows(ss)(12) = 0
        main.DtPoints(c).Rows(ss)(11) = nudCellCount.Value
        main.DtPoints(c).Rows(ss)(16) = NudFoodBan.Value
        If NudFoodBan.Value = 0 Then main.DtPoints(c).Rows(ss)(15) = 0
        main.DtPoints(c).Rows(ss)(14) = NudFoodCount.Value
        main.DtPoints(c).Rows(ss)(17) = NudPrepared.Value
        main.DtPoints(c).Rows(ss)(18) = NudTask.Value
        main.DtPoints(c).Rows(ss)(19) = NudTalk.Value
        main.DtPoints(c).Rows(ss)(20) = NudOther.Value
        main.DtPoints(c).Rows(ss)(21) = NudGoldStar.Value
        main.DtPoints(c).Rows(ss)(22) = NudAbsent.Value
        main.DtPoints(c).Rows(ss)(24) = NudCleanUp.Value
        Dim nuds() As NumericUpDown = {NudCustom0, NudCustom1, NudCustom2, NudCustom3, NudCustom4}
        For i As Integer = 0 To 4
            main.DtPoints(c).Rows(ss)(28 + i) = nuds(i).Value
        Next
        main.DtPoints(c).Rows(ss)(8) = NudExit.Value
        ' Seconds loaded in FillBoxes, or replaced by EditTime_Click if a new time was typed.
        main.DtPoints(c).Rows(ss)(23) = TxtTotalExit.Tag
        main.DtPoints(c).Rows(ss)(33) = NudTardies.Value
        main.DtPoints(c).Rows(ss)(34) = TxtTotalLate.Tag
        ' Clear took the partner away
        If txtNotSitBy.Text = "" And main.DtStudInt(c).Rows(ss)(2) < 40 Then
            If main.DtStudInt(c).Rows(main.DtStudInt(c).Rows(ss)(2))(2) = ss Then main.DtStudInt(c).Rows(main.DtStudInt(c).Rows(ss)(2))(2) = 40
            main.DtStudInt(c).Rows(ss)(2) = 40
        End If
        main.DtStudInt(c).Rows(ss)(0) = If(cbAssigned.Checked, 1, 0)
        main.DtStudInt(c).Rows(ss)(1) = If(cbAbsent.Checked, 1, 0)
        main.DtStudInt(c).Rows(ss)(11) = If(CbNeverSelect.Checked, 1, 0)
        main.DtStudStr(c).Rows(ss)(7) = RtbBehaviorLog.Text
        ' Clear emptied the attendance log
        If RtbAttendanceLog.Text = "" Then
            ' Walks backwards so that RemoveAt does not shift rows still to be checked; rows are
            ' matched by the name in txtName as it stands at save time.
            For r As Integer = main.DtAttendanceLogs(c).Rows.Count - 1 To 0 Step -1
                If main.DtAttendanceLogs(c).Rows(r)(0) = txtName.Text Then main.DtAttendanceLogs(c).Rows.RemoveAt(r)
            Next
        End If
        ' Main recomputes from the tables just written; the seat pictures are redrawn only when
        ' fullFlash, warmupsOn and TextAreaOn are all "no".
        main.Birthdays()
        main.PopulateCMSRandom()
        If main.fullFlash = "no" And main.warmupsOn = "no" And main.TextAreaOn = "no" Then main.PictureSetter()
    End Sub

    ''' <summary>
    ''' Seconds as h:mm:ss, left in Converted (CompareClasses reads it after each call).
    ''' </summary>
    Public Sub ConvertSeconds(seconds)
        ' The parameter is untyped and goes through Val, so it takes Integer Tags, quotients and
        ' strings alike; a fractional value is rounded to whole seconds.
        Dim total As Integer = Val(seconds)
        ' Hours are not capped, e.g. 3725 gives 1:02:05 and 90000 gives 25:00:00.
        Converted = total \ 3600 & ":" & Format((total \ 60) Mod 60, "00") & ":" & Format(total Mod 60, "00")
    End Sub

    ''' <summary>
    ''' A change of the cell or food count changes the points by the norm's points (Class Norms
    ''' rules row by the toolbar icon's level, as main tracks it).
    ''' </summary>
    Private Sub NudCount_ValueChanged(sender As Object, e As EventArgs) Handles nudCellCount.ValueChanged, NudFoodCount.ValueChanged
        If FillingBoxes = "no" Then
            ' The norm row is 3 plus the class's cell level in DtClassesInt column 32; for food it
            ' is 6 plus column 33.
            Dim norm As Integer = 3 + main.DtClassesInt.Rows(main.SelectedClass)(32)
            If sender Is NudFoodCount Then norm = 6 + main.DtClassesInt.Rows(main.SelectedClass)(33)
            ' Points move by the count's step times the rule's points in column 2; e.g. a count
            ' raised from 1 to 2 with a rule of 5 takes 5 points off, and lowering it puts them
            ' back.
            nudPoints.Value -= (sender.Value - sender.Tag) * Val(main.DtRules(main.SelectedClass).Rows(norm)(2))
        End If
        ' Runs on every change, including during FillBoxes, so the Tag always holds the previous
        ' count for the next difference.
        sender.Tag = sender.Value
    End Sub

    ''' <summary>
    ''' Total time out or late, typed as h:mm:ss; the seconds are kept in the box's Tag until saved.
    ''' </summary>
    Private Sub EditTime_Click(sender As Object, e As EventArgs) Handles PicEditExit.Click, TxtTotalExit.DoubleClick, PicEditTardy.Click, TxtTotalLate.DoubleClick
        Dim box As TextBox = TxtTotalExit
        ' The icon and double-click of the tardy row edit the late total; every other sender edits
        ' the exit total.
        If sender Is PicEditTardy Or sender Is TxtTotalLate Then box = TxtTotalLate
        TimeEdit = InputBox("Total time (h:mm:ss)", Me.Text, box.Text)
        If TimeEdit = "" Then Exit Sub
        Valid = "no"
        ' "H:mm:ss" accepts hours 0 to 23 only, so an entry of 24 hours or more is refused; e.g.
        ' "1:05:30" is stored as 3930 seconds.
        If Date.TryParseExact(TimeEdit, "H:mm:ss", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Passback) Then Valid = "yes"
        If Valid = "yes" Then
            box.Tag = Passback.Hour * 3600 + Passback.Minute * 60 + Passback.Second
            ConvertSeconds(box.Tag)
            box.Text = Converted
        Else
            MsgBox("Please use the format h:mm:ss")
        End If
    End Sub

    Private Sub PicStudentProfile_Click(sender As Object, e As EventArgs) Handles picStudentProfile.Click
        ' The picture is read again from main afterwards so the dialog shows whatever
        ' ChangePicture left for this seat.
        main.ChangePicture()
        picStudentProfile.Image = main.StudentPicture(main.selectedSeat)
    End Sub

    ''' <summary>
    ''' "Set points to class average": the mean points of the students in the class.
    ''' </summary>
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Dim students As Integer = 0
        main.totalPoints = 0
        ' All 40 seats are scanned; those named "empty" are not counted, and the selected student
        ' is included.
        For s As Integer = 0 To 39
            If main.DtStudStr(main.SelectedClass).Rows(s)(1) <> "empty" Then
                main.totalPoints += main.DtPoints(main.SelectedClass).Rows(s)(4)
                students += 1
            End If
        Next
        ' With no students the average keeps whatever value main held before.
        If students > 0 Then main.averagePoints = main.totalPoints / students
        nudPoints.Value = main.averagePoints
    End Sub

    Private Sub BtnClearSitBy_Click(sender As Object, e As EventArgs) Handles btnClearSitBy.Click
        ' Only the text is cleared; SaveBoxes does the unlinking when it finds the box empty.
        txtNotSitBy.Text = ""
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click, BtnClearA.Click
        ' Only the box is cleared; the stored log changes when Save or OK writes the boxes back.
        If MsgBox("Clear this log?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If sender Is BtnClear Then
                RtbBehaviorLog.Clear()
            Else
                RtbAttendanceLog.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the incident or attendance log as an RTF file, as ExitLog exports.
    ''' </summary>
    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles BtnExport.Click, BtnExportA.Click
        Dim title As String = "Incident Log"
        Dim log As String = RtbBehaviorLog.Text
        If sender Is BtnExportA Then
            title = "Attendance Log"
            log = RtbAttendanceLog.Text
        End If
        ' Backslashes are escaped first so that the backslashes added for braces are not doubled;
        ' e.g. "a{b}" becomes "a\{b\}", and line feeds become RTF line breaks.
        log = log.Replace("\", "\\").Replace("{", "\{").Replace("}", "\}").Replace(vbLf, " \line ")
        ' The title and name are in bold and are followed by a blank line; the control renders the
        ' string so SaveFile can write it as RTF.
        RtbExport.Rtf = "{\rtf1\ansi \b " & title & " for " & txtName.Text & " \b0 \line \line " & log & "}"
        Dim saveFileDialog1 As New SaveFileDialog With {
            .InitialDirectory = main.CD & "\logfiles",
            .FileName = txtName.Text & " " & title,
            .DefaultExt = "rtf",
            .Filter = "RTF Files|*.rtf"
        }
        If saveFileDialog1.ShowDialog = DialogResult.OK And saveFileDialog1.FileName.Length > 0 Then
            ' IsFileOpen reports through main.thisFileInUse, which is read on the next line.
            main.IsFileOpen(saveFileDialog1.FileName)
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
            Else
                RtbExport.SaveFile(saveFileDialog1.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' "Remove Student": the seat becomes an empty desk (it keeps its place).
    ''' </summary>
    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Dim c As Integer = main.SelectedClass
        Dim ss As Integer = main.selectedSeat
        If MsgBox("Remove " & txtName.Text & " from the class?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' String columns are reset to the StartingStudStr defaults, so the name becomes
            ' whatever default it holds.
            For col As Integer = 0 To main.DtStudStr(c).Columns.Count - 1
                main.DtStudStr(c).Rows(ss)(col) = main.StartingStudStr(col)
            Next
            For col As Integer = 0 To main.DtStudInt(c).Columns.Count - 1
                ' DtStudInt columns 4 to 7 are kept as they are and every other column is reset to
                ' that seat's starting value.
                If col < 4 Or col > 7 Then main.DtStudInt(c).Rows(ss)(col) = main.StartingDtStudInt(ss, col)
            Next
            For col As Integer = 0 To main.DtPoints(c).Columns.Count - 1
                main.DtPoints(c).Rows(ss)(col) = 0
            Next
            ' Every seat that named this one as its partner is set to 40, so no link points at the
            ' emptied seat.
            For s As Integer = 0 To 39
                If main.DtStudInt(c).Rows(s)(2) = ss Then main.DtStudInt(c).Rows(s)(2) = 40
            Next
            main.Birthdays()
            main.PopulateCMSRandom()
            If main.fullFlash = "no" And main.warmupsOn = "no" And main.TextAreaOn = "no" Then main.PictureSetter()
            ' Closes without SaveBoxes, so the reset rows are not overwritten by the boxes still
            ' on screen.
            Me.Close()
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' Saves but keeps the dialog open; a birthday that WrongDate refuses skips the save.
        If Not EnterBirthdays.WrongDate(txtBDay.Text, txtName.Text) Then SaveBoxes()
    End Sub

    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' a birthday that Enter Birthdays would refuse keeps the profile open
        If EnterBirthdays.WrongDate(txtBDay.Text, txtName.Text) Then Exit Sub
        SaveBoxes()
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Discards edits and typed times made since the last Save; anything Save already wrote
        ' stays in main's tables.
        Me.Close()
    End Sub

End Class
