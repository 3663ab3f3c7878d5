Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsImpExpLp
    Inherits Global.System.Data.DataSet
    
    Private tableDtImpExpLP As DtImpExpLPDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtImpExpLP() As DtImpExpLPDataTable
        Get
            Return Me.tableDtImpExpLP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsImpExpLp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpExpLp.xsd"
        Me.EnforceConstraints = true
        Me.tableDtImpExpLP = New DtImpExpLPDataTable()
        MyBase.Tables.Add(Me.tableDtImpExpLP)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtImpExpLPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtImpExpLPRow)
        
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
            Me.TableName = "DtImpExpLP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUnitName = MyBase.Columns("UnitName")
            Me.columnLessonName = MyBase.Columns("LessonName")
            Me.columnTarget = MyBase.Columns("Target")
            Me.columnDates = MyBase.Columns("Dates")
            Me.columnActivity1 = MyBase.Columns("Activity1")
            Me.columnActivity2 = MyBase.Columns("Activity2")
            Me.columnActivity3 = MyBase.Columns("Activity3")
            Me.columnActivity4 = MyBase.Columns("Activity4")
            Me.columnActivity5 = MyBase.Columns("Activity5")
            Me.columnActivity6 = MyBase.Columns("Activity6")
            Me.columnActivity7 = MyBase.Columns("Activity7")
            Me.columnActivity8 = MyBase.Columns("Activity8")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnDescription2 = MyBase.Columns("Description2")
            Me.columnDescription3 = MyBase.Columns("Description3")
            Me.columnDescription4 = MyBase.Columns("Description4")
            Me.columnDescription5 = MyBase.Columns("Description5")
            Me.columnDescription6 = MyBase.Columns("Description6")
            Me.columnDescription7 = MyBase.Columns("Description7")
            Me.columnDescription8 = MyBase.Columns("Description8")
            Me.columnReflection = MyBase.Columns("Reflection")
            Me.columnFlashFile = MyBase.Columns("FlashFile")
            Me.columnFlashInstruction = MyBase.Columns("FlashInstruction")
            Me.columnPracticeFile = MyBase.Columns("PracticeFile")
            Me.columnPracticeInstruction = MyBase.Columns("PracticeInstruction")
            Me.columnTiming1 = MyBase.Columns("Timing1")
            Me.columnTiming2 = MyBase.Columns("Timing2")
            Me.columnTiming3 = MyBase.Columns("Timing3")
            Me.columnTiming4 = MyBase.Columns("Timing4")
            Me.columnTiming5 = MyBase.Columns("Timing5")
            Me.columnTiming6 = MyBase.Columns("Timing6")
            Me.columnTiming7 = MyBase.Columns("Timing7")
            Me.columnTiming8 = MyBase.Columns("Timing8")
            Me.columnTalk1 = MyBase.Columns("Talk1")
            Me.columnTalk2 = MyBase.Columns("Talk2")
            Me.columnTalk3 = MyBase.Columns("Talk3")
            Me.columnTalk4 = MyBase.Columns("Talk4")
            Me.columnTalk5 = MyBase.Columns("Talk5")
            Me.columnTalk6 = MyBase.Columns("Talk6")
            Me.columnTalk7 = MyBase.Columns("Talk7")
            Me.columnTalk8 = MyBase.Columns("Talk8")
            Me.columnCell0 = MyBase.Columns("Cell0")
            Me.columnCell1 = MyBase.Columns("Cell1")
            Me.columnCell2 = MyBase.Columns("Cell2")
            Me.columnCell3 = MyBase.Columns("Cell3")
            Me.columnCell4 = MyBase.Columns("Cell4")
            Me.columnCell5 = MyBase.Columns("Cell5")
            Me.columnCell6 = MyBase.Columns("Cell6")
            Me.columnCell7 = MyBase.Columns("Cell7")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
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
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtImpExpLPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtImpExpLPRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtImpExpLPRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtImpExpLP As DtImpExpLPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtImpExpLP = CType(Me.Table,DtImpExpLPDataTable)
        End Sub
    End Class
End Class
