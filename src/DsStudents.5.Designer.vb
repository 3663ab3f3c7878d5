Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DsStudents
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtStudInt01DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudInt01Row)
        
        Private columnAssigned As Global.System.Data.DataColumn
        
        Private columnAbsent As Global.System.Data.DataColumn
        
        Private columnNotSitBy As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnPositionX As Global.System.Data.DataColumn
        
        Private columnPositionY As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnBdayMonth As Global.System.Data.DataColumn
        
        Private columnCellBanToday As Global.System.Data.DataColumn
        
        Private columnFoodBanToday As Global.System.Data.DataColumn
        
        Private columnFoodBan As Global.System.Data.DataColumn
        
        Private columnHidden As Global.System.Data.DataColumn
        
        Private columnOrderNumber As Global.System.Data.DataColumn
        
        Private columnTardy As Global.System.Data.DataColumn
        
        Private columnExitStartSeconds As Global.System.Data.DataColumn
        
        Private columnAbsentYesterday As Global.System.Data.DataColumn
        
        Private columnExitSeconds As Global.System.Data.DataColumn
        
        Private columnTardySeconds As Global.System.Data.DataColumn
        
        Private columnPreviousExit As Global.System.Data.DataColumn
        
        Private columnUndoExitSeconds As Global.System.Data.DataColumn
        
        Private columnUndoExitNorm As Global.System.Data.DataColumn
        
        Private columnUndoExitPoints As Global.System.Data.DataColumn
        
        Private columnUndoExitTotal As Global.System.Data.DataColumn
        
        Private columnExitLogExitRow As Global.System.Data.DataColumn
        
        Private columnExitLogReturnRow As Global.System.Data.DataColumn
        
        Private columnDoNotSelectToday As Global.System.Data.DataColumn
        
        Private columnLastRuleUndo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UndoExitNormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUndoExitNorm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UndoExitPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUndoExitPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UndoExitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUndoExitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExitLogExitRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExitLogExitRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExitLogReturnRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExitLogReturnRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DoNotSelectTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoNotSelectToday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastRuleUndoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastRuleUndo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtStudInt01Row
            Get
                Return CType(Me.Rows(index),DtStudInt01Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtStudInt01RowChanging As DtStudInt01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtStudInt01RowChanged As DtStudInt01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtStudInt01RowDeleting As DtStudInt01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtStudInt01RowDeleted As DtStudInt01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDtStudInt01Row(ByVal row As DtStudInt01Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtStudInt01Row( _
                    ByVal Assigned As String,  _
                    ByVal Absent As String,  _
                    ByVal NotSitBy As String,  _
                    ByVal CellPhone As String,  _
                    ByVal PositionX As String,  _
                    ByVal PositionY As String,  _
                    ByVal Width As String,  _
                    ByVal Height As String,  _
                    ByVal BdayMonth As String,  _
                    ByVal CellBanToday As String,  _
                    ByVal FoodBanToday As String,  _
                    ByVal FoodBan As String,  _
                    ByVal Hidden As String,  _
                    ByVal OrderNumber As String,  _
                    ByVal Tardy As String,  _
                    ByVal ExitStartSeconds As String,  _
                    ByVal AbsentYesterday As String,  _
                    ByVal ExitSeconds As String,  _
                    ByVal TardySeconds As String,  _
                    ByVal PreviousExit As String,  _
                    ByVal UndoExitSeconds As String,  _
                    ByVal UndoExitNorm As String,  _
                    ByVal UndoExitPoints As String,  _
                    ByVal UndoExitTotal As String,  _
                    ByVal ExitLogExitRow As String,  _
                    ByVal ExitLogReturnRow As String,  _
                    ByVal DoNotSelectToday As String,  _
                    ByVal LastRuleUndo As String) As DtStudInt01Row
            Dim rowDtStudInt01Row As DtStudInt01Row = CType(Me.NewRow,DtStudInt01Row)
            Dim columnValuesArray() As Object = New Object() {Assigned, Absent, NotSitBy, CellPhone, PositionX, PositionY, Width, Height, BdayMonth, CellBanToday, FoodBanToday, FoodBan, Hidden, OrderNumber, Tardy, ExitStartSeconds, AbsentYesterday, ExitSeconds, TardySeconds, PreviousExit, UndoExitSeconds, UndoExitNorm, UndoExitPoints, UndoExitTotal, ExitLogExitRow, ExitLogReturnRow, DoNotSelectToday, LastRuleUndo}
            rowDtStudInt01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtStudInt01Row)
            Return rowDtStudInt01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtStudInt01DataTable = CType(MyBase.Clone,DtStudInt01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtStudInt01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAssigned = MyBase.Columns("Assigned")
            Me.columnAbsent = MyBase.Columns("Absent")
            Me.columnNotSitBy = MyBase.Columns("NotSitBy")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnPositionX = MyBase.Columns("PositionX")
            Me.columnPositionY = MyBase.Columns("PositionY")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnBdayMonth = MyBase.Columns("BdayMonth")
            Me.columnCellBanToday = MyBase.Columns("CellBanToday")
            Me.columnFoodBanToday = MyBase.Columns("FoodBanToday")
            Me.columnFoodBan = MyBase.Columns("FoodBan")
            Me.columnHidden = MyBase.Columns("Hidden")
            Me.columnOrderNumber = MyBase.Columns("OrderNumber")
            Me.columnTardy = MyBase.Columns("Tardy")
            Me.columnExitStartSeconds = MyBase.Columns("ExitStartSeconds")
            Me.columnAbsentYesterday = MyBase.Columns("AbsentYesterday")
            Me.columnExitSeconds = MyBase.Columns("ExitSeconds")
            Me.columnTardySeconds = MyBase.Columns("TardySeconds")
            Me.columnPreviousExit = MyBase.Columns("PreviousExit")
            Me.columnUndoExitSeconds = MyBase.Columns("UndoExitSeconds")
            Me.columnUndoExitNorm = MyBase.Columns("UndoExitNorm")
            Me.columnUndoExitPoints = MyBase.Columns("UndoExitPoints")
            Me.columnUndoExitTotal = MyBase.Columns("UndoExitTotal")
            Me.columnExitLogExitRow = MyBase.Columns("ExitLogExitRow")
            Me.columnExitLogReturnRow = MyBase.Columns("ExitLogReturnRow")
            Me.columnDoNotSelectToday = MyBase.Columns("DoNotSelectToday")
            Me.columnLastRuleUndo = MyBase.Columns("LastRuleUndo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAssigned = New Global.System.Data.DataColumn("Assigned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssigned)
            Me.columnAbsent = New Global.System.Data.DataColumn("Absent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsent)
            Me.columnNotSitBy = New Global.System.Data.DataColumn("NotSitBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotSitBy)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnPositionX = New Global.System.Data.DataColumn("PositionX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionX)
            Me.columnPositionY = New Global.System.Data.DataColumn("PositionY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionY)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnBdayMonth = New Global.System.Data.DataColumn("BdayMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayMonth)
            Me.columnCellBanToday = New Global.System.Data.DataColumn("CellBanToday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellBanToday)
            Me.columnFoodBanToday = New Global.System.Data.DataColumn("FoodBanToday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodBanToday)
            Me.columnFoodBan = New Global.System.Data.DataColumn("FoodBan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodBan)
            Me.columnHidden = New Global.System.Data.DataColumn("Hidden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden)
            Me.columnOrderNumber = New Global.System.Data.DataColumn("OrderNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNumber)
            Me.columnTardy = New Global.System.Data.DataColumn("Tardy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTardy)
            Me.columnExitStartSeconds = New Global.System.Data.DataColumn("ExitStartSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitStartSeconds)
            Me.columnAbsentYesterday = New Global.System.Data.DataColumn("AbsentYesterday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsentYesterday)
            Me.columnExitSeconds = New Global.System.Data.DataColumn("ExitSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitSeconds)
            Me.columnTardySeconds = New Global.System.Data.DataColumn("TardySeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTardySeconds)
            Me.columnPreviousExit = New Global.System.Data.DataColumn("PreviousExit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousExit)
            Me.columnUndoExitSeconds = New Global.System.Data.DataColumn("UndoExitSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUndoExitSeconds)
            Me.columnUndoExitNorm = New Global.System.Data.DataColumn("UndoExitNorm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUndoExitNorm)
            Me.columnUndoExitPoints = New Global.System.Data.DataColumn("UndoExitPoints", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUndoExitPoints)
            Me.columnUndoExitTotal = New Global.System.Data.DataColumn("UndoExitTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUndoExitTotal)
            Me.columnExitLogExitRow = New Global.System.Data.DataColumn("ExitLogExitRow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitLogExitRow)
            Me.columnExitLogReturnRow = New Global.System.Data.DataColumn("ExitLogReturnRow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitLogReturnRow)
            Me.columnDoNotSelectToday = New Global.System.Data.DataColumn("DoNotSelectToday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoNotSelectToday)
            Me.columnLastRuleUndo = New Global.System.Data.DataColumn("LastRuleUndo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRuleUndo)
            Me.columnBdayMonth.DefaultValue = CType("99.99",String)
            Me.columnCellBanToday.DefaultValue = CType("0",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDtStudInt01Row() As DtStudInt01Row
            Return CType(Me.NewRow,DtStudInt01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtStudInt01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtStudInt01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtStudInt01RowChanged(Me, New DtStudInt01RowChangeEvent(CType(e.Row,DtStudInt01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtStudInt01RowChanging(Me, New DtStudInt01RowChangeEvent(CType(e.Row,DtStudInt01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtStudInt01RowDeleted(Me, New DtStudInt01RowChangeEvent(CType(e.Row,DtStudInt01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtStudInt01RowDeleting(Me, New DtStudInt01RowChangeEvent(CType(e.Row,DtStudInt01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtStudInt01Row(ByVal row As DtStudInt01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsStudents = New DsStudents()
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
            attribute2.FixedValue = "DtStudInt01DataTable"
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
    Partial Public Class DtStudInt02DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudInt02Row)
        
        Private columnAssigned As Global.System.Data.DataColumn
        
        Private columnAbsent As Global.System.Data.DataColumn
        
        Private columnNotSitBy As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnPositionX As Global.System.Data.DataColumn
        
        Private columnPositionY As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnBdayMonth As Global.System.Data.DataColumn
        
        Private columnCellBanToday As Global.System.Data.DataColumn
        
        Private columnFoodBanToday As Global.System.Data.DataColumn
        
        Private columnFoodBan As Global.System.Data.DataColumn
        
        Private columnHidden As Global.System.Data.DataColumn
        
        Private columnOrderNumber As Global.System.Data.DataColumn
        
        Private columnTardy As Global.System.Data.DataColumn
        
        Private columnExitStartSeconds As Global.System.Data.DataColumn
        
        Private columnAbsentYesterday As Global.System.Data.DataColumn
        
        Private columnExitSeconds As Global.System.Data.DataColumn
        
        Private columnTardySeconds As Global.System.Data.DataColumn
        
        Private columnPreviousExit As Global.System.Data.DataColumn
        
        Private columnUndoExitSeconds As Global.System.Data.DataColumn
        
        Private columnUndoExitNorm As Global.System.Data.DataColumn
        
        Private columnUndoExitPoints As Global.System.Data.DataColumn
        
        Private columnUndoExitTotal As Global.System.Data.DataColumn
        
        Private columnExitLogExitRow As Global.System.Data.DataColumn
        
        Private columnExitLogReturnRow As Global.System.Data.DataColumn
        
        Private columnDoNotSelectToday As Global.System.Data.DataColumn
        
        Private columnLastRuleUndo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudInt02"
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
        Public ReadOnly Property AssignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssigned
            End Get
        End Property
        
    End Class
    
End Class
