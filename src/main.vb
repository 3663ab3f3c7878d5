' Declares the controls and form-wide state of the main Windows Forms window as one piece of a
' partial class, so every other piece of main reads and writes these same fields. Designer
' controls are held Friend WithEvents so Handles clauses can attach to them, and several control
' kinds also have an array field of the same type that starts empty. Per-slot data lives in
' numbered DataTable fields, eight per set and nine for DtCourse, each set beside an array of the
' same type. No field has an initializer, so arrays and objects begin as Nothing, numbers as zero
' and String flags as Nothing. The file ends with an imported SendMessage and WM_APPCOMMAND volume
' constants whose types match its parameters.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports GartaZo.DsClasses
Imports GartaZo.DsExport
Imports GartaZo.DsPoints
Imports GartaZo.DsSortOrder
Imports GartaZo.DsStudents

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These boxes are declared WithEvents, so a method whose Handles clause names one of them is
    ''' wired to it, and assigning a different PictureBox to the field moves that wiring to the new
    ''' object. The seats() array declared below is a separate field and reaches these boxes only
    ''' once they are stored into it.
    ''' </summary>
    Friend WithEvents seat29 As PictureBox
    Friend WithEvents seat23 As PictureBox
    Friend WithEvents seat38 As PictureBox
    Friend WithEvents seat32 As PictureBox
    Friend WithEvents seat28 As PictureBox
    Friend WithEvents seat22 As PictureBox
    Friend WithEvents seat37 As PictureBox
    Friend WithEvents seat27 As PictureBox
    Friend WithEvents seat30 As PictureBox
    Friend WithEvents seat31 As PictureBox
    Friend WithEvents seat21 As PictureBox
    Friend WithEvents seat20 As PictureBox
    ''' <summary>
    ''' Friend access lets other classes in the same assembly reach these labels directly. Like the
    ''' seat boxes, they are separate from the lblPart() array, so a loop over lblPart() sees only
    ''' what has been placed in it.
    ''' </summary>
    Friend WithEvents lblPart00 As Label
    ''' <summary>
    ''' The TmiClassMenus() array below is a separate field of the same item type, so code that
    ''' walks that array does not see these items unless they were stored in it.
    ''' </summary>
    Friend WithEvents tmiClass3 As ToolStripMenuItem
    Friend WithEvents tmiClass4 As ToolStripMenuItem
    Friend WithEvents tmiClass5 As ToolStripMenuItem
    Friend WithEvents tmiClass6 As ToolStripMenuItem
    Friend WithEvents tmiClass7 As ToolStripMenuItem
    Friend WithEvents tmiClass0 As ToolStripMenuItem
    Friend WithEvents lblPart02 As Label
    Friend WithEvents lblPart03 As Label
    Friend WithEvents lblPart04 As Label
    Friend WithEvents lblPart05 As Label
    Friend WithEvents lblPart06 As Label
    Friend WithEvents lblPart07 As Label
    Friend WithEvents lblPart09 As Label
    Friend WithEvents lblPart10 As Label
    Friend WithEvents lblPart11 As Label
    Friend WithEvents lblPart12 As Label
    Friend WithEvents lblPart13 As Label
    Friend WithEvents lblPart14 As Label
    Friend WithEvents lblPart15 As Label
    Friend WithEvents lblPart16 As Label
    Friend WithEvents lblPart17 As Label
    Friend WithEvents lblPart18 As Label
    Friend WithEvents lblPart19 As Label
    Friend WithEvents tmiViewNormal As ToolStripMenuItem
    Friend WithEvents picBalloons As PictureBox
    Friend WithEvents tmiSaveCurrent As ToolStripMenuItem
    Friend WithEvents tmiLoadSaved As ToolStripMenuItem
    Friend WithEvents picCellPhone As PictureBox
    Friend WithEvents lbBdays As ListBox
    Friend WithEvents picTarget As PictureBox
    ''' <summary>
    ''' Both timers are WithEvents fields, so their handlers attach through Handles clauses, and
    ''' neither timer raises anything until it is enabled or started.
    ''' </summary>
    Friend WithEvents tmrClock As Timer
    Friend WithEvents lblClock As Label
    Friend WithEvents lblDate As Label
    Friend WithEvents lblBell As Label
    Friend WithEvents picBell As PictureBox
    Friend WithEvents lblTestWidth As Label
    Friend WithEvents tmrBdays As Timer
    Friend WithEvents ToolTip As ToolTip
    ''' <summary>
    ''' The schedule items run from A to G, with G declared further down, which is one letter more
    ''' than the save-layout and load-layout items that stop at F. TmiSchedules() is a separate
    ''' array field.
    ''' </summary>
    Friend WithEvents tmiBellSchedules As ToolStripMenuItem
    Friend WithEvents tmiScheduleA As ToolStripMenuItem
    Friend WithEvents tmiScheduleB As ToolStripMenuItem
    Friend WithEvents tmiScheduleC As ToolStripMenuItem
    Friend WithEvents tmiScheduleD As ToolStripMenuItem
    Friend WithEvents tmiScheduleE As ToolStripMenuItem
    Friend WithEvents tmiScheduleF As ToolStripMenuItem
    Friend WithEvents EditSchedulesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tmiSaveLayoutA As ToolStripMenuItem
    Friend WithEvents tmiSaveLayoutB As ToolStripMenuItem
    Friend WithEvents tmiSaveLayoutC As ToolStripMenuItem
    Friend WithEvents tmiSaveLayoutD As ToolStripMenuItem
    Friend WithEvents tmiSaveLayoutE As ToolStripMenuItem
    ''' <summary>
    ''' The capital T differs from its siblings, but VB identifiers are case-insensitive, so
    ''' tmiSaveLayoutF and TmiSaveLayoutF name this same field.
    ''' </summary>
    Friend WithEvents TmiSaveLayoutF As ToolStripMenuItem
    Friend WithEvents tmiLoadA As ToolStripMenuItem
    Friend WithEvents tmiLoadB As ToolStripMenuItem
    Friend WithEvents tmiLoadC As ToolStripMenuItem
    Friend WithEvents tmiLoadD As ToolStripMenuItem
    Friend WithEvents tmiLoadE As ToolStripMenuItem
    Friend WithEvents tmiLoadF As ToolStripMenuItem
    Friend WithEvents btnBack As Button
    Friend WithEvents btnReverse As Button
    Friend WithEvents btnPause As Button
    Friend WithEvents btnForward As Button
    Friend WithEvents btnTime As Button
    Friend WithEvents picCalendar As PictureBox
    Friend WithEvents picFillTarget As PictureBox
    Friend WithEvents tmiFlashRandom As ToolStripMenuItem
    Friend WithEvents TmiPlanning As ToolStripMenuItem
    Friend WithEvents tmiLessonPlanner As ToolStripMenuItem
    Friend WithEvents SetBuilderToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents tmiQnA As ToolStripMenuItem
    Friend WithEvents tmiScheduleG As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As ToolStripSeparator
    Friend WithEvents TmiHideSequenceNumbers As ToolStripMenuItem
    Friend WithEvents TmiClearSelectedStudent As ToolStripMenuItem
    Friend WithEvents TmiUnhideAll As ToolStripMenuItem
    Friend WithEvents TmiUnhide As ToolStripMenuItem
    Friend WithEvents TmiSelectLeft As ToolStripMenuItem
    Friend WithEvents TmiSelectRight As ToolStripMenuItem
    Friend WithEvents PicFillCalendar As PictureBox
    Friend WithEvents PicFillBdays As PictureBox
    Friend WithEvents PicFillActivities As PictureBox
    Friend WithEvents TmiReverse As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As ToolStripSeparator
    ''' <summary>
    ''' Eight rename items, A through H, which is one letter more than the schedule items and two
    ''' more than the layout items.
    ''' </summary>
    Friend WithEvents TmiRenameA As ToolStripMenuItem
    Friend WithEvents TmiRenameB As ToolStripMenuItem
    Friend WithEvents TmiRenameC As ToolStripMenuItem
    Friend WithEvents TmiRenameD As ToolStripMenuItem
    Friend WithEvents TmiRenameE As ToolStripMenuItem
    Friend WithEvents TmiRenameF As ToolStripMenuItem
    Friend WithEvents TmiRenameG As ToolStripMenuItem
    Friend WithEvents TmiRenameH As ToolStripMenuItem
    Friend WithEvents GbNudChallenge As GroupBox
    Friend WithEvents TmiUndo As ToolStripMenuItem
    Friend WithEvents TmiInstallKey As ToolStripMenuItem
    Friend WithEvents tmiSetStart As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents TmiShowHidePoints As ToolStripMenuItem
    Friend WithEvents TmiShowHideNames As ToolStripMenuItem
    Friend WithEvents TmiClearGoldStars As ToolStripMenuItem
    Friend WithEvents TmiNewDay As ToolStripMenuItem
    Friend WithEvents Btn5050 As Button
    Friend WithEvents CutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TmiTardy As ToolStripMenuItem
    Friend WithEvents TmiContinue As ToolStripMenuItem
    Friend WithEvents TmiStartOver As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents TmiContinuePractice As ToolStripMenuItem
    Friend WithEvents TmiStartOverPractice As ToolStripMenuItem
    Friend WithEvents TmiReveal As ToolStripMenuItem
    Friend WithEvents GBSplash As GroupBox
    Friend WithEvents TmiEditInWord As ToolStripMenuItem
    Friend WithEvents TmiBackgrounds As ToolStripMenuItem
    Friend WithEvents TmiCheckForUpdates As ToolStripMenuItem
    Friend WithEvents TmiResetLayout As ToolStripMenuItem
    Friend WithEvents TmiViewWhiteboardOrFlash As ToolStripMenuItem
    Friend WithEvents Tmi15Sec As ToolStripMenuItem

    'declare all variables as global so they can be used by all verbs in all partial classes. 

    Private VersionNumber As String
    Public CD As String
    ''' <summary>
    ''' Object() after As and name() before As are two spellings of the same declaration: an
    ''' unbounded one-dimensional array that stays Nothing until New or ReDim gives it a size.
    ''' Object elements hold boxed values, so a number read back from one needs a conversion.
    ''' </summary>
    Public StartingClassesInt As Object()
    Public StartingClassesStr() As String
    ''' <summary>
    ''' Two-dimensional arrays keep a rank of two for their whole life. ReDim Preserve can change
    ''' only the last dimension, so growing the first dimension means copying into a new array.
    ''' </summary>
    Public Layouts(,) As String
    Public StartingDtStudInt(,) As Object
    Public StartingStudStr() As String
    Public DemoClassArray(,) As String
    Public Backgrounds() As Object
    Public StartingDtSortOrder() As Object
    Public StartingDtCourses() As Object
    Public bDayArray(,) As String
    Public nextBdays() As Integer
    Public nextDates() As Integer
    Public saved(,) As Integer
    Public ChallengeWavs(,) As Object
    Public ChallengeFails(,) As Object
    Public ChallengeSucceed(,) As Object
    Public Sounds(,) As Object
    ''' <summary>
    ''' Integer fields start at zero, so index 0 counts as selected before any assignment. Indexing
    ''' a per-slot array such as DtPoints() with this value while that array is still Nothing throws
    ''' a NullReferenceException.
    ''' </summary>
    Public SelectedClass As Integer
    Public selectedSeat As Integer
    ''' <summary>
    ''' These control arrays are declared without bounds, and each needs New or ReDim before an
    ''' element is set. An element stores a reference, so changing a property through the array
    ''' changes the same control that is reached through its named field.
    ''' </summary>
    Public seats() As PictureBox
    Public lblPart() As Label
    Public lblName() As Label
    Public lblSelected() As Label
    Public LblLate() As Label
    Public LblExit() As Label
    Public GbSeats() As Panel
    Public txtWarmups() As RichTextBox
    Public txtAnswers() As RichTextBox
    Public picWuStudents() As PictureBox
    Public picWuStudentsx() As PictureBox
    Public PicEditAs() As PictureBox
    Public PicEditWs() As PictureBox
    Public btnA() As Button
    Public classSize As Integer
    ''' <summary>
    ''' These are Integer arrays, and after a ReDim without Preserve every element is zero again,
    ''' which wipes any values stored in them.
    ''' </summary>
    Public wuASflag() As Integer
    Public ShowingAnswers() As Integer
    Public wuSeats() As Integer
    Public textWU() As String
    Public wuPrevSS() As Integer
    Public FlashPrevSS() As Integer
    Public ChallengePrevSS() As Integer
    ''' <summary>
    ''' Most flags in this class are Strings rather than Booleans. An unassigned String is Nothing,
    ''' and VB's = operator treats Nothing as equal to an empty string, so a flag that was never set
    ''' compares equal to an empty string.
    ''' </summary>
    Public warmupsOn As String
    Public fullFlash As String
    Public TextAreaOn As String
    Public SequenceNumbers As Integer
    Public FlashWhite As String
    ''' <summary>
    ''' This is a two-dimensional grid of menu items, placed beside the one-dimensional item arrays
    ''' that follow it, and all of them are Nothing until they are sized.
    ''' </summary>
    Public TmiLayoutSubmenus(,) As ToolStripMenuItem
    Public TmiLayoutsClasses() As ToolStripMenuItem
    Public TmiLoadLayouts() As ToolStripMenuItem
    Public TmiSaveLayouts() As ToolStripMenuItem
    Public TmiSchedules() As ToolStripMenuItem
    Public TmiClassMenus() As ToolStripMenuItem
    Public DsStudents As DsStudents
    ''' <summary>
    ''' If DtLayouts() is filled from these numbered fields, it holds references to the same
    ''' DataTable objects. Row edits then show through both names, but assigning a new table to a
    ''' numbered field leaves the array element pointing at the previous table.
    ''' </summary>
    Public DtLayouts0 As DataTable
    Public DtLayouts1 As DataTable
    Public DtLayouts2 As DataTable
    Public DtLayouts3 As DataTable
    Public DtLayouts4 As DataTable
    Public DtLayouts5 As DataTable
    Public DtLayouts6 As DataTable
    Public DtLayouts7 As DataTable
    Public DtLayouts() As DataTable
    ''' <summary>
    ''' The first table is named DtPoints0 and the rest DtPoints01 through DtPoints07. The student,
    ''' sort-order, schedule, rules and log sets follow the same pattern, so any code that forms
    ''' these names from an index has to treat zero differently.
    ''' </summary>
    Public DtPoints0 As DataTable
    Public DtPoints01 As DataTable
    Public DtPoints02 As DataTable
    Public DtPoints03 As DataTable
    Public DtPoints04 As DataTable
    Public DtPoints05 As DataTable
    Public DtPoints06 As DataTable
    Public DtPoints07 As DataTable
    Public DtPoints() As DataTable
    Public DtStudInt0 As DataTable
    Public DtStudInt01 As DataTable
    Public DtStudInt02 As DataTable
    Public DtStudInt03 As DataTable
    Public DtStudInt04 As DataTable
    Public DtStudInt05 As DataTable
    Public DtStudInt06 As DataTable
    Public DtStudInt07 As DataTable
    Public DtStudInt() As DataTable
    Public DtStudStr0 As DataTable
    Public DtStudStr01 As DataTable
    Public DtStudStr02 As DataTable
    Public DtStudStr03 As DataTable
    Public DtStudStr04 As DataTable
    Public DtStudStr05 As DataTable
    Public DtStudStr06 As DataTable
    Public DtStudStr07 As DataTable
    Public DtStudStr() As DataTable
    Public DtSortOrder0 As DataTable
    Public DtSortOrder01 As DataTable
    Public DtSortOrder02 As DataTable
    Public DtSortOrder03 As DataTable
    Public DtSortOrder04 As DataTable
    Public DtSortOrder05 As DataTable
    Public DtSortOrder06 As DataTable
    Public DtSortOrder07 As DataTable
    Public DtSortOrder() As DataTable
    Public DsClasses As DsClasses
    ''' <summary>
    ''' DtClassesInt and DtClassesStr use the same Int and Str split as the per-slot student tables,
    ''' but as one table each rather than as a numbered set.
    ''' </summary>
    Public DtClassesInt As DataTable
    Public DtClassesStr As DataTable
    Public DtClassAverages As DataTable
    Public DtSummaryOptions As DataTable
    Public Dtsounds As DataTable
    Public DsLessonPlanner As DsLessonPlanner
    ''' <summary>
    ''' There are nine course tables, DtCourse0 through DtCourse8, one more than every other
    ''' numbered set, so a loop sized for the eight-table sets would miss DtCourse8.
    ''' </summary>
    Public DtCourse0 As DataTable
    Public DtCourse1 As DataTable
    Public DtCourse2 As DataTable
    Public DtCourse3 As DataTable
    Public DtCourse4 As DataTable
    Public DtCourse5 As DataTable
    Public DtCourse6 As DataTable
    Public DtCourse7 As DataTable
    Public DtCourse8 As DataTable
    Public DtCourses() As DataTable
    Public DtCourseNames As DataTable
    ''' <summary>
    ''' VB ignores case, so this field effectively shares its name with its type DsImpExpLp, as
    ''' DsQnA does with DsQna below.
    ''' </summary>
    Public DsImpExpLP As DsImpExpLp
    Public DtImpExpLP As DataTable
    Public DsSchedules As DsSchedules
    ''' <summary>
    ''' DtSchedulesOther is declared apart from the eight numbered schedule tables and the
    ''' DtSchedules() array.
    ''' </summary>
    Public DtSchedulesOther As DataTable
    Public DtSchedules0 As DataTable
    Public DtSchedules01 As DataTable
    Public DtSchedules02 As DataTable
    Public DtSchedules03 As DataTable
    Public DtSchedules04 As DataTable
    Public DtSchedules05 As DataTable
    Public DtSchedules06 As DataTable
    Public DtSchedules07 As DataTable
    Public DtSchedules() As DataTable
    Public DsRules As DsRules
    Public DtRules0 As DataTable
    Public DtRules01 As DataTable
    Public DtRules02 As DataTable
    Public DtRules03 As DataTable
    Public DtRules04 As DataTable
    Public DtRules05 As DataTable
    Public DtRules06 As DataTable
    Public DtRules07 As DataTable
    Public DtRules() As DataTable
    'tables for exit logs
    Public DtExitLog0 As DataTable
    Public DtExitLog01 As DataTable
    Public DtExitLog02 As DataTable
    Public DtExitLog03 As DataTable
    Public DtExitLog04 As DataTable
    Public DtExitLog05 As DataTable
    Public DtExitLog06 As DataTable
    Public DtExitLog07 As DataTable
    Public DtExitLogs() As DataTable
    Public DtAttendanceLog0 As DataTable
    Public DtAttendanceLog01 As DataTable
    Public DtAttendanceLog02 As DataTable
    Public DtAttendanceLog03 As DataTable
    Public DtAttendanceLog04 As DataTable
    Public DtAttendanceLog05 As DataTable
    Public DtAttendanceLog06 As DataTable
    Public DtAttendanceLog07 As DataTable
    Public DtAttendanceLogs() As DataTable
    Public DtExitOptions As DataTable
    Public DtConsequences As DataTable
    Public DsQnA As DsQna
    Public DtQnA As DataTable
    Public DsQnaAll As DsQnaAll
    Public DtQnAFlash As DataTable
    Public DtQnACourse As DataTable
    Public DtQnAPractice As DataTable
    Public DtAllClasses As DataTable
    Public dnsitby As String
    Public sizer As Integer
    Public enlarged As String
    Public origFlashLineHeight As Integer
    Public origFlashLineWidth As Integer
    ''' <summary>
    ''' Date is a value type, so before assignment this field holds Date.MinValue rather than
    ''' Nothing, and comparing it with Nothing in VB compares it with that default value.
    ''' </summary>
    Public computerDate As Date
    Private MainLoad As String
    Private WaitSeconds As Integer
    ''' <summary>
    ''' Inside this class the names month and day bind to these String fields ahead of the
    ''' Microsoft.VisualBasic Month and Day functions. Those functions must therefore be called with
    ''' qualification, as in DateAndTime.Month(...).
    ''' </summary>
    Public month As String
    Public day As String
    Public newDate As String
    ''' <summary>
    ''' An ArrayList stores Object elements, so each item must be cast when it is read back, and the
    ''' list itself is Nothing until it is created with New.
    ''' </summary>
    Private UnsortedStudents As ArrayList
    Public cn As Integer
    Public ln As Integer
    Public classloaded As String
    Public whiteboardloaded As String
    Private BansExist As String
    Public FlashChanged As String
    Public PracticeChanged As String
    Public courseNumber As Integer
    Public strSchoolStart As String 'used for attendance log reports
    Public strSchoolEnd As String 'used for attendance log reports
    Public dblCurrentDate As Double
    Public BDOpen As Integer 'temp 0= no forms open, 1 = form open
    Private lbTargetsCurrent As Integer
    Private lbTargetsPrevious As Integer
    Private lbCalendarCurrent As Integer
    Private lbCalendarPrevious As Integer
    Private lbActivitiesCurrent As Integer
    Private lbActivitiesPrevious As Integer
    Private lbBdaysCurrent As Integer
    Private lbBdaysPrevious As Integer
    Private NextBday As Integer
    Private nextseconds As Integer
    Private BdaysLeft As Integer
    Public sec As Integer
    Public Folder As String
    Private lbLongestItem As Integer
    Public extraSpace As Integer
    Private PicMoveWidth As Integer
    Private collapsed As String
    Private BoxEdit As Integer
    Private EditInstructions As String
    Private EditFlash1 As String
    Private EditFlash2 As String
    Private EditFlashPartner As String
    Private EditInstInt As Integer
    Private EditFlash1int As Integer
    Private EditFlash2int As Integer
    Private EditEnabled As String
    Private ShowHideChanged As String
    Private CurrentActivity As Integer
    Private LessonStarted As String
    Private SelectedCourse As Integer
    Private selectedLesson As Integer
    Private ResizedTargets As String
    Private ResizedBdays As String
    Private ResizedActivities As String
    Private ResizedCalendar As String
    Private CuPadding As Integer
    Private PrepPadding As Integer
    Private NextDate As Integer
    Private nextDateseconds As Integer
    Private importantDates() As String
    Private ActivitySeconds As Integer
    Private ActSeconds As Integer
    Private ActMinutes As Integer
    Private StrActSeconds As String
    Private StrActMinutes As String
    Private nextAct As Integer
    Private NextTarget As Integer
    Private NextTargetseconds As Integer
    Private Targets() As String
    Private loaded As Object
    Private ValidLayout As String
    Private newname As String
    Private OtherClassLayout As String
    Public seatx As Integer
    Public seaty As Integer
    Public seat As Integer
    Private IsDragging As Boolean ' flag to signal when the mouse is moving
    ''' <summary>
    ''' Point is a structure, so both fields start at (0, 0). Assigning one to the other copies the
    ''' coordinates instead of sharing an object.
    ''' </summary>
    Private StartPoint As System.Drawing.Point
    Private EndPoint As System.Drawing.Point
    Private GreenStudent As Integer
    Private menuX As Integer
    Private menuY As Integer
    Public student As Integer
    Public s1 As Integer
    Public s2 As Integer
    Private SitByMsg As String
    Private ClassClosedStudentsOut As String
    Public learning As String
    Public c As Integer
    Public d As Integer
    Public e As Integer
    Public x As Integer
    Public y As Integer
    Public x1 As Integer
    Public y1 As Integer
    Public x2 As Integer
    Public y2 As Integer
    Private LoopCount As Integer
    Private PreviousLocations(,) As String
    Private moveX As Integer
    Private moveY As Integer
    Private moving As String
    Private movetime As Integer
    Public currentStudent As Integer
    Private tempcs As Integer
    Private ffPosition As String
    Public prevCS As Integer
    Private SeatImage As String
    Public totalSelections As Integer
    Public averageSelections As Integer
    Public totalPoints As Integer
    Public averagePoints As Integer
    Private paused As String
    ''' <summary>
    ''' These three ArrayList fields are each Nothing until they are created, so calling Add on one
    ''' before New throws a NullReferenceException.
    ''' </summary>
    Private cards1 As ArrayList
    Private cards2 As ArrayList
    Private cards3 As ArrayList
    Private newCards As String
    Private buttonMode As String
    Private Shuffled As String
    Public timerSwitch As String
    Private interval As Integer
    Private seconds As Integer
    Private q As Integer
    Private swap As Integer
    Private flop As String
    Private CurrentQ As Integer
    Private PreviousDirection As Integer
    Private CurrentDirection As Integer
    Private musicStarted As String
    Private CardsRead As Object
    Public flashfile As String
    Private c1 As Integer
    Private c2 As Integer
    Private holdCard1 As String
    Private holdCard2 As String
    Private holdcard3 As String
    Private shuffleTicks As Integer
    Public warmups1 As ArrayList
    Public warmups2 As ArrayList
    Public OriginalT1Text As String
    Private reversed As String
    Private AddNofQ As Integer
    Private Endwith As Integer
    Private NumberOfQuestions As Integer
    Public groupNumber As Integer
    Public MultipleChoice As String
    Private ShowAllQuestions As String
    Private previousPrac As String
    Private MCGroupNumber As Integer
    Private wuPicH As Integer
    Private wuPicW As Integer
    Private picSelectW As Integer
    Private MCAddNofQ As Integer
    Private FiftyFiftyOn As String
    Private MCLetters() As String
    Private RandomAnswer As Integer
    Private LastQ As Integer
    Private Rollover As Integer
    Public whichWU As Integer
    Private OutofStudents As String
    Private OutofFlashStudents As String
    Private TotalPresent As Integer
    Private TotalFlashPresent As Integer
    Private TotalSelected As Integer
    Private TotalFlashSelected As Integer
    Private rePick As String
    Private Order() As Integer
    Private OrderNum As Integer
    Private Whichsound As Integer
    Public losePoint As String
    Public RCStudent As String
    Public RCstudentOn As String
    Public PrevRCStudent As String
    Private menu0Name As String
    Private AbsentCheck As Integer
    Private TardyCheck As Integer
    Private TxtStudentSS As Integer
    Private RcStudentTag As Integer 'records what seat selected with right click is tagged with ss
    Private LogLine As String
    Public PromptedInfo As String
    Public PromptedOption As String
    Public CombinedPrompts As String
    Private StudentsOut As Integer
    Public BehaviorWarning As String
    Public RulesText As String
    Private sbRules As Object
    ''' <summary>
    ''' Undo state is held in separate scalar fields for each kind of action, so each field keeps
    ''' only one previous value at a time, and a second action overwrites it.
    ''' </summary>
    Private SelectedSeatUndoExit As Integer
    Private StudstrItem7UndoExit As String
    Private SelectedRuleUndoExit As Integer
    Private SelectedNormUndoExit As Integer
    Private SelectedSeatUndoRule As Integer
    Private StudstrItem7UndoRule As String
    Private StudstrItem8UndoRule As String
    Private SelectedRuleUndoRule As Integer
    Private SelectedNormUndoRule As Integer
    Private RuleUndo As Integer
    Private SelectedSeatUndoGold As Integer
    Private SelectedSeatUndoTime As Integer
    Private SelectedSeatUndoExitTotalTime As Integer
    Private GoldStarUndo As Integer
    Private StudstrItem7UndoGold As String
    Private ExitUndo As Integer
    Public Cancelled As String
    Private ExitLogTemp As String
    Public ExitDifSeconds As Integer
    Public ExitAdjustedClock As Date
    Public TotalSeconds As Integer
    Public StartSeconds As Integer
    Public DifSeconds As Integer
    Public SelectedNorm As Integer
    Private ffmulti As String
    Private WhichSub As String
    Private wuPosition As Object
    Private EditW() As Integer
    Private EditA() As Integer
    Private EditTxtW() As String
    Private EditTxtA() As String
    Private EditWuPartner As String
    Public TargetHidden As Object
    Public timerSeconds As Integer
    Public timerMinutes As Integer
    Private timerDirection As Integer
    Public hold45 As Integer
    Public hold46 As Integer
    Public hold47 As Integer
    Public hold48 As Integer
    Public hold56 As Integer
    Public hold57 As Integer
    Public hold58 As Integer
    Public hold59 As Integer
    Public hold60 As Integer
    Public hold61 As Integer
    Public hold62 As Integer
    Public hold63 As Integer
    Private clockStartStop As String
    ''' <summary>
    ''' Each of these four Date fields is accompanied by Hours, Minutes and Seconds fields and a
    ''' TotSeconds field, so the same moment can be held in three forms at once.
    ''' </summary>
    Private EndBellDt As Date
    Private BegBellDt As Date
    Private BegBreakDt As Date
    Private EndBreakDt As Date
    Private EndBellHours As Integer
    Private EndBellMinutes As Integer
    Private EndBellSeconds As Integer
    Private BegBellHours As Integer
    Private BegBellMinutes As Integer
    Private BegBellSeconds As Integer
    Private BegBreakHours As Integer
    Private BegBreakMinutes As Integer
    Private BegBreakSeconds As Integer
    Private EndBreakHours As Integer
    Private EndBreakMinutes As Integer
    Private EndBreakSeconds As Integer
    Private BreakTime As Integer
    Private BeginClassTotSeconds As Integer
    Private BeginBreakTotSeconds As Integer
    Private EndBreakTotSeconds As Integer
    Private EndClassTotSeconds As Integer
    Private BegAndEndSeconds As Integer
    Private Clockdt As Date
    Private ClockHours As Integer
    Private ClockMinutes As Integer
    Private ClockSeconds As Integer
    Private CuMinutes As Integer
    Private CuSeconds As Integer
    Private PrepMinutes As Integer
    Private PrepSeconds As Integer
    Private CleanUpOn As Integer
    Private PrepTimeOn As Integer
    Private PrepTimeSeconds As Integer
    ''' <summary>
    ''' This is an auto-implemented property, so VB creates a hidden backing field for it. Being a
    ''' Double, it reads 0.0 until it is set.
    ''' </summary>
    Public Property Volume As Double
    Private TimeDiffCU As Integer
    Private TimeDiffPrep As Integer
    Public CurrentTime As Integer
    Private Flasher As Integer
    Private TimerStarted As String
    Private SuppressActivitySound As Object
    Private ClassInSession As String
    Private ActTimerPaused As String
    Public adjustedClock As Date
    Public computerClock As Date
    Private ClockColorsChanged As String
    Private WaitingForBreak As String
    Private StayInClass As String
    Private ManualBreak As String
    Private breakOn As String
    Private StartedClassLate As String
    Public BSOpen As Integer
    Public LPOpen As Integer
    Public SBOpen As Integer ' temporary 0=window closed 1= window open
    Public QnAOpen As Integer
    Private OverrideToday As Integer
    Public RenameOpen As Integer
    Public bdaySpinner As String
    Private HappyBirthdaySong As String
    Public SelectedRule As Integer
    Private leftPoints As Integer
    Private rightPoints As Integer
    Private flashstep As String
    Public Challenge As String
    Public TwoOnTwo As String
    Private SelectingStudents As String
    Private qt As Integer
    Public NameOnTop As String 'indicates whether the name is on top when seats are enlarged
    Private AutoWithStudent As String
    ' windows location and size
    Public formX As Integer
    Public formy As Integer
    Public formh As Integer
    Public formw As Integer
    Private titleBarHeight As Integer
    Private ExtraSpacestored As Integer
    Private TotalExtraSpace As Integer
    Private TbTotalW As Integer
    Private FontSize As Integer
    Private Expanding As String
    Private Collapsing As String
    Private TimerMode As Integer
    Private IntervalRound As Integer
    Private TextArea As Integer ' also use this as whether the text area is already open flag
    Public thisFileInUse As String
    Private outputRTF As String
    Private output1Lesson As String
    Public SummaryOpen As Integer
    Private lessonNumber As Integer
    Private VolTime As Integer 'will change the volume level if, after the program is started, it reaches a set time 
    Private VolReady As String
    Private AudioToPlay As Object
    Private PicFlashTime As Integer 'for flashing text (timer runs when text first appears)
    Private SortTicks As Integer 'ticks for 1 second delay before flash line gets sorted (if selected parts are run)
    Private PicNameColor As Integer 'to reset color of flash line if multiline is stripped of formatting or if move student colors when students change.
    Private Mode As String 'used by picLesson click (in partial class of that form) to help restore singleline flash if other backgrounds are open when it is clicked
    Private PicTargetClicked As String 'flag to track if the lesson plan picTarget was clicked and if the lesson planner form is open
    Public WhiteBoard As String 'flag to indicate what is displaying in the flash line/area
    Private WbFile As String 'file name for the maximized instance of the white board
    Private FromSetupRTF As String 'flag to detect whether imported RTF is being imported from BS form, or Q&A form
    ''' <summary>
    ''' Declared as UInteger to match the Msg parameter of SendMessage, so the value is passed
    ''' without a conversion.
    ''' </summary>
    Private Const WM_APPCOMMAND As UInteger = &H319
    ''' <summary>
    ''' For WM_APPCOMMAND the command goes in the high word of lParam, so this value is sent as
    ''' &amp;HA shifted left 16 bits, which gives 10 × 65,536 = 655,360 (&amp;HA0000). Volume down
    ''' and mute become 589,824 and 524,288 in the same way.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_UP As UInteger = &HA
    Private Const APPCOMMAND_VOLUME_DOWN As UInteger = &H9
    Private Const APPCOMMAND_VOLUME_MUTE As UInteger = &H8
    Private mute As String
    Private ZoomChanged As String
    Private ZoomChangedWb As String 'flag to test if whiteboard zoom changed to restore original state (although if color change persists, additional code needs to be written)
    Private CtrlKey As String 'flag used to identify whether a textbox that keydown or keyup events is part of a combination key

    'Use declaration, like figure below, instead of Imports to import Windows commands such as PInvoke
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function SendMessage(hWnd As IntPtr, Msg As UInteger, wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function

End Class
