<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BellSchedules
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtA1 As TextBox
    Friend WithEvents txtA2 As TextBox
    Friend WithEvents txtA3 As TextBox
    Friend WithEvents txtA4 As TextBox
    Friend WithEvents txtA5 As TextBox
    Friend WithEvents txtA6 As TextBox
    Friend WithEvents txtA7 As TextBox
    Friend WithEvents txtA0 As TextBox
    Friend WithEvents txtB1 As TextBox
    Friend WithEvents txtB2 As TextBox
    Friend WithEvents txtB3 As TextBox
    Friend WithEvents txtB4 As TextBox
    Friend WithEvents txtB5 As TextBox
    Friend WithEvents txtB6 As TextBox
    Friend WithEvents txtB7 As TextBox
    Friend WithEvents txtB0 As TextBox
    Friend WithEvents lblTitle As Label
    Friend WithEvents BtnOK As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents LblMyClock As Label
    Friend WithEvents txtAdjust As TextBox
    Friend WithEvents RbAhead As RadioButton
    Friend WithEvents RbBehind As RadioButton
    Friend WithEvents cbSchedules As ComboBox
    Friend WithEvents RbM0 As RadioButton
    Friend WithEvents RbM7 As RadioButton
    Friend WithEvents RbM6 As RadioButton
    Friend WithEvents RbM5 As RadioButton
    Friend WithEvents RbM4 As RadioButton
    Friend WithEvents RbM3 As RadioButton
    Friend WithEvents RbM2 As RadioButton
    Friend WithEvents RbM1 As RadioButton
    Friend WithEvents LblMon As Label
    Friend WithEvents TxtB As TextBox
    Friend WithEvents TxtC As TextBox
    Friend WithEvents TxtD As TextBox
    Friend WithEvents TxtE As TextBox
    Friend WithEvents TxtF As TextBox
    Friend WithEvents TxtG As TextBox
    Friend WithEvents TxtH As TextBox
    Friend WithEvents TxtA As TextBox
    Friend WithEvents LblScheduleNames As Label
    Friend WithEvents RbT7 As RadioButton
    Friend WithEvents RbT6 As RadioButton
    Friend WithEvents RbT5 As RadioButton
    Friend WithEvents RbT4 As RadioButton
    Friend WithEvents RbT3 As RadioButton
    Friend WithEvents RbT2 As RadioButton
    Friend WithEvents RbT1 As RadioButton
    Friend WithEvents RbT0 As RadioButton
    Friend WithEvents LblTues As Label
    Friend WithEvents RbW7 As RadioButton
    Friend WithEvents RbW6 As RadioButton
    Friend WithEvents RbW5 As RadioButton
    Friend WithEvents RbW4 As RadioButton
    Friend WithEvents RbW3 As RadioButton
    Friend WithEvents RbW2 As RadioButton
    Friend WithEvents RbW1 As RadioButton
    Friend WithEvents RbW0 As RadioButton
    Friend WithEvents LblWed As Label
    Friend WithEvents RbTh7 As RadioButton
    Friend WithEvents RbTh6 As RadioButton
    Friend WithEvents RbTh5 As RadioButton
    Friend WithEvents RbTh4 As RadioButton
    Friend WithEvents RbTh3 As RadioButton
    Friend WithEvents RbTh2 As RadioButton
    Friend WithEvents RbTh1 As RadioButton
    Friend WithEvents RbTh0 As RadioButton
    Friend WithEvents LblThurs As Label
    Friend WithEvents RbF7 As RadioButton
    Friend WithEvents RbF6 As RadioButton
    Friend WithEvents RbF5 As RadioButton
    Friend WithEvents RbF4 As RadioButton
    Friend WithEvents RbF3 As RadioButton
    Friend WithEvents RbF2 As RadioButton
    Friend WithEvents RbF1 As RadioButton
    Friend WithEvents RbF0 As RadioButton
    Friend WithEvents LblFri As Label
    Friend WithEvents LblDaysTitle As Label
    Friend WithEvents LblFormat As Label
    Friend WithEvents LblOurBell As Label
    Friend WithEvents TxtClass0 As TextBox
    Friend WithEvents TxtClass7 As TextBox
    Friend WithEvents TxtClass6 As TextBox
    Friend WithEvents TxtClass5 As TextBox
    Friend WithEvents TxtClass4 As TextBox
    Friend WithEvents TxtClass3 As TextBox
    Friend WithEvents TxtClass2 As TextBox
    Friend WithEvents TxtClass1 As TextBox
    Friend WithEvents LblEndBreak As Label
    Friend WithEvents LblEndClass As Label
    Friend WithEvents LblBeginBreak As Label
    Friend WithEvents LblBeginClass As Label
    Friend WithEvents LblClass As Label
    Friend WithEvents TxtBB0 As TextBox
    Friend WithEvents TxtEB0 As TextBox
    Friend WithEvents TxtBB7 As TextBox
    Friend WithEvents TxtEB7 As TextBox
    Friend WithEvents TxtBB6 As TextBox
    Friend WithEvents TxtEB6 As TextBox
    Friend WithEvents TxtBB5 As TextBox
    Friend WithEvents TxtEB5 As TextBox
    Friend WithEvents TxtBB4 As TextBox
    Friend WithEvents TxtEB4 As TextBox
    Friend WithEvents TxtBB3 As TextBox
    Friend WithEvents TxtEB3 As TextBox
    Friend WithEvents TxtBB2 As TextBox
    Friend WithEvents TxtEB2 As TextBox
    Friend WithEvents TxtBB1 As TextBox
    Friend WithEvents TxtEB1 As TextBox
    Friend WithEvents PanSchedules As Panel
    Friend WithEvents PanDays As Panel
    Friend WithEvents PanClock As Panel
    Friend WithEvents PanFriday As Panel
    Friend WithEvents PanThursday As Panel
    Friend WithEvents PanWednesday As Panel
    Friend WithEvents PanTuesday As Panel
    Friend WithEvents PanMonday As Panel
    Friend WithEvents Panel2 As Panel

    Dim DayOfWeek As String ' Day of the week that we are working on, text
    Dim z As Integer    ' Index for lots of loops

    ' Arrays of controls
    Public ClassNames() As TextBox
    Public ScheduleNames() As TextBox
    Public RadButtons(,) As RadioButton
    Public BeginClassBoxes() As TextBox
    Public EndClassBoxes() As TextBox
    Public BeginBreakBoxes() As TextBox
    Public EndBreakBoxes() As TextBox
    Public Labels() As Label

    Dim loaded As String
    Dim invalid As String
    Dim TestTime As String

End Class
