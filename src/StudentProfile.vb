<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StudentProfile
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class attach with Handles clauses,
    ''' and assigning a new control to one of these fields moves those handlers to the new control.
    ''' </summary>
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
    ''' This array is declared without a size, so it is Nothing until it is assigned. Any code that
    ''' reads it before then must check for Nothing or it will throw.
    ''' </summary>
    Public Boxes As TextBox()
    ''' <summary>
    ''' Dim at class level makes this field Private. As a Date it starts as Date.MinValue rather
    ''' than Nothing, so an unset value cannot be told apart from a stored minimum date.
    ''' </summary>
    Dim Passback As Date
    ''' <summary>
    ''' Public so that other forms can read and write it directly. Like every String field here, it
    ''' starts as Nothing, not as an empty string.
    ''' </summary>
    Public TimeEdit As String
    Public Converted As String
    ''' <summary>
    ''' This is a Private String. Any test on it must allow for Nothing until it is first assigned.
    ''' </summary>
    Dim Valid As String
    Dim FillingBoxes As String

End Class
