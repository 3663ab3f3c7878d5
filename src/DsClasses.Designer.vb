Partial Public Class DsClasses
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtClassesIntDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtClassesIntRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtClassesIntRowDeleted As DtClassesIntRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDtClassesIntRow(ByVal row As DtClassesIntRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtClassesIntRow( _
                    ByVal PicWidth As String,  _
                    ByVal PicHeight As String,  _
                    ByVal LblWidth As String,  _
                    ByVal LblHeightAdd As String,  _
                    ByVal PicFontSize As String,  _
                    ByVal OrigPicWidth As String,  _
                    ByVal OrigPicHeight As String,  _
                    ByVal OrigLblWidth As String,  _
                    ByVal OrigLblHeight As String,  _
                    ByVal OrigPicFontSize As String,  _
                    ByVal PicSizeFactor As String,  _
                    ByVal ClassSize As String,  _
                    ByVal ToolbarFontSize As String,  _
                    ByVal TextAreaFontSize As String,  _
                    ByVal FullFlassFontSize As String,  _
                    ByVal PracticeFontSize As String,  _
                    ByVal TimerMinutes As String,  _
                    ByVal TimerSeconds As String,  _
                    ByVal IntervalMinutes As String,  _
                    ByVal IntervalSeconds As String,  _
                    ByVal PicturePadding As String,  _
                    ByVal BreakMinutes As String,  _
                    ByVal BreakSeconds As String,  _
                    ByVal CleanupMinutes As String,  _
                    ByVal CleanupSeconds As String,  _
                    ByVal ChallengeMinutes As String,  _
                    ByVal ChallengSeconds As String,  _
                    ByVal NumberDesks As String,  _
                    ByVal LessonNumber As String,  _
                    ByVal PracGrpNumber As String,  _
                    ByVal ExtraSpace As String,  _
                    ByVal DayOfWeek As String,  _
                    ByVal CellPic As String,  _
                    ByVal FoodPic As String,  _
                    ByVal TalkPic As String,  _
                    ByVal BathPic As String,  _
                    ByVal BellSchedule As String,  _
                    ByVal CourseNumber As String,  _
                    ByVal OrigPictPadding As String,  _
                    ByVal BorderPercent As String,  _
                    ByVal PicRatio As String,  _
                    ByVal DefaultVol As String,  _
                    ByVal MusicVol As String,  _
                    ByVal WindowVol As String,  _
                    ByVal EmergencyZoom As String,  _
                    ByVal LpZoom As String,  _
                    ByVal ActZoom As String,  _
                    ByVal WBZoom As String,  _
                    ByVal PrepMinutes As String,  _
                    ByVal PrepSeconds As String,  _
                    ByVal PicHiddenXtra As String,  _
                    ByVal OpenZoom As String,  _
                    ByVal AboutZoom As String,  _
                    ByVal NormsZoom As String,  _
                    ByVal WhichWav As String,  _
                    ByVal DeductAll As String,  _
                    ByVal NumOfQuestions As String,  _
                    ByVal _PracRand_Seq As String,  _
                    ByVal _FlashRand_Seq As String,  _
                    ByVal PracReverse As String,  _
                    ByVal FlashReverse As String,  _
                    ByVal PracPrev As String,  _
                    ByVal PracAll As String,  _
                    ByVal FlashMode As String,  _
                    ByVal NormalFull As String,  _
                    ByVal FlashSeqenceNum As String,  _
                    ByVal SmallFlashMode As String,  _
                    ByVal SmallRandSeq As String,  _
                    ByVal SmallSeqNums As String,  _
                    ByVal SmallReversed As String,  _
                    ByVal ChallengeFlashMode1 As String,  _
                    ByVal ChallengeRandSeq1 As String,  _
                    ByVal ChallengelSeqNums1 As String,  _
                    ByVal ChallengeReversed1 As String,  _
                    ByVal CompFlashMode2 As String,  _
                    ByVal CompRandSeq2 As String,  _
                    ByVal CompSeqNums2 As String,  _
                    ByVal CompReversed2 As String,  _
                    ByVal PracticeMode As String,  _
                    ByVal WhichLayout As String,  _
                    ByVal BdTopIndex As String,  _
                    ByVal OrderNumber As String,  _
                    ByVal McRandSeq As String,  _
                    ByVal McReversed As String,  _
                    ByVal LastFlashSeqNum As String,  _
                    ByVal MCGroupNumber As String,  _
                    ByVal Background As String,  _
                    ByVal Animate As String,  _
                    ByVal ToleranceX As String,  _
                    ByVal ToleranceY As String,  _
                    ByVal DaysSoFar As String,  _
                    ByVal AddPoints As String) As DtClassesIntRow
            Dim rowDtClassesIntRow As DtClassesIntRow = CType(Me.NewRow,DtClassesIntRow)
            Dim columnValuesArray() As Object = New Object() {PicWidth, PicHeight, LblWidth, LblHeightAdd, PicFontSize, OrigPicWidth, OrigPicHeight, OrigLblWidth, OrigLblHeight, OrigPicFontSize, PicSizeFactor, ClassSize, ToolbarFontSize, TextAreaFontSize, FullFlassFontSize, PracticeFontSize, TimerMinutes, TimerSeconds, IntervalMinutes, IntervalSeconds, PicturePadding, BreakMinutes, BreakSeconds, CleanupMinutes, CleanupSeconds, ChallengeMinutes, ChallengSeconds, NumberDesks, LessonNumber, PracGrpNumber, ExtraSpace, DayOfWeek, CellPic, FoodPic, TalkPic, BathPic, BellSchedule, CourseNumber, OrigPictPadding, BorderPercent, PicRatio, DefaultVol, MusicVol, WindowVol, EmergencyZoom, LpZoom, ActZoom, WBZoom, PrepMinutes, PrepSeconds, PicHiddenXtra, OpenZoom, AboutZoom, NormsZoom, WhichWav, DeductAll, NumOfQuestions, _PracRand_Seq, _FlashRand_Seq, PracReverse, FlashReverse, PracPrev, PracAll, FlashMode, NormalFull, FlashSeqenceNum, SmallFlashMode, SmallRandSeq, SmallSeqNums, SmallReversed, ChallengeFlashMode1, ChallengeRandSeq1, ChallengelSeqNums1, ChallengeReversed1, CompFlashMode2, CompRandSeq2, CompSeqNums2, CompReversed2, PracticeMode, WhichLayout, BdTopIndex, OrderNumber, McRandSeq, McReversed, LastFlashSeqNum, MCGroupNumber, Background, Animate, ToleranceX, ToleranceY, DaysSoFar, AddPoints}
            rowDtClassesIntRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtClassesIntRow)
            Return rowDtClassesIntRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtClassesIntDataTable = CType(MyBase.Clone,DtClassesIntDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtClassesIntDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPicWidth = MyBase.Columns("PicWidth")
            Me.columnPicHeight = MyBase.Columns("PicHeight")
            Me.columnLblWidth = MyBase.Columns("LblWidth")
            Me.columnLblHeightAdd = MyBase.Columns("LblHeightAdd")
            Me.columnPicFontSize = MyBase.Columns("PicFontSize")
            Me.columnOrigPicWidth = MyBase.Columns("OrigPicWidth")
            Me.columnOrigPicHeight = MyBase.Columns("OrigPicHeight")
            Me.columnOrigLblWidth = MyBase.Columns("OrigLblWidth")
            Me.columnOrigLblHeight = MyBase.Columns("OrigLblHeight")
            Me.columnOrigPicFontSize = MyBase.Columns("OrigPicFontSize")
            Me.columnPicSizeFactor = MyBase.Columns("PicSizeFactor")
            Me.columnClassSize = MyBase.Columns("ClassSize")
            Me.columnToolbarFontSize = MyBase.Columns("ToolbarFontSize")
            Me.columnTextAreaFontSize = MyBase.Columns("TextAreaFontSize")
            Me.columnFullFlassFontSize = MyBase.Columns("FullFlassFontSize")
            Me.columnPracticeFontSize = MyBase.Columns("PracticeFontSize")
            Me.columnTimerMinutes = MyBase.Columns("TimerMinutes")
            Me.columnTimerSeconds = MyBase.Columns("TimerSeconds")
            Me.columnIntervalMinutes = MyBase.Columns("IntervalMinutes")
            Me.columnIntervalSeconds = MyBase.Columns("IntervalSeconds")
            Me.columnPicturePadding = MyBase.Columns("PicturePadding")
            Me.columnBreakMinutes = MyBase.Columns("BreakMinutes")
            Me.columnBreakSeconds = MyBase.Columns("BreakSeconds")
            Me.columnCleanupMinutes = MyBase.Columns("CleanupMinutes")
            Me.columnCleanupSeconds = MyBase.Columns("CleanupSeconds")
            Me.columnChallengeMinutes = MyBase.Columns("ChallengeMinutes")
            Me.columnChallengSeconds = MyBase.Columns("ChallengSeconds")
            Me.columnNumberDesks = MyBase.Columns("NumberDesks")
            Me.columnLessonNumber = MyBase.Columns("LessonNumber")
            Me.columnPracGrpNumber = MyBase.Columns("PracGrpNumber")
            Me.columnExtraSpace = MyBase.Columns("ExtraSpace")
            Me.columnDayOfWeek = MyBase.Columns("DayOfWeek")
            Me.columnCellPic = MyBase.Columns("CellPic")
            Me.columnFoodPic = MyBase.Columns("FoodPic")
            Me.columnTalkPic = MyBase.Columns("TalkPic")
            Me.columnBathPic = MyBase.Columns("BathPic")
            Me.columnBellSchedule = MyBase.Columns("BellSchedule")
            Me.columnCourseNumber = MyBase.Columns("CourseNumber")
            Me.columnOrigPictPadding = MyBase.Columns("OrigPictPadding")
            Me.columnBorderPercent = MyBase.Columns("BorderPercent")
            Me.columnPicRatio = MyBase.Columns("PicRatio")
            Me.columnDefaultVol = MyBase.Columns("DefaultVol")
            Me.columnMusicVol = MyBase.Columns("MusicVol")
            Me.columnWindowVol = MyBase.Columns("WindowVol")
            Me.columnEmergencyZoom = MyBase.Columns("EmergencyZoom")
            Me.columnLpZoom = MyBase.Columns("LpZoom")
            Me.columnActZoom = MyBase.Columns("ActZoom")
            Me.columnWBZoom = MyBase.Columns("WBZoom")
            Me.columnPrepMinutes = MyBase.Columns("PrepMinutes")
            Me.columnPrepSeconds = MyBase.Columns("PrepSeconds")
            Me.columnPicHiddenXtra = MyBase.Columns("PicHiddenXtra")
            Me.columnOpenZoom = MyBase.Columns("OpenZoom")
            Me.columnAboutZoom = MyBase.Columns("AboutZoom")
            Me.columnNormsZoom = MyBase.Columns("NormsZoom")
            Me.columnWhichWav = MyBase.Columns("WhichWav")
            Me.columnDeductAll = MyBase.Columns("DeductAll")
            Me.columnNumOfQuestions = MyBase.Columns("NumOfQuestions")
            Me._columnPracRand_Seq = MyBase.Columns("PracRand-Seq")
            Me._columnFlashRand_Seq = MyBase.Columns("FlashRand-Seq")
            Me.columnPracReverse = MyBase.Columns("PracReverse")
            Me.columnFlashReverse = MyBase.Columns("FlashReverse")
            Me.columnPracPrev = MyBase.Columns("PracPrev")
            Me.columnPracAll = MyBase.Columns("PracAll")
            Me.columnFlashMode = MyBase.Columns("FlashMode")
            Me.columnNormalFull = MyBase.Columns("NormalFull")
            Me.columnFlashSeqenceNum = MyBase.Columns("FlashSeqenceNum")
            Me.columnSmallFlashMode = MyBase.Columns("SmallFlashMode")
            Me.columnSmallRandSeq = MyBase.Columns("SmallRandSeq")
            Me.columnSmallSeqNums = MyBase.Columns("SmallSeqNums")
            Me.columnSmallReversed = MyBase.Columns("SmallReversed")
            Me.columnChallengeFlashMode1 = MyBase.Columns("ChallengeFlashMode1")
            Me.columnChallengeRandSeq1 = MyBase.Columns("ChallengeRandSeq1")
            Me.columnChallengelSeqNums1 = MyBase.Columns("ChallengelSeqNums1")
            Me.columnChallengeReversed1 = MyBase.Columns("ChallengeReversed1")
            Me.columnCompFlashMode2 = MyBase.Columns("CompFlashMode2")
            Me.columnCompRandSeq2 = MyBase.Columns("CompRandSeq2")
            Me.columnCompSeqNums2 = MyBase.Columns("CompSeqNums2")
            Me.columnCompReversed2 = MyBase.Columns("CompReversed2")
            Me.columnPracticeMode = MyBase.Columns("PracticeMode")
            Me.columnWhichLayout = MyBase.Columns("WhichLayout")
            Me.columnBdTopIndex = MyBase.Columns("BdTopIndex")
            Me.columnOrderNumber = MyBase.Columns("OrderNumber")
            Me.columnMcRandSeq = MyBase.Columns("McRandSeq")
            Me.columnMcReversed = MyBase.Columns("McReversed")
            Me.columnLastFlashSeqNum = MyBase.Columns("LastFlashSeqNum")
            Me.columnMCGroupNumber = MyBase.Columns("MCGroupNumber")
            Me.columnBackground = MyBase.Columns("Background")
            Me.columnAnimate = MyBase.Columns("Animate")
            Me.columnToleranceX = MyBase.Columns("ToleranceX")
            Me.columnToleranceY = MyBase.Columns("ToleranceY")
            Me.columnDaysSoFar = MyBase.Columns("DaysSoFar")
            Me.columnAddPoints = MyBase.Columns("AddPoints")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicWidth = New Global.System.Data.DataColumn("PicWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicWidth)
            Me.columnPicHeight = New Global.System.Data.DataColumn("PicHeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicHeight)
            Me.columnLblWidth = New Global.System.Data.DataColumn("LblWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLblWidth)
            Me.columnLblHeightAdd = New Global.System.Data.DataColumn("LblHeightAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLblHeightAdd)
            Me.columnPicFontSize = New Global.System.Data.DataColumn("PicFontSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicFontSize)
            Me.columnOrigPicWidth = New Global.System.Data.DataColumn("OrigPicWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigPicWidth)
            Me.columnOrigPicHeight = New Global.System.Data.DataColumn("OrigPicHeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigPicHeight)
            Me.columnOrigLblWidth = New Global.System.Data.DataColumn("OrigLblWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigLblWidth)
            Me.columnOrigLblHeight = New Global.System.Data.DataColumn("OrigLblHeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigLblHeight)
            Me.columnOrigPicFontSize = New Global.System.Data.DataColumn("OrigPicFontSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigPicFontSize)
            Me.columnPicSizeFactor = New Global.System.Data.DataColumn("PicSizeFactor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicSizeFactor)
            Me.columnClassSize = New Global.System.Data.DataColumn("ClassSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassSize)
            Me.columnToolbarFontSize = New Global.System.Data.DataColumn("ToolbarFontSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolbarFontSize)
            Me.columnTextAreaFontSize = New Global.System.Data.DataColumn("TextAreaFontSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextAreaFontSize)
            Me.columnFullFlassFontSize = New Global.System.Data.DataColumn("FullFlassFontSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullFlassFontSize)
            Me.columnPracticeFontSize = New Global.System.Data.DataColumn("PracticeFontSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeFontSize)
            Me.columnTimerMinutes = New Global.System.Data.DataColumn("TimerMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimerMinutes)
            Me.columnTimerSeconds = New Global.System.Data.DataColumn("TimerSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimerSeconds)
            Me.columnIntervalMinutes = New Global.System.Data.DataColumn("IntervalMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalMinutes)
            Me.columnIntervalSeconds = New Global.System.Data.DataColumn("IntervalSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalSeconds)
            Me.columnPicturePadding = New Global.System.Data.DataColumn("PicturePadding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicturePadding)
            Me.columnBreakMinutes = New Global.System.Data.DataColumn("BreakMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakMinutes)
            Me.columnBreakSeconds = New Global.System.Data.DataColumn("BreakSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakSeconds)
            Me.columnCleanupMinutes = New Global.System.Data.DataColumn("CleanupMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanupMinutes)
            Me.columnCleanupSeconds = New Global.System.Data.DataColumn("CleanupSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanupSeconds)
            Me.columnChallengeMinutes = New Global.System.Data.DataColumn("ChallengeMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallengeMinutes)
            Me.columnChallengSeconds = New Global.System.Data.DataColumn("ChallengSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallengSeconds)
            Me.columnNumberDesks = New Global.System.Data.DataColumn("NumberDesks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberDesks)
            Me.columnLessonNumber = New Global.System.Data.DataColumn("LessonNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLessonNumber)
            Me.columnPracGrpNumber = New Global.System.Data.DataColumn("PracGrpNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracGrpNumber)
            Me.columnExtraSpace = New Global.System.Data.DataColumn("ExtraSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraSpace)
            Me.columnDayOfWeek = New Global.System.Data.DataColumn("DayOfWeek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayOfWeek)
            Me.columnCellPic = New Global.System.Data.DataColumn("CellPic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPic)
            Me.columnFoodPic = New Global.System.Data.DataColumn("FoodPic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodPic)
            Me.columnTalkPic = New Global.System.Data.DataColumn("TalkPic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalkPic)
            Me.columnBathPic = New Global.System.Data.DataColumn("BathPic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBathPic)
            Me.columnBellSchedule = New Global.System.Data.DataColumn("BellSchedule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBellSchedule)
            Me.columnCourseNumber = New Global.System.Data.DataColumn("CourseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseNumber)
            Me.columnOrigPictPadding = New Global.System.Data.DataColumn("OrigPictPadding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigPictPadding)
            Me.columnBorderPercent = New Global.System.Data.DataColumn("BorderPercent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderPercent)
            Me.columnPicRatio = New Global.System.Data.DataColumn("PicRatio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicRatio)
            Me.columnDefaultVol = New Global.System.Data.DataColumn("DefaultVol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultVol)
            Me.columnMusicVol = New Global.System.Data.DataColumn("MusicVol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMusicVol)
            Me.columnWindowVol = New Global.System.Data.DataColumn("WindowVol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowVol)
            Me.columnEmergencyZoom = New Global.System.Data.DataColumn("EmergencyZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyZoom)
            Me.columnLpZoom = New Global.System.Data.DataColumn("LpZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLpZoom)
            Me.columnActZoom = New Global.System.Data.DataColumn("ActZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActZoom)
            Me.columnWBZoom = New Global.System.Data.DataColumn("WBZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBZoom)
            Me.columnPrepMinutes = New Global.System.Data.DataColumn("PrepMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepMinutes)
            Me.columnPrepSeconds = New Global.System.Data.DataColumn("PrepSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepSeconds)
            Me.columnPicHiddenXtra = New Global.System.Data.DataColumn("PicHiddenXtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicHiddenXtra)
            Me.columnOpenZoom = New Global.System.Data.DataColumn("OpenZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenZoom)
            Me.columnAboutZoom = New Global.System.Data.DataColumn("AboutZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAboutZoom)
            Me.columnNormsZoom = New Global.System.Data.DataColumn("NormsZoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormsZoom)
            Me.columnWhichWav = New Global.System.Data.DataColumn("WhichWav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhichWav)
            Me.columnDeductAll = New Global.System.Data.DataColumn("DeductAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeductAll)
            Me.columnNumOfQuestions = New Global.System.Data.DataColumn("NumOfQuestions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumOfQuestions)
            Me._columnPracRand_Seq = New Global.System.Data.DataColumn("PracRand-Seq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPracRand_Seq.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPracRand_Seq")
            Me._columnPracRand_Seq.ExtendedProperties.Add("Generator_UserColumnName", "PracRand-Seq")
            MyBase.Columns.Add(Me._columnPracRand_Seq)
            Me._columnFlashRand_Seq = New Global.System.Data.DataColumn("FlashRand-Seq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFlashRand_Seq.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFlashRand_Seq")
            Me._columnFlashRand_Seq.ExtendedProperties.Add("Generator_UserColumnName", "FlashRand-Seq")
            MyBase.Columns.Add(Me._columnFlashRand_Seq)
            Me.columnPracReverse = New Global.System.Data.DataColumn("PracReverse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracReverse)
            Me.columnFlashReverse = New Global.System.Data.DataColumn("FlashReverse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashReverse)
            Me.columnPracPrev = New Global.System.Data.DataColumn("PracPrev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracPrev)
            Me.columnPracAll = New Global.System.Data.DataColumn("PracAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracAll)
            Me.columnFlashMode = New Global.System.Data.DataColumn("FlashMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashMode)
            Me.columnNormalFull = New Global.System.Data.DataColumn("NormalFull", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalFull)
            Me.columnFlashSeqenceNum = New Global.System.Data.DataColumn("FlashSeqenceNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashSeqenceNum)
            Me.columnSmallFlashMode = New Global.System.Data.DataColumn("SmallFlashMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmallFlashMode)
            Me.columnSmallRandSeq = New Global.System.Data.DataColumn("SmallRandSeq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmallRandSeq)
            Me.columnSmallSeqNums = New Global.System.Data.DataColumn("SmallSeqNums", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmallSeqNums)
            Me.columnSmallReversed = New Global.System.Data.DataColumn("SmallReversed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmallReversed)
            Me.columnChallengeFlashMode1 = New Global.System.Data.DataColumn("ChallengeFlashMode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallengeFlashMode1)
            Me.columnChallengeRandSeq1 = New Global.System.Data.DataColumn("ChallengeRandSeq1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallengeRandSeq1)
            Me.columnChallengelSeqNums1 = New Global.System.Data.DataColumn("ChallengelSeqNums1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallengelSeqNums1)
            Me.columnChallengeReversed1 = New Global.System.Data.DataColumn("ChallengeReversed1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChallengeReversed1)
            Me.columnCompFlashMode2 = New Global.System.Data.DataColumn("CompFlashMode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompFlashMode2)
            Me.columnCompRandSeq2 = New Global.System.Data.DataColumn("CompRandSeq2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompRandSeq2)
            Me.columnCompSeqNums2 = New Global.System.Data.DataColumn("CompSeqNums2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompSeqNums2)
            Me.columnCompReversed2 = New Global.System.Data.DataColumn("CompReversed2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompReversed2)
            Me.columnPracticeMode = New Global.System.Data.DataColumn("PracticeMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeMode)
            Me.columnWhichLayout = New Global.System.Data.DataColumn("WhichLayout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhichLayout)
            Me.columnBdTopIndex = New Global.System.Data.DataColumn("BdTopIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdTopIndex)
            Me.columnOrderNumber = New Global.System.Data.DataColumn("OrderNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNumber)
            Me.columnMcRandSeq = New Global.System.Data.DataColumn("McRandSeq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMcRandSeq)
            Me.columnMcReversed = New Global.System.Data.DataColumn("McReversed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMcReversed)
            Me.columnLastFlashSeqNum = New Global.System.Data.DataColumn("LastFlashSeqNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFlashSeqNum)
            Me.columnMCGroupNumber = New Global.System.Data.DataColumn("MCGroupNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCGroupNumber)
            Me.columnBackground = New Global.System.Data.DataColumn("Background", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackground)
            Me.columnAnimate = New Global.System.Data.DataColumn("Animate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnimate)
            Me.columnToleranceX = New Global.System.Data.DataColumn("ToleranceX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToleranceX)
            Me.columnToleranceY = New Global.System.Data.DataColumn("ToleranceY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToleranceY)
            Me.columnDaysSoFar = New Global.System.Data.DataColumn("DaysSoFar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysSoFar)
            Me.columnAddPoints = New Global.System.Data.DataColumn("AddPoints", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddPoints)
            Me.columnPicFontSize.Caption = "DataColumn1"
            Me.columnPicturePadding.Caption = "DataColumn1"
            Me.columnChallengeFlashMode1.Caption = "SmallFlashMode"
            Me.columnChallengeRandSeq1.Caption = "SmallRandSeq"
            Me.columnChallengelSeqNums1.Caption = "SmallSeqNums"
            Me.columnChallengeReversed1.Caption = "SmallReversed"
            Me.columnCompFlashMode2.Caption = "SmallFlashMode"
            Me.columnCompRandSeq2.Caption = "SmallRandSeq"
            Me.columnCompSeqNums2.Caption = "SmallSeqNums"
            Me.columnCompReversed2.Caption = "SmallReversed"
        End Sub
        
    End Class
    
End Class
