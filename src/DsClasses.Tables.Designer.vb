Option Strict Off
Option Explicit On

Partial Public Class DsClasses
    Inherits Global.System.Data.DataSet
    
    Private tableDtClassesInt As DtClassesIntDataTable
    
    Private tableDtClassesStr As DtClassesStrDataTable
    
    Private tableDtClassAverages As DtClassAveragesDataTable
    
    Private tableDtSummaryOptions As DtSummaryOptionsDataTable
    
    Private tableDtSounds As DtSoundsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsClasses"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsClasses.xsd"
        Me.EnforceConstraints = true
        Me.tableDtClassesInt = New DtClassesIntDataTable()
        MyBase.Tables.Add(Me.tableDtClassesInt)
        Me.tableDtClassesStr = New DtClassesStrDataTable()
        MyBase.Tables.Add(Me.tableDtClassesStr)
        Me.tableDtClassAverages = New DtClassAveragesDataTable()
        MyBase.Tables.Add(Me.tableDtClassAverages)
        Me.tableDtSummaryOptions = New DtSummaryOptionsDataTable()
        MyBase.Tables.Add(Me.tableDtSummaryOptions)
        Me.tableDtSounds = New DtSoundsDataTable()
        MyBase.Tables.Add(Me.tableDtSounds)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtClassesIntRowChangeEventHandler(ByVal sender As Object, ByVal e As DtClassesIntRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtClassesStrRowChangeEventHandler(ByVal sender As Object, ByVal e As DtClassesStrRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtClassAveragesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtClassAveragesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtSoundsRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSoundsRowChangeEvent)
    
    Partial Public Class DtClassesIntDataTable
        
        Private columnPicWidth As Global.System.Data.DataColumn
        
        Private columnPicHeight As Global.System.Data.DataColumn
        
        Private columnLblWidth As Global.System.Data.DataColumn
        
        Private columnLblHeightAdd As Global.System.Data.DataColumn
        
        Private columnPicFontSize As Global.System.Data.DataColumn
        
        Private columnOrigPicWidth As Global.System.Data.DataColumn
        
        Private columnOrigPicHeight As Global.System.Data.DataColumn
        
        Private columnOrigLblWidth As Global.System.Data.DataColumn
        
        Private columnOrigLblHeight As Global.System.Data.DataColumn
        
        Private columnOrigPicFontSize As Global.System.Data.DataColumn
        
        Private columnPicSizeFactor As Global.System.Data.DataColumn
        
        Private columnClassSize As Global.System.Data.DataColumn
        
        Private columnToolbarFontSize As Global.System.Data.DataColumn
        
        Private columnTextAreaFontSize As Global.System.Data.DataColumn
        
        Private columnFullFlassFontSize As Global.System.Data.DataColumn
        
        Private columnPracticeFontSize As Global.System.Data.DataColumn
        
        Private columnTimerMinutes As Global.System.Data.DataColumn
        
        Private columnTimerSeconds As Global.System.Data.DataColumn
        
        Private columnIntervalMinutes As Global.System.Data.DataColumn
        
        Private columnIntervalSeconds As Global.System.Data.DataColumn
        
        Private columnPicturePadding As Global.System.Data.DataColumn
        
        Private columnBreakMinutes As Global.System.Data.DataColumn
        
        Private columnBreakSeconds As Global.System.Data.DataColumn
        
        Private columnCleanupMinutes As Global.System.Data.DataColumn
        
        Private columnCleanupSeconds As Global.System.Data.DataColumn
        
        Private columnChallengeMinutes As Global.System.Data.DataColumn
        
        Private columnChallengSeconds As Global.System.Data.DataColumn
        
        Private columnNumberDesks As Global.System.Data.DataColumn
        
        Private columnLessonNumber As Global.System.Data.DataColumn
        
        Private columnPracGrpNumber As Global.System.Data.DataColumn
        
        Private columnExtraSpace As Global.System.Data.DataColumn
        
        Private columnDayOfWeek As Global.System.Data.DataColumn
        
        Private columnCellPic As Global.System.Data.DataColumn
        
        Private columnFoodPic As Global.System.Data.DataColumn
        
        Private columnTalkPic As Global.System.Data.DataColumn
        
        Private columnBathPic As Global.System.Data.DataColumn
        
        Private columnBellSchedule As Global.System.Data.DataColumn
        
        Private columnCourseNumber As Global.System.Data.DataColumn
        
        Private columnOrigPictPadding As Global.System.Data.DataColumn
        
        Private columnBorderPercent As Global.System.Data.DataColumn
        
        Private columnPicRatio As Global.System.Data.DataColumn
        
        Private columnDefaultVol As Global.System.Data.DataColumn
        
        Private columnMusicVol As Global.System.Data.DataColumn
        
        Private columnWindowVol As Global.System.Data.DataColumn
        
        Private columnEmergencyZoom As Global.System.Data.DataColumn
        
        Private columnLpZoom As Global.System.Data.DataColumn
        
        Private columnActZoom As Global.System.Data.DataColumn
        
        Private columnWBZoom As Global.System.Data.DataColumn
        
        Private columnPrepMinutes As Global.System.Data.DataColumn
        
        Private columnPrepSeconds As Global.System.Data.DataColumn
        
        Private columnPicHiddenXtra As Global.System.Data.DataColumn
        
        Private columnOpenZoom As Global.System.Data.DataColumn
        
        Private columnAboutZoom As Global.System.Data.DataColumn
        
        Private columnNormsZoom As Global.System.Data.DataColumn
        
        Private columnWhichWav As Global.System.Data.DataColumn
        
        Private columnDeductAll As Global.System.Data.DataColumn
        
        Private columnNumOfQuestions As Global.System.Data.DataColumn
        
        Private _columnPracRand_Seq As Global.System.Data.DataColumn
        
        Private _columnFlashRand_Seq As Global.System.Data.DataColumn
        
        Private columnPracReverse As Global.System.Data.DataColumn
        
        Private columnFlashReverse As Global.System.Data.DataColumn
        
        Private columnPracPrev As Global.System.Data.DataColumn
        
        Private columnPracAll As Global.System.Data.DataColumn
        
        Private columnFlashMode As Global.System.Data.DataColumn
        
        Private columnNormalFull As Global.System.Data.DataColumn
        
        Private columnFlashSeqenceNum As Global.System.Data.DataColumn
        
        Private columnSmallFlashMode As Global.System.Data.DataColumn
        
        Private columnSmallRandSeq As Global.System.Data.DataColumn
        
        Private columnSmallSeqNums As Global.System.Data.DataColumn
        
        Private columnSmallReversed As Global.System.Data.DataColumn
        
        Private columnChallengeFlashMode1 As Global.System.Data.DataColumn
        
        Private columnChallengeRandSeq1 As Global.System.Data.DataColumn
        
        Private columnChallengelSeqNums1 As Global.System.Data.DataColumn
        
        Private columnChallengeReversed1 As Global.System.Data.DataColumn
        
        Private columnCompFlashMode2 As Global.System.Data.DataColumn
        
        Private columnCompRandSeq2 As Global.System.Data.DataColumn
        
        Private columnCompSeqNums2 As Global.System.Data.DataColumn
        
        Private columnCompReversed2 As Global.System.Data.DataColumn
        
        Private columnPracticeMode As Global.System.Data.DataColumn
        
        Private columnWhichLayout As Global.System.Data.DataColumn
        
        Private columnBdTopIndex As Global.System.Data.DataColumn
        
        Private columnOrderNumber As Global.System.Data.DataColumn
        
        Private columnMcRandSeq As Global.System.Data.DataColumn
        
        Private columnMcReversed As Global.System.Data.DataColumn
        
        Private columnLastFlashSeqNum As Global.System.Data.DataColumn
        
        Private columnMCGroupNumber As Global.System.Data.DataColumn
        
        Private columnBackground As Global.System.Data.DataColumn
        
        Private columnAnimate As Global.System.Data.DataColumn
        
        Private columnToleranceX As Global.System.Data.DataColumn
        
        Private columnToleranceY As Global.System.Data.DataColumn
        
        Private columnDaysSoFar As Global.System.Data.DataColumn
        
        Private columnAddPoints As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtClassesInt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LblWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLblWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LblHeightAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLblHeightAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrigPicWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigPicWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrigPicHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigPicHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrigLblWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigLblWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrigLblHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigLblHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrigPicFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigPicFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicSizeFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicSizeFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClassSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ToolbarFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolbarFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TextAreaFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextAreaFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FullFlassFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullFlassFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TimerMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimerMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TimerSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimerSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntervalMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IntervalSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicturePaddingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicturePadding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BreakMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BreakSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CleanupMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleanupMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CleanupSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleanupSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChallengeMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChallengeMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChallengSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChallengSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumberDesksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberDesks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LessonNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLessonNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracGrpNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracGrpNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExtraSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraSpace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DayOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayOfWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CellPicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FoodPicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodPic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TalkPicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalkPic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BathPicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBathPic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BellScheduleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBellSchedule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CourseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourseNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrigPictPaddingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigPictPadding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BorderPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorderPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DefaultVolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultVol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MusicVolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMusicVol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WindowVolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindowVol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmergencyZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LpZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLpZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ActZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WBZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWBZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrepMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrepSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PicHiddenXtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicHiddenXtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OpenZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AboutZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAboutZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NormsZoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormsZoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WhichWavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhichWav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DeductAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeductAll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumOfQuestionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumOfQuestions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _PracRand_SeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPracRand_Seq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _FlashRand_SeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnFlashRand_Seq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracReverseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracReverse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashReverseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashReverse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracPrev
            End Get
        End Property
    End Class
    
    Partial Public Class DtClassesStrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtClassesStr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
    Partial Public Class DtClassAveragesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnPercent = MyBase.Columns("Percent")
            Me.columnAbsence = MyBase.Columns("Absence")
            Me.columnTardies = MyBase.Columns("Tardies")
            Me.columnTardyTime = MyBase.Columns("TardyTime")
            Me.columnExits = MyBase.Columns("Exits")
            Me.columnExitTime = MyBase.Columns("ExitTime")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnFood = MyBase.Columns("Food")
            Me.columnTalk = MyBase.Columns("Talk")
            Me.columnPrep = MyBase.Columns("Prep")
            Me.columnClean = MyBase.Columns("Clean")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCustom0 = MyBase.Columns("Custom0")
            Me.columnCusomt1 = MyBase.Columns("Cusomt1")
            Me.columnCustom2 = MyBase.Columns("Custom2")
            Me.columnCustom3 = MyBase.Columns("Custom3")
            Me.columnCustom4 = MyBase.Columns("Custom4")
            Me.columnStars = MyBase.Columns("Stars")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnPercent = New Global.System.Data.DataColumn("Percent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercent)
            Me.columnAbsence = New Global.System.Data.DataColumn("Absence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsence)
            Me.columnTardies = New Global.System.Data.DataColumn("Tardies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTardies)
            Me.columnTardyTime = New Global.System.Data.DataColumn("TardyTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTardyTime)
            Me.columnExits = New Global.System.Data.DataColumn("Exits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExits)
            Me.columnExitTime = New Global.System.Data.DataColumn("ExitTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitTime)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnFood = New Global.System.Data.DataColumn("Food", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood)
            Me.columnTalk = New Global.System.Data.DataColumn("Talk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk)
            Me.columnPrep = New Global.System.Data.DataColumn("Prep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrep)
            Me.columnClean = New Global.System.Data.DataColumn("Clean", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClean)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnCustom0 = New Global.System.Data.DataColumn("Custom0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom0)
            Me.columnCusomt1 = New Global.System.Data.DataColumn("Cusomt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusomt1)
            Me.columnCustom2 = New Global.System.Data.DataColumn("Custom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom2)
            Me.columnCustom3 = New Global.System.Data.DataColumn("Custom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom3)
            Me.columnCustom4 = New Global.System.Data.DataColumn("Custom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom4)
            Me.columnStars = New Global.System.Data.DataColumn("Stars", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStars)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSummaryOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSummaryOptionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSummaryOptions"
        End Sub
    End Class
    
    Partial Public Class DtSoundsDataTable
        
        Private columnActivityChange As Global.System.Data.DataColumn
        
        Private columnBeginBreak As Global.System.Data.DataColumn
        
        Private columnEndBreak As Global.System.Data.DataColumn
        
        Private columnCleanupZipper As Global.System.Data.DataColumn
        
        Private columnCorrect As Global.System.Data.DataColumn
        
        Private columnDing As Global.System.Data.DataColumn
        
        Private columnDoor As Global.System.Data.DataColumn
        
        Private columnPrepared As Global.System.Data.DataColumn
        
        Private columnSchoolBell As Global.System.Data.DataColumn
        
        Private columnSelectStudent As Global.System.Data.DataColumn
        
        Private columnSlurpy As Global.System.Data.DataColumn
        
        Private columnGoldStar As Global.System.Data.DataColumn
        
        Private columnSwoosh As Global.System.Data.DataColumn
        
        Private columnTalking As Global.System.Data.DataColumn
        
        Private columnTimerFinish As Global.System.Data.DataColumn
        
        Private columnTimerStart As Global.System.Data.DataColumn
        
        Private columnVibrate As Global.System.Data.DataColumn
        
        Private columnYelp As Global.System.Data.DataColumn
        
        Private columnHappyBirthday As Global.System.Data.DataColumn
        
        Private columnShuffle As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtSoundsRowChanging As DtSoundsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtSoundsRowChanged As DtSoundsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtSoundsRowDeleting As DtSoundsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtSoundsRowDeleted As DtSoundsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSounds"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtClassesStrRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtClassesStr As DtClassesStrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtClassesStr = CType(Me.Table,DtClassesStrDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtClassAveragesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtClassAverages As DtClassAveragesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtClassAverages = CType(Me.Table,DtClassAveragesDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSummaryOptionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtSummaryOptions As DtSummaryOptionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSummaryOptions = CType(Me.Table,DtSummaryOptionsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSoundsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtSounds As DtSoundsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSounds = CType(Me.Table,DtSoundsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DtClassesIntRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtClassesIntRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtClassesIntRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtClassesIntRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DtClassesStrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtClassesStrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtClassesStrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtClassesStrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DtClassAveragesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtClassAveragesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtClassAveragesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtClassAveragesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DtSoundsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtSoundsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtSoundsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtSoundsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
