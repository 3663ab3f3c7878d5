Partial Public Class DsLessonPlanner
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtCourse2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCourse2Row)
        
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
        Public ReadOnly Property Cell7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Spare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Spare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare2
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As DtCourse2Row
            Get
                Return CType(Me.Rows(index),DtCourse2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDtCourse2Row(ByVal row As DtCourse2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtCourse2Row( _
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
                    ByVal Spare2 As String) As DtCourse2Row
            Dim rowDtCourse2Row As DtCourse2Row = CType(Me.NewRow,DtCourse2Row)
            Dim columnValuesArray() As Object = New Object() {UnitName, LessonName, Target, Dates, Activity1, Activity2, Activity3, Activity4, Activity5, Activity6, Activity7, Activity8, Description1, Description2, Description3, Description4, Description5, Description6, Description7, Description8, Reflection, FlashFile, FlashInstruction, PracticeFile, PracticeInstruction, Timing1, Timing2, Timing3, Timing4, Timing5, Timing6, Timing7, Timing8, Talk1, Talk2, Talk3, Talk4, Talk5, Talk6, Talk7, Talk8, Cell0, Cell1, Cell2, Cell3, Cell4, Cell5, Cell6, Cell7, Spare1, Spare2}
            rowDtCourse2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCourse2Row)
            Return rowDtCourse2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCourse2DataTable = CType(MyBase.Clone,DtCourse2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCourse2DataTable
        End Function
        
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
        Public Function NewDtCourse2Row() As DtCourse2Row
            Return CType(Me.NewRow,DtCourse2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCourse2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCourse2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DtCourse2RowChangedEvent) Is Nothing) Then
                RaiseEvent DtCourse2RowChanged(Me, New DtCourse2RowChangeEvent(CType(e.Row,DtCourse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DtCourse2RowChangingEvent) Is Nothing) Then
                RaiseEvent DtCourse2RowChanging(Me, New DtCourse2RowChangeEvent(CType(e.Row,DtCourse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DtCourse2RowDeletedEvent) Is Nothing) Then
                RaiseEvent DtCourse2RowDeleted(Me, New DtCourse2RowChangeEvent(CType(e.Row,DtCourse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DtCourse2RowDeletingEvent) Is Nothing) Then
                RaiseEvent DtCourse2RowDeleting(Me, New DtCourse2RowChangeEvent(CType(e.Row,DtCourse2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtCourse2Row(ByVal row As DtCourse2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
