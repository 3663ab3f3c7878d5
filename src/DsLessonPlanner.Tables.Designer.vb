Option Strict Off
Option Explicit On

Partial Public Class DsLessonPlanner
    Inherits Global.System.Data.DataSet
    
    Private tableDtCourse0 As DtCourse0DataTable
    
    Private tableDtCourse1 As DtCourse1DataTable
    
    Private tableDtCourse2 As DtCourse2DataTable
    
    Private tableDtCourse3 As DtCourse3DataTable
    
    Private tableDtCourse4 As DtCourse4DataTable
    
    Private tableDtCourse5 As DtCourse5DataTable
    
    Private tableDtCourse6 As DtCourse6DataTable
    
    Private tableDtCourse7 As DtCourse7DataTable
    
    Private tableDtCourse8 As DtCourse8DataTable
    
    Private tableDtCourseNames As DtCourseNamesDataTable
    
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
        Me.DataSetName = "DsLessonPlanner"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsLessonPlanner.xsd"
        Me.EnforceConstraints = true
        Me.tableDtCourse0 = New DtCourse0DataTable()
        MyBase.Tables.Add(Me.tableDtCourse0)
        Me.tableDtCourse1 = New DtCourse1DataTable()
        MyBase.Tables.Add(Me.tableDtCourse1)
        Me.tableDtCourse2 = New DtCourse2DataTable()
        MyBase.Tables.Add(Me.tableDtCourse2)
        Me.tableDtCourse3 = New DtCourse3DataTable()
        MyBase.Tables.Add(Me.tableDtCourse3)
        Me.tableDtCourse4 = New DtCourse4DataTable()
        MyBase.Tables.Add(Me.tableDtCourse4)
        Me.tableDtCourse5 = New DtCourse5DataTable()
        MyBase.Tables.Add(Me.tableDtCourse5)
        Me.tableDtCourse6 = New DtCourse6DataTable()
        MyBase.Tables.Add(Me.tableDtCourse6)
        Me.tableDtCourse7 = New DtCourse7DataTable()
        MyBase.Tables.Add(Me.tableDtCourse7)
        Me.tableDtCourse8 = New DtCourse8DataTable()
        MyBase.Tables.Add(Me.tableDtCourse8)
        Me.tableDtCourseNames = New DtCourseNamesDataTable()
        MyBase.Tables.Add(Me.tableDtCourseNames)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse0RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse0RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse2RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse3RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse4RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse4RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse5RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse5RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse6RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse6RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse7RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse7RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtCourse8RowChangeEventHandler(ByVal sender As Object, ByVal e As DtCourse8RowChangeEvent)
    
    Partial Public Class DtCourse0DataTable
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse0RowChanging As DtCourse0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse0RowChanged As DtCourse0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse0RowDeleting As DtCourse0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse0RowDeleted As DtCourse0RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCourse0"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription6
            End Get
        End Property
    End Class
    
    Partial Public Class DtCourse3DataTable
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse3RowChanging As DtCourse3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse3RowChanged As DtCourse3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse3RowDeleting As DtCourse3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse3RowDeleted As DtCourse3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCourse3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
    Partial Public Class DtCourse4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReflectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReflection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell6
            End Get
        End Property
        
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
    End Class
    
    Partial Public Class DtCourse6DataTable
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse6RowChanging As DtCourse6RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse6RowChanged As DtCourse6RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse6RowDeleting As DtCourse6RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse6RowDeleted As DtCourse6RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCourse6"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
    Partial Public Class DtCourse7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReflectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReflection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk6
            End Get
        End Property
        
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
    End Class
    
    Partial Public Class DtCourse8DataTable
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse8RowChanging As DtCourse8RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse8RowChanged As DtCourse8RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse8RowDeleting As DtCourse8RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtCourse8RowDeleted As DtCourse8RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCourse8"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Description8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReflectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReflection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FlashInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlashInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PracticeInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Timing8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiming8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Talk8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalk8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cell1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell1
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtCourseNamesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCourseNamesRow)
        
        Private columnCourseName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtCourseNames"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCourseName = New Global.System.Data.DataColumn("CourseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseName)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtCourse1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourse1 As DtCourse1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse1 = CType(Me.Table,DtCourse1DataTable)
        End Sub
    End Class
    
    Partial Public Class DtCourse2Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse2 = CType(Me.Table,DtCourse2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtCourse3Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourse3 As DtCourse3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse3 = CType(Me.Table,DtCourse3DataTable)
        End Sub
    End Class
    
    Partial Public Class DtCourse4Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse4 = CType(Me.Table,DtCourse4DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtCourse5Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourse5 As DtCourse5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse5 = CType(Me.Table,DtCourse5DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtCourse6Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourse6 As DtCourse6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse6 = CType(Me.Table,DtCourse6DataTable)
        End Sub
    End Class
    
    Partial Public Class DtCourse7Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse7 = CType(Me.Table,DtCourse7DataTable)
        End Sub
    End Class
    
    Partial Public Class DtCourse8Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourse8 = CType(Me.Table,DtCourse8DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtCourseNamesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourseNames As DtCourseNamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCourseNames = CType(Me.Table,DtCourseNamesDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DtCourse0RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse0Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse0Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse0Row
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
    Public Class DtCourse1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse1Row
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
    Public Class DtCourse2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse2Row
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
    Public Class DtCourse3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse3Row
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
    Public Class DtCourse4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse4Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse4Row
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
    Public Class DtCourse5RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse5Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse5Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse5Row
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
    Public Class DtCourse6RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse6Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse6Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse6Row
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
    Public Class DtCourse7RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse7Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse7Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse7Row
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
    Public Class DtCourse8RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtCourse8Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtCourse8Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtCourse8Row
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
