Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DsClasses
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtClassesStrDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtClassesStrRow)
        
        Private columnClassName As Global.System.Data.DataColumn
        
        Private columnCourseName As Global.System.Data.DataColumn
        
        Private columnDates As Global.System.Data.DataColumn
        
        Private columnTarget As Global.System.Data.DataColumn
        
        Private columnPicFolder As Global.System.Data.DataColumn
        
        Private columnFlashQnA As Global.System.Data.DataColumn
        
        Private columnCourseQnA As Global.System.Data.DataColumn
        
        Private columnPracticeQna As Global.System.Data.DataColumn
        
        Private columnQnAFolder As Global.System.Data.DataColumn
        
        Private columnPracticeFolder As Global.System.Data.DataColumn
        
        Private columnCourseFolder As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnClockAdjust As Global.System.Data.DataColumn
        
        Private _columnFlash_Whiteboard As Global.System.Data.DataColumn
        
        Private columnHalfYear As Global.System.Data.DataColumn
        
        Private columnBell As Global.System.Data.DataColumn
        
        Private columnSeqNumbers As Global.System.Data.DataColumn
        
        Private _columnRandom_Sequential As Global.System.Data.DataColumn
        
        Private _columnBehind_Ahead As Global.System.Data.DataColumn
        
        Private columnHideScores As Global.System.Data.DataColumn
        
        Private columnTakesBreaks As Global.System.Data.DataColumn
        
        Private columnBreakTaken As Global.System.Data.DataColumn
        
        Private columnLayoutA As Global.System.Data.DataColumn
        
        Private columnLayoutB As Global.System.Data.DataColumn
        
        Private columnLayoutC As Global.System.Data.DataColumn
        
        Private columnLayoutD As Global.System.Data.DataColumn
        
        Private columnLayoutE As Global.System.Data.DataColumn
        
        Private columnLayoutF As Global.System.Data.DataColumn
        
        Private columnLayoutG As Global.System.Data.DataColumn
        
        Private columnLayoutH As Global.System.Data.DataColumn
        
        Private columnBgColor As Global.System.Data.DataColumn
        
        Private columnBgImage As Global.System.Data.DataColumn
        
        Private columnCourseQnAFolder As Global.System.Data.DataColumn
        
        Private columnWBFile As Global.System.Data.DataColumn
        
        Private columnShowNames As Global.System.Data.DataColumn
        
        Private columnShowTimes As Global.System.Data.DataColumn
        
        Public Event DtClassesStrRowChanging As DtClassesStrRowChangeEventHandler
        
        Public Event DtClassesStrRowChanged As DtClassesStrRowChangeEventHandler
        
        Public Event DtClassesStrRowDeleting As DtClassesStrRowChangeEventHandler
        
        Public Event DtClassesStrRowDeleted As DtClassesStrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtClassesStrRow(ByVal ClassName As String, ByVal CourseName As String, ByVal Dates As String, ByVal Target As String, ByVal PicFolder As String, ByVal FlashQnA As String, ByVal CourseQnA As String, ByVal PracticeQna As String, ByVal QnAFolder As String, ByVal PracticeFolder As String, ByVal CourseFolder As String, ByVal StartDate As String, ByVal EndDate As String, ByVal ClockAdjust As String, ByVal _Flash_Whiteboard As String, ByVal HalfYear As String, ByVal Bell As String, ByVal SeqNumbers As String, ByVal _Random_Sequential As String, ByVal _Behind_Ahead As String, ByVal HideScores As String, ByVal TakesBreaks As String, ByVal BreakTaken As String, ByVal LayoutA As String, ByVal LayoutB As String, ByVal LayoutC As String, ByVal LayoutD As String, ByVal LayoutE As String, ByVal LayoutF As String, ByVal LayoutG As String, ByVal LayoutH As String, ByVal BgColor As String, ByVal BgImage As String, ByVal CourseQnAFolder As String, ByVal WBFile As String, ByVal ShowNames As String, ByVal ShowTimes As String) As DtClassesStrRow
            Dim rowDtClassesStrRow As DtClassesStrRow = CType(Me.NewRow,DtClassesStrRow)
            Dim columnValuesArray() As Object = New Object() {ClassName, CourseName, Dates, Target, PicFolder, FlashQnA, CourseQnA, PracticeQna, QnAFolder, PracticeFolder, CourseFolder, StartDate, EndDate, ClockAdjust, _Flash_Whiteboard, HalfYear, Bell, SeqNumbers, _Random_Sequential, _Behind_Ahead, HideScores, TakesBreaks, BreakTaken, LayoutA, LayoutB, LayoutC, LayoutD, LayoutE, LayoutF, LayoutG, LayoutH, BgColor, BgImage, CourseQnAFolder, WBFile, ShowNames, ShowTimes}
            rowDtClassesStrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtClassesStrRow)
            Return rowDtClassesStrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtClassesStrDataTable = CType(MyBase.Clone,DtClassesStrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtClassesStrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClassName = MyBase.Columns("ClassName")
            Me.columnCourseName = MyBase.Columns("CourseName")
            Me.columnDates = MyBase.Columns("Dates")
            Me.columnTarget = MyBase.Columns("Target")
            Me.columnPicFolder = MyBase.Columns("PicFolder")
            Me.columnFlashQnA = MyBase.Columns("FlashQnA")
            Me.columnCourseQnA = MyBase.Columns("CourseQnA")
            Me.columnPracticeQna = MyBase.Columns("PracticeQna")
            Me.columnQnAFolder = MyBase.Columns("QnAFolder")
            Me.columnPracticeFolder = MyBase.Columns("PracticeFolder")
            Me.columnCourseFolder = MyBase.Columns("CourseFolder")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnClockAdjust = MyBase.Columns("ClockAdjust")
            Me._columnFlash_Whiteboard = MyBase.Columns("Flash-Whiteboard")
            Me.columnHalfYear = MyBase.Columns("HalfYear")
            Me.columnBell = MyBase.Columns("Bell")
            Me.columnSeqNumbers = MyBase.Columns("SeqNumbers")
            Me._columnRandom_Sequential = MyBase.Columns("Random-Sequential")
            Me._columnBehind_Ahead = MyBase.Columns("Behind-Ahead")
            Me.columnHideScores = MyBase.Columns("HideScores")
            Me.columnTakesBreaks = MyBase.Columns("TakesBreaks")
            Me.columnBreakTaken = MyBase.Columns("BreakTaken")
            Me.columnLayoutA = MyBase.Columns("LayoutA")
            Me.columnLayoutB = MyBase.Columns("LayoutB")
            Me.columnLayoutC = MyBase.Columns("LayoutC")
            Me.columnLayoutD = MyBase.Columns("LayoutD")
            Me.columnLayoutE = MyBase.Columns("LayoutE")
            Me.columnLayoutF = MyBase.Columns("LayoutF")
            Me.columnLayoutG = MyBase.Columns("LayoutG")
            Me.columnLayoutH = MyBase.Columns("LayoutH")
            Me.columnBgColor = MyBase.Columns("BgColor")
            Me.columnBgImage = MyBase.Columns("BgImage")
            Me.columnCourseQnAFolder = MyBase.Columns("CourseQnAFolder")
            Me.columnWBFile = MyBase.Columns("WBFile")
            Me.columnShowNames = MyBase.Columns("ShowNames")
            Me.columnShowTimes = MyBase.Columns("ShowTimes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClassName = New Global.System.Data.DataColumn("ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassName)
            Me.columnCourseName = New Global.System.Data.DataColumn("CourseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseName)
            Me.columnDates = New Global.System.Data.DataColumn("Dates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDates)
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me.columnPicFolder = New Global.System.Data.DataColumn("PicFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicFolder)
            Me.columnFlashQnA = New Global.System.Data.DataColumn("FlashQnA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashQnA)
            Me.columnCourseQnA = New Global.System.Data.DataColumn("CourseQnA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseQnA)
            Me.columnPracticeQna = New Global.System.Data.DataColumn("PracticeQna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeQna)
            Me.columnQnAFolder = New Global.System.Data.DataColumn("QnAFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQnAFolder)
            Me.columnPracticeFolder = New Global.System.Data.DataColumn("PracticeFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeFolder)
            Me.columnCourseFolder = New Global.System.Data.DataColumn("CourseFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseFolder)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnClockAdjust = New Global.System.Data.DataColumn("ClockAdjust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockAdjust)
            Me._columnFlash_Whiteboard = New Global.System.Data.DataColumn("Flash-Whiteboard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFlash_Whiteboard.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFlash_Whiteboard")
            Me._columnFlash_Whiteboard.ExtendedProperties.Add("Generator_UserColumnName", "Flash-Whiteboard")
            MyBase.Columns.Add(Me._columnFlash_Whiteboard)
            Me.columnHalfYear = New Global.System.Data.DataColumn("HalfYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfYear)
            Me.columnBell = New Global.System.Data.DataColumn("Bell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBell)
            Me.columnSeqNumbers = New Global.System.Data.DataColumn("SeqNumbers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqNumbers)
            Me._columnRandom_Sequential = New Global.System.Data.DataColumn("Random-Sequential", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRandom_Sequential.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRandom_Sequential")
            Me._columnRandom_Sequential.ExtendedProperties.Add("Generator_UserColumnName", "Random-Sequential")
            MyBase.Columns.Add(Me._columnRandom_Sequential)
            Me._columnBehind_Ahead = New Global.System.Data.DataColumn("Behind-Ahead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBehind_Ahead.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBehind_Ahead")
            Me._columnBehind_Ahead.ExtendedProperties.Add("Generator_UserColumnName", "Behind-Ahead")
            MyBase.Columns.Add(Me._columnBehind_Ahead)
            Me.columnHideScores = New Global.System.Data.DataColumn("HideScores", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHideScores)
            Me.columnTakesBreaks = New Global.System.Data.DataColumn("TakesBreaks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakesBreaks)
            Me.columnBreakTaken = New Global.System.Data.DataColumn("BreakTaken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakTaken)
            Me.columnLayoutA = New Global.System.Data.DataColumn("LayoutA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutA)
            Me.columnLayoutB = New Global.System.Data.DataColumn("LayoutB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutB)
            Me.columnLayoutC = New Global.System.Data.DataColumn("LayoutC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutC)
            Me.columnLayoutD = New Global.System.Data.DataColumn("LayoutD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutD)
            Me.columnLayoutE = New Global.System.Data.DataColumn("LayoutE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutE)
            Me.columnLayoutF = New Global.System.Data.DataColumn("LayoutF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutF)
            Me.columnLayoutG = New Global.System.Data.DataColumn("LayoutG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutG)
            Me.columnLayoutH = New Global.System.Data.DataColumn("LayoutH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutH)
            Me.columnBgColor = New Global.System.Data.DataColumn("BgColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgColor)
            Me.columnBgImage = New Global.System.Data.DataColumn("BgImage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgImage)
            Me.columnCourseQnAFolder = New Global.System.Data.DataColumn("CourseQnAFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseQnAFolder)
            Me.columnWBFile = New Global.System.Data.DataColumn("WBFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBFile)
            Me.columnShowNames = New Global.System.Data.DataColumn("ShowNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowNames)
            Me.columnShowTimes = New Global.System.Data.DataColumn("ShowTimes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowTimes)
            Me.columnPicFolder.Caption = "DataColumn1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDtClassesStrRow() As DtClassesStrRow
            Return CType(Me.NewRow,DtClassesStrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtClassesStrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtClassesStrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtClassesStrRowChanged(Me, New DtClassesStrRowChangeEvent(CType(e.Row,DtClassesStrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtClassesStrRowChanging(Me, New DtClassesStrRowChangeEvent(CType(e.Row,DtClassesStrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtClassesStrRowDeleted(Me, New DtClassesStrRowChangeEvent(CType(e.Row,DtClassesStrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtClassesStrRowDeleting(Me, New DtClassesStrRowChangeEvent(CType(e.Row,DtClassesStrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtClassesStrRow(ByVal row As DtClassesStrRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsClasses = New DsClasses()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DtClassesStrDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DtClassAveragesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtClassAveragesRow)
        
        Private columnPoints As Global.System.Data.DataColumn
        
        Private columnSelected As Global.System.Data.DataColumn
        
        Private columnPercent As Global.System.Data.DataColumn
        
        Private columnAbsence As Global.System.Data.DataColumn
        
        Private columnTardies As Global.System.Data.DataColumn
        
        Private columnTardyTime As Global.System.Data.DataColumn
        
        Private columnExits As Global.System.Data.DataColumn
        
        Private columnExitTime As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnFood As Global.System.Data.DataColumn
        
        Private columnTalk As Global.System.Data.DataColumn
        
        Private columnPrep As Global.System.Data.DataColumn
        
        Private columnClean As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnCustom0 As Global.System.Data.DataColumn
        
        Private columnCusomt1 As Global.System.Data.DataColumn
        
        Private columnCustom2 As Global.System.Data.DataColumn
        
        Private columnCustom3 As Global.System.Data.DataColumn
        
        Private columnCustom4 As Global.System.Data.DataColumn
        
        Private columnStars As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtClassAverages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AbsenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbsence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TardiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTardies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TardyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTardyTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExitTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExitTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TalkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CleanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClean
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Custom0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cusomt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusomt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Custom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Custom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Custom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StarsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtClassAveragesRow
            Get
                Return CType(Me.Rows(index),DtClassAveragesRow)
            End Get
        End Property
        
        Public Event DtClassAveragesRowChanging As DtClassAveragesRowChangeEventHandler
        
        Public Event DtClassAveragesRowChanged As DtClassAveragesRowChangeEventHandler
        
        Public Event DtClassAveragesRowDeleting As DtClassAveragesRowChangeEventHandler
        
        Public Event DtClassAveragesRowDeleted As DtClassAveragesRowChangeEventHandler
        
    End Class
    
End Class
