Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DsLessonPlanner
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtCourse3DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCourse3Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtCourse3Row( _
                    ByVal UnitName As String,  _
                    ByVal LessonName As String,  _
                    ByVal Target As String,  _
                    ByVal Dates As String,  _
                    ByVal Activity1 As String,  _
                    ByVal Activity2 As String,  _
                    ByVal Activity3 As String,  _
                    ByVal Activity4 As String,  _
                    ByVal Activity5 As String,  _
                    ByVal Activity6 As String,  _
                    ByVal Activity7 As String,  _
                    ByVal Activity8 As String,  _
                    ByVal Description1 As String,  _
                    ByVal Description2 As String,  _
                    ByVal Description3 As String,  _
                    ByVal Description4 As String,  _
                    ByVal Description5 As String,  _
                    ByVal Description6 As String,  _
                    ByVal Description7 As String,  _
                    ByVal Description8 As String,  _
                    ByVal Reflection As String,  _
                    ByVal FlashFile As String,  _
                    ByVal FlashInstruction As String,  _
                    ByVal PracticeFile As String,  _
                    ByVal PracticeInstruction As String,  _
                    ByVal Timing1 As String,  _
                    ByVal Timing2 As String,  _
                    ByVal Timing3 As String,  _
                    ByVal Timing4 As String,  _
                    ByVal Timing5 As String,  _
                    ByVal Timing6 As String,  _
                    ByVal Timing7 As String,  _
                    ByVal Timing8 As String,  _
                    ByVal Talk1 As String,  _
                    ByVal Talk2 As String,  _
                    ByVal Talk3 As String,  _
                    ByVal Talk4 As String,  _
                    ByVal Talk5 As String,  _
                    ByVal Talk6 As String,  _
                    ByVal Talk7 As String,  _
                    ByVal Talk8 As String,  _
                    ByVal Cell0 As String,  _
                    ByVal Cell1 As String,  _
                    ByVal Cell2 As String,  _
                    ByVal Cell3 As String,  _
                    ByVal Cell4 As String,  _
                    ByVal Cell5 As String,  _
                    ByVal Cell6 As String,  _
                    ByVal Cell7 As String,  _
                    ByVal Spare1 As String,  _
                    ByVal Spare2 As String) As DtCourse3Row
            Dim rowDtCourse3Row As DtCourse3Row = CType(Me.NewRow,DtCourse3Row)
            Dim columnValuesArray() As Object = New Object() {UnitName, LessonName, Target, Dates, Activity1, Activity2, Activity3, Activity4, Activity5, Activity6, Activity7, Activity8, Description1, Description2, Description3, Description4, Description5, Description6, Description7, Description8, Reflection, FlashFile, FlashInstruction, PracticeFile, PracticeInstruction, Timing1, Timing2, Timing3, Timing4, Timing5, Timing6, Timing7, Timing8, Talk1, Talk2, Talk3, Talk4, Talk5, Talk6, Talk7, Talk8, Cell0, Cell1, Cell2, Cell3, Cell4, Cell5, Cell6, Cell7, Spare1, Spare2}
            rowDtCourse3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCourse3Row)
            Return rowDtCourse3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCourse3DataTable = CType(MyBase.Clone,DtCourse3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCourse3DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUnitName = Me.Columns("UnitName")
            Me.columnLessonName = Me.Columns("LessonName")
            Me.columnTarget = Me.Columns("Target")
            Me.columnDates = Me.Columns("Dates")
            Me.columnActivity1 = Me.Columns("Activity1")
            Me.columnActivity2 = Me.Columns("Activity2")
            Me.columnActivity3 = Me.Columns("Activity3")
            Me.columnActivity4 = Me.Columns("Activity4")
            Me.columnActivity5 = Me.Columns("Activity5")
            Me.columnActivity6 = Me.Columns("Activity6")
            Me.columnActivity7 = Me.Columns("Activity7")
            Me.columnActivity8 = Me.Columns("Activity8")
            Me.columnDescription1 = Me.Columns("Description1")
            Me.columnDescription2 = Me.Columns("Description2")
            Me.columnDescription3 = Me.Columns("Description3")
            Me.columnDescription4 = Me.Columns("Description4")
            Me.columnDescription5 = Me.Columns("Description5")
            Me.columnDescription6 = Me.Columns("Description6")
            Me.columnDescription7 = Me.Columns("Description7")
            Me.columnDescription8 = Me.Columns("Description8")
            Me.columnReflection = Me.Columns("Reflection")
            Me.columnFlashFile = Me.Columns("FlashFile")
            Me.columnFlashInstruction = Me.Columns("FlashInstruction")
            Me.columnPracticeFile = Me.Columns("PracticeFile")
            Me.columnPracticeInstruction = Me.Columns("PracticeInstruction")
            Me.columnTiming1 = Me.Columns("Timing1")
            Me.columnTiming2 = Me.Columns("Timing2")
            Me.columnTiming3 = Me.Columns("Timing3")
            Me.columnTiming4 = Me.Columns("Timing4")
            Me.columnTiming5 = Me.Columns("Timing5")
            Me.columnTiming6 = Me.Columns("Timing6")
            Me.columnTiming7 = Me.Columns("Timing7")
            Me.columnTiming8 = Me.Columns("Timing8")
            Me.columnTalk1 = Me.Columns("Talk1")
            Me.columnTalk2 = Me.Columns("Talk2")
            Me.columnTalk3 = Me.Columns("Talk3")
            Me.columnTalk4 = Me.Columns("Talk4")
            Me.columnTalk5 = Me.Columns("Talk5")
            Me.columnTalk6 = Me.Columns("Talk6")
            Me.columnTalk7 = Me.Columns("Talk7")
            Me.columnTalk8 = Me.Columns("Talk8")
            Me.columnCell0 = Me.Columns("Cell0")
            Me.columnCell1 = Me.Columns("Cell1")
            Me.columnCell2 = Me.Columns("Cell2")
            Me.columnCell3 = Me.Columns("Cell3")
            Me.columnCell4 = Me.Columns("Cell4")
            Me.columnCell5 = Me.Columns("Cell5")
            Me.columnCell6 = Me.Columns("Cell6")
            Me.columnCell7 = Me.Columns("Cell7")
            Me.columnSpare1 = Me.Columns("Spare1")
            Me.columnSpare2 = Me.Columns("Spare2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUnitName = New Global.System.Data.DataColumn("UnitName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitName)
            Me.columnLessonName = New Global.System.Data.DataColumn("LessonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLessonName)
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me.columnDates = New Global.System.Data.DataColumn("Dates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDates)
            Me.columnActivity1 = New Global.System.Data.DataColumn("Activity1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity1)
            Me.columnActivity2 = New Global.System.Data.DataColumn("Activity2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity2)
            Me.columnActivity3 = New Global.System.Data.DataColumn("Activity3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity3)
            Me.columnActivity4 = New Global.System.Data.DataColumn("Activity4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity4)
            Me.columnActivity5 = New Global.System.Data.DataColumn("Activity5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity5)
            Me.columnActivity6 = New Global.System.Data.DataColumn("Activity6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity6)
            Me.columnActivity7 = New Global.System.Data.DataColumn("Activity7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity7)
            Me.columnActivity8 = New Global.System.Data.DataColumn("Activity8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivity8)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnDescription2 = New Global.System.Data.DataColumn("Description2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription2)
            Me.columnDescription3 = New Global.System.Data.DataColumn("Description3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription3)
            Me.columnDescription4 = New Global.System.Data.DataColumn("Description4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription4)
            Me.columnDescription5 = New Global.System.Data.DataColumn("Description5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription5)
            Me.columnDescription6 = New Global.System.Data.DataColumn("Description6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription6)
            Me.columnDescription7 = New Global.System.Data.DataColumn("Description7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription7)
            Me.columnDescription8 = New Global.System.Data.DataColumn("Description8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription8)
            Me.columnReflection = New Global.System.Data.DataColumn("Reflection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReflection)
            Me.columnFlashFile = New Global.System.Data.DataColumn("FlashFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashFile)
            Me.columnFlashInstruction = New Global.System.Data.DataColumn("FlashInstruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashInstruction)
            Me.columnPracticeFile = New Global.System.Data.DataColumn("PracticeFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeFile)
            Me.columnPracticeInstruction = New Global.System.Data.DataColumn("PracticeInstruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeInstruction)
            Me.columnTiming1 = New Global.System.Data.DataColumn("Timing1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming1)
            Me.columnTiming2 = New Global.System.Data.DataColumn("Timing2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming2)
            Me.columnTiming3 = New Global.System.Data.DataColumn("Timing3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming3)
            Me.columnTiming4 = New Global.System.Data.DataColumn("Timing4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming4)
            Me.columnTiming5 = New Global.System.Data.DataColumn("Timing5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming5)
            Me.columnTiming6 = New Global.System.Data.DataColumn("Timing6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming6)
            Me.columnTiming7 = New Global.System.Data.DataColumn("Timing7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming7)
            Me.columnTiming8 = New Global.System.Data.DataColumn("Timing8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiming8)
            Me.columnTalk1 = New Global.System.Data.DataColumn("Talk1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk1)
            Me.columnTalk2 = New Global.System.Data.DataColumn("Talk2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk2)
            Me.columnTalk3 = New Global.System.Data.DataColumn("Talk3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk3)
            Me.columnTalk4 = New Global.System.Data.DataColumn("Talk4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk4)
            Me.columnTalk5 = New Global.System.Data.DataColumn("Talk5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk5)
            Me.columnTalk6 = New Global.System.Data.DataColumn("Talk6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk6)
            Me.columnTalk7 = New Global.System.Data.DataColumn("Talk7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk7)
            Me.columnTalk8 = New Global.System.Data.DataColumn("Talk8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalk8)
            Me.columnCell0 = New Global.System.Data.DataColumn("Cell0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell0)
            Me.columnCell1 = New Global.System.Data.DataColumn("Cell1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell1)
            Me.columnCell2 = New Global.System.Data.DataColumn("Cell2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell2)
            Me.columnCell3 = New Global.System.Data.DataColumn("Cell3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell3)
            Me.columnCell4 = New Global.System.Data.DataColumn("Cell4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell4)
            Me.columnCell5 = New Global.System.Data.DataColumn("Cell5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell5)
            Me.columnCell6 = New Global.System.Data.DataColumn("Cell6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell6)
            Me.columnCell7 = New Global.System.Data.DataColumn("Cell7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell7)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDtCourse3Row() As DtCourse3Row
            Return CType(Me.NewRow,DtCourse3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCourse3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCourse3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DtCourse3RowChangedEvent) Is Nothing) Then
                RaiseEvent DtCourse3RowChanged(Me, New DtCourse3RowChangeEvent(CType(e.Row,DtCourse3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DtCourse3RowChangingEvent) Is Nothing) Then
                RaiseEvent DtCourse3RowChanging(Me, New DtCourse3RowChangeEvent(CType(e.Row,DtCourse3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DtCourse3RowDeletedEvent) Is Nothing) Then
                RaiseEvent DtCourse3RowDeleted(Me, New DtCourse3RowChangeEvent(CType(e.Row,DtCourse3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DtCourse3RowDeletingEvent) Is Nothing) Then
                RaiseEvent DtCourse3RowDeleting(Me, New DtCourse3RowChangeEvent(CType(e.Row,DtCourse3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtCourse3Row(ByVal row As DtCourse3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsLessonPlanner = New DsLessonPlanner()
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
            attribute2.FixedValue = "DtCourse3DataTable"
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
    Partial Public Class DtCourse4DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCourse4Row)
        
        Private columnUnitName As Global.System.Data.DataColumn
        
        Private columnLessonName As Global.System.Data.DataColumn
        
        Private columnTarget As Global.System.Data.DataColumn
        
        Private columnDates As Global.System.Data.DataColumn
        
        Private columnActivity1 As Global.System.Data.DataColumn
        
        Private columnActivity2 As Global.System.Data.DataColumn
        
        Private columnActivity3 As Global.System.Data.DataColumn
        
        Private columnActivity4 As Global.System.Data.DataColumn
        
        Private columnActivity5 As Global.System.Data.DataColumn
        
        Private columnActivity6 As Global.System.Data.DataColumn
        
        Private columnActivity7 As Global.System.Data.DataColumn
        
        Private columnActivity8 As Global.System.Data.DataColumn
        
        Private columnDescription1 As Global.System.Data.DataColumn
        
        Private columnDescription2 As Global.System.Data.DataColumn
        
        Private columnDescription3 As Global.System.Data.DataColumn
        
        Private columnDescription4 As Global.System.Data.DataColumn
        
        Private columnDescription5 As Global.System.Data.DataColumn
        
        Private columnDescription6 As Global.System.Data.DataColumn
        
        Private columnDescription7 As Global.System.Data.DataColumn
        
        Private columnDescription8 As Global.System.Data.DataColumn
        
        Private columnReflection As Global.System.Data.DataColumn
        
        Private columnFlashFile As Global.System.Data.DataColumn
        
        Private columnFlashInstruction As Global.System.Data.DataColumn
        
        Private columnPracticeFile As Global.System.Data.DataColumn
        
        Private columnPracticeInstruction As Global.System.Data.DataColumn
        
        Private columnTiming1 As Global.System.Data.DataColumn
        
        Private columnTiming2 As Global.System.Data.DataColumn
        
        Private columnTiming3 As Global.System.Data.DataColumn
        
        Private columnTiming4 As Global.System.Data.DataColumn
        
        Private columnTiming5 As Global.System.Data.DataColumn
        
        Private columnTiming6 As Global.System.Data.DataColumn
        
        Private columnTiming7 As Global.System.Data.DataColumn
        
        Private columnTiming8 As Global.System.Data.DataColumn
        
        Private columnTalk1 As Global.System.Data.DataColumn
        
        Private columnTalk2 As Global.System.Data.DataColumn
        
        Private columnTalk3 As Global.System.Data.DataColumn
        
        Private columnTalk4 As Global.System.Data.DataColumn
        
        Private columnTalk5 As Global.System.Data.DataColumn
        
        Private columnTalk6 As Global.System.Data.DataColumn
        
        Private columnTalk7 As Global.System.Data.DataColumn
        
        Private columnTalk8 As Global.System.Data.DataColumn
        
        Private columnCell0 As Global.System.Data.DataColumn
        
        Private columnCell1 As Global.System.Data.DataColumn
        
        Private columnCell2 As Global.System.Data.DataColumn
        
        Private columnCell3 As Global.System.Data.DataColumn
        
        Private columnCell4 As Global.System.Data.DataColumn
        
        Private columnCell5 As Global.System.Data.DataColumn
        
        Private columnCell6 As Global.System.Data.DataColumn
        
        Private columnCell7 As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCourse4"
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
        Public ReadOnly Property UnitNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LessonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLessonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarget
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activity8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivity8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse4RowChanging As DtCourse4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse4RowChanged As DtCourse4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse4RowDeleting As DtCourse4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse4RowDeleted As DtCourse4RowChangeEventHandler
        
    End Class
    
End Class
