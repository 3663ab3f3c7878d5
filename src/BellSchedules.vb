' Defines the bell schedule form, which holds eight built-in period tables and groups the
' designer's controls into arrays indexed by period (0 to 7). The constructor builds these arrays,
' so they can be used by index once construction finishes. On load, the form centres itself over
' the main form and reads the selected class's schedule number from column 36 of
' main.DtClassesInt. It then lists the first eight schedule names from main.DtSchedulesOther,
' selects that number, sets loaded to "yes" and finally calls FillBoxes.
Imports System.Drawing.Text

Partial Public Class BellSchedules

    'VARIABLES
    Dim AppData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)

    ''' <summary>
    ''' Each table has eight rows (periods 0 to 7) of four "hh:mm" strings: class start, break
    ''' start, break end, class end, matching the label order. Times use a 12-hour clock with no
    ''' AM/PM, so "12:50" is followed by "01:45". "00:00" marks an unused break.
    ''' </summary>
    Public Schedule0(,) As String = {{"07:15", "00:00", "00:00", "08:10"}, {"08:15", "00:00", "00:00", "09:15"}, {"09:20", "00:00", "00:00", "10:15"}, {"10:20", "00:00", "00:00", "11:15"}, {"11:20", "00:00", "00:00", "11:45"}, {"12:50", "00:00", "00:00", "01:45"}, {"01:50", "00:00", "00:00", "02:45"}, {"02:50", "00:00", "00:00", "03:45"}}
    Public Schedule01(,) As String = {{"08:15", "00:00", "00:00", "09:10"}, {"09:15", "00:00", "00:00", "10:05"}, {"10:10", "00:00", "00:00", "10:55"}, {"11:00", "00:00", "00:00", "11:45"}, {"12:20", "00:00", "00:00", "01:05"}, {"01:10", "00:00", "00:00", "01:55"}, {"02:00", "00:00", "00:00", "02:45"}, {"02:50", "00:00", "00:00", "03:35"}}
    Public Schedule02(,) As String = {{"07:00", "00:00", "00:00", "07:55"}, {"08:00", "00:00", "00:00", "08:55"}, {"09:00", "00:00", "00:00", "09:55"}, {"10:00", "00:00", "00:00", "10:55"}, {"11:30", "00:00", "00:00", "12:25"}, {"12:30", "00:00", "00:00", "01:25"}, {"01:30", "00:00", "00:00", "02:00"}, {"02:30", "00:00", "00:00", "03:25"}}
    Public Schedule03(,) As String = {{"09:15", "00:00", "00:00", "10:10"}, {"10:15", "00:00", "00:00", "10:55"}, {"11:00", "00:00", "00:00", "11:35"}, {"11:40", "00:00", "00:00", "12:15"}, {"12:50", "00:00", "00:00", "01:25"}, {"01:30", "00:00", "00:00", "02:05"}, {"02:10", "00:00", "00:00", "02:45"}, {"02:50", "00:00", "00:00", "03:25"}}
    ''' <summary>
    ''' Repeated row pairs (1–2, 3–4, 5–6) give two periods the same span, for example 08:15 to
    ''' 10:15.
    ''' </summary>
    Public Schedule04(,) As String = {{"07:15", "00:00", "00:00", "08:10"}, {"08:15", "00:00", "00:00", "10:15"}, {"08:15", "00:00", "00:00", "10:15"}, {"10:20", "00:00", "00:00", "12:15"}, {"10:20", "00:00", "00:00", "12:15"}, {"12:50", "00:00", "00:00", "02:45"}, {"12:50", "00:00", "00:00", "02:45"}, {"02:50", "00:00", "00:00", "03:45"}}
    Public Schedule05(,) As String = {{"07:15", "00:00", "00:00", "08:10"}, {"08:15", "00:00", "00:00", "08:45"}, {"08:50", "00:00", "00:00", "09:15"}, {"09:20", "00:00", "00:00", "09:45"}, {"09:50", "00:00", "00:00", "10:15"}, {"10:20", "00:00", "00:00", "10:45"}, {"10:50", "00:00", "00:00", "11:15"}, {"11:20", "00:00", "00:00", "11:45"}}
    Public Schedule06(,) As String = {{"07:15", "00:00", "00:00", "08:10"}, {"08:15", "00:00", "00:00", "09:15"}, {"09:20", "00:00", "00:00", "10:15"}, {"10:20", "00:00", "00:00", "11:15"}, {"11:20", "00:00", "00:00", "11:45"}, {"12:50", "00:00", "00:00", "01:45"}, {"01:50", "00:00", "00:00", "02:45"}, {"02:50", "00:00", "00:00", "03:45"}}
    ''' <summary>
    ''' Rows 3 and 4 are the only rows in any table with a real break: 10:45–11:35 class,
    ''' 11:35–12:15 break, then 12:15–01:05.
    ''' </summary>
    Public Schedule07(,) As String = {{"07:15", "00:00", "00:00", "08:10"}, {"08:15", "00:00", "00:00", "09:50"}, {"08:15", "00:00", "00:00", "09:50"}, {"10:45", "11:35", "12:15", "01:05"}, {"10:45", "11:35", "12:15", "01:05"}, {"01:10", "00:00", "00:00", "02:45"}, {"01:10", "00:00", "00:00", "02:45"}, {"10:05", "00:00", "00:00", "10:45"}}

    ''' <summary>
    ''' Eight rows, each a name followed by six zeros; the numbers become strings when stored in
    ''' this String array.
    ''' </summary>
    Public SchedulesOther(,) As String = {{"Regular", 0, 0, 0, 0, 0, 0}, {"Late 1 hr", 0, 0, 0, 0, 0, 0}, {"Late 1 hr + Advisory", 0, 0, 0, 0, 0, 0}, {"Late 2 hr", 0, 0, 0, 0, 0, 0}, {"2-hr block", 0, 0, 0, 0, 0, 0}, {"Early Release", 0, 0, 0, 0, 0, 0}, {"Assembly", 0, 0, 0, 0, 0, 0}, {"Special", 0, 0, 0, 0, 0, 0}}

    Public Sub New()
        ' Both flags are set before InitializeComponent, so they already hold "no" while the
        ' designer builds the controls.
        loaded = "no"
        invalid = "no"
        InitializeComponent()
        BeginClassBoxes = New TextBox() {txtA0, txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7}
        EndClassBoxes = New TextBox() {txtB0, txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7}
        BeginBreakBoxes = New TextBox() {TxtBB0, TxtBB1, TxtBB2, TxtBB3, TxtBB4, TxtBB5, TxtBB6, TxtBB7}
        EndBreakBoxes = New TextBox() {TxtEB0, TxtEB1, TxtEB2, TxtEB3, TxtEB4, TxtEB5, TxtEB6, TxtEB7}
        ClassNames = New TextBox() {TxtClass0, TxtClass1, TxtClass2, TxtClass3, TxtClass4, TxtClass5, TxtClass6, TxtClass7}
        ScheduleNames = New TextBox() {TxtA, TxtB, TxtC, TxtD, TxtE, TxtF, TxtG, TxtH}
        ' Rows are periods 0 to 7 and columns are Monday through Friday, so RadButtons(p, d) is
        ' period p on weekday d.
        RadButtons = New RadioButton(,) {{RbM0, RbT0, RbW0, RbTh0, RbF0}, {RbM1, RbT1, RbW1, RbTh1, RbF1}, {RbM2, RbT2, RbW2, RbTh2, RbF2}, {RbM3, RbT3, RbW3, RbTh3, RbF3}, {RbM4, RbT4, RbW4, RbTh4, RbF4}, {RbM5, RbT5, RbW5, RbTh5, RbF5}, {RbM6, RbT6, RbW6, RbTh6, RbF6}, {RbM7, RbT7, RbW7, RbTh7, RbF7}}
        Labels = New Label() {LblClass, LblBeginClass, LblBeginBreak, LblEndBreak, LblEndClass, LblMon, LblTues, LblWed, LblThurs, LblFri, LblOurBell, LblFormat}
    End Sub

    Private Sub BellSchedules_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()

        ' Centres on the main form: with main at x=100 and width 800, and this form 400 wide, x =
        ' 100 + 400 - 200 = 300.
        Me.Location = New Point(main.formX + main.formw / 2 - Width / 2, main.formy + main.formh / 2 - Height / 2)
        ' The value becomes a combo index, so it must be 0 to 7, or setting SelectedIndex throws
        ' ArgumentOutOfRangeException.
        z = main.DtClassesInt.Rows(main.SelectedClass)(36)

        cbSchedules.Items.Clear()
        For a = 0 To 7
            cbSchedules.Items.Add(main.DtSchedulesOther.Rows(a)(0))
        Next
        ' A selection-change event can fire here while loaded is still "no"; it is set to "yes"
        ' only after this line.
        cbSchedules.SelectedIndex = z

        loaded = "yes"
        Call FillBoxes()
    End Sub
End Class
