Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DsStudents
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtLayouts0DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts0Row)
        
        Private columnAX As Global.System.Data.DataColumn
        
        Private columnAY As Global.System.Data.DataColumn
        
        Private columnBX As Global.System.Data.DataColumn
        
        Private columnBY As Global.System.Data.DataColumn
        
        Private columnCX As Global.System.Data.DataColumn
        
        Private columnCY As Global.System.Data.DataColumn
        
        Private columnDX As Global.System.Data.DataColumn
        
        Private columnDY As Global.System.Data.DataColumn
        
        Private columnEX As Global.System.Data.DataColumn
        
        Private columnEY As Global.System.Data.DataColumn
        
        Private columnFX As Global.System.Data.DataColumn
        
        Private columnFY As Global.System.Data.DataColumn
        
        Private columnGX As Global.System.Data.DataColumn
        
        Private columnGY As Global.System.Data.DataColumn
        
        Private columnHX As Global.System.Data.DataColumn
        
        Private columnHY As Global.System.Data.DataColumn
        
        Private columnHidden0 As Global.System.Data.DataColumn
        
        Private columnHidden1 As Global.System.Data.DataColumn
        
        Private columnHidden2 As Global.System.Data.DataColumn
        
        Private columnHidden3 As Global.System.Data.DataColumn
        
        Private columnHidden4 As Global.System.Data.DataColumn
        
        Private columnHidden5 As Global.System.Data.DataColumn
        
        Private columnHidden6 As Global.System.Data.DataColumn
        
        Private columnHidden7 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtLayouts0RowChanging As DtLayouts0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtLayouts0RowChanged As DtLayouts0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtLayouts0RowDeleting As DtLayouts0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtLayouts0RowDeleted As DtLayouts0RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Hidden6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHidden6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Hidden7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHidden7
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtLayouts0Row
            Get
                Return CType(Me.Rows(index),DtLayouts0Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDtLayouts0Row(ByVal row As DtLayouts0Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtLayouts0Row( _
                    ByVal AX As String,  _
                    ByVal AY As String,  _
                    ByVal BX As String,  _
                    ByVal BY As String,  _
                    ByVal CX As String,  _
                    ByVal CY As String,  _
                    ByVal DX As String,  _
                    ByVal DY As String,  _
                    ByVal EX As String,  _
                    ByVal EY As String,  _
                    ByVal FX As String,  _
                    ByVal FY As String,  _
                    ByVal GX As String,  _
                    ByVal GY As String,  _
                    ByVal HX As String,  _
                    ByVal HY As String,  _
                    ByVal Hidden0 As String,  _
                    ByVal Hidden1 As String,  _
                    ByVal Hidden2 As String,  _
                    ByVal Hidden3 As String,  _
                    ByVal Hidden4 As String,  _
                    ByVal Hidden5 As String,  _
                    ByVal Hidden6 As String,  _
                    ByVal Hidden7 As String) As DtLayouts0Row
            Dim rowDtLayouts0Row As DtLayouts0Row = CType(Me.NewRow,DtLayouts0Row)
            Dim columnValuesArray() As Object = New Object() {AX, AY, BX, BY, CX, CY, DX, DY, EX, EY, FX, FY, GX, GY, HX, HY, Hidden0, Hidden1, Hidden2, Hidden3, Hidden4, Hidden5, Hidden6, Hidden7}
            rowDtLayouts0Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtLayouts0Row)
            Return rowDtLayouts0Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtLayouts0DataTable = CType(MyBase.Clone,DtLayouts0DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtLayouts0DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAX = MyBase.Columns("AX")
            Me.columnAY = MyBase.Columns("AY")
            Me.columnBX = MyBase.Columns("BX")
            Me.columnBY = MyBase.Columns("BY")
            Me.columnCX = MyBase.Columns("CX")
            Me.columnCY = MyBase.Columns("CY")
            Me.columnDX = MyBase.Columns("DX")
            Me.columnDY = MyBase.Columns("DY")
            Me.columnEX = MyBase.Columns("EX")
            Me.columnEY = MyBase.Columns("EY")
            Me.columnFX = MyBase.Columns("FX")
            Me.columnFY = MyBase.Columns("FY")
            Me.columnGX = MyBase.Columns("GX")
            Me.columnGY = MyBase.Columns("GY")
            Me.columnHX = MyBase.Columns("HX")
            Me.columnHY = MyBase.Columns("HY")
            Me.columnHidden0 = MyBase.Columns("Hidden0")
            Me.columnHidden1 = MyBase.Columns("Hidden1")
            Me.columnHidden2 = MyBase.Columns("Hidden2")
            Me.columnHidden3 = MyBase.Columns("Hidden3")
            Me.columnHidden4 = MyBase.Columns("Hidden4")
            Me.columnHidden5 = MyBase.Columns("Hidden5")
            Me.columnHidden6 = MyBase.Columns("Hidden6")
            Me.columnHidden7 = MyBase.Columns("Hidden7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAX = New Global.System.Data.DataColumn("AX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAX)
            Me.columnAY = New Global.System.Data.DataColumn("AY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAY)
            Me.columnBX = New Global.System.Data.DataColumn("BX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBX)
            Me.columnBY = New Global.System.Data.DataColumn("BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBY)
            Me.columnCX = New Global.System.Data.DataColumn("CX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCX)
            Me.columnCY = New Global.System.Data.DataColumn("CY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCY)
            Me.columnDX = New Global.System.Data.DataColumn("DX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDX)
            Me.columnDY = New Global.System.Data.DataColumn("DY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDY)
            Me.columnEX = New Global.System.Data.DataColumn("EX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEX)
            Me.columnEY = New Global.System.Data.DataColumn("EY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEY)
            Me.columnFX = New Global.System.Data.DataColumn("FX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX)
            Me.columnFY = New Global.System.Data.DataColumn("FY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFY)
            Me.columnGX = New Global.System.Data.DataColumn("GX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGX)
            Me.columnGY = New Global.System.Data.DataColumn("GY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY)
            Me.columnHX = New Global.System.Data.DataColumn("HX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHX)
            Me.columnHY = New Global.System.Data.DataColumn("HY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHY)
            Me.columnHidden0 = New Global.System.Data.DataColumn("Hidden0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden0)
            Me.columnHidden1 = New Global.System.Data.DataColumn("Hidden1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden1)
            Me.columnHidden2 = New Global.System.Data.DataColumn("Hidden2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden2)
            Me.columnHidden3 = New Global.System.Data.DataColumn("Hidden3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden3)
            Me.columnHidden4 = New Global.System.Data.DataColumn("Hidden4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden4)
            Me.columnHidden5 = New Global.System.Data.DataColumn("Hidden5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden5)
            Me.columnHidden6 = New Global.System.Data.DataColumn("Hidden6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden6)
            Me.columnHidden7 = New Global.System.Data.DataColumn("Hidden7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidden7)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDtLayouts0Row() As DtLayouts0Row
            Return CType(Me.NewRow,DtLayouts0Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtLayouts0Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtLayouts0Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DtLayouts0RowChangedEvent) Is Nothing) Then
                RaiseEvent DtLayouts0RowChanged(Me, New DtLayouts0RowChangeEvent(CType(e.Row,DtLayouts0Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DtLayouts0RowChangingEvent) Is Nothing) Then
                RaiseEvent DtLayouts0RowChanging(Me, New DtLayouts0RowChangeEvent(CType(e.Row,DtLayouts0Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DtLayouts0RowDeletedEvent) Is Nothing) Then
                RaiseEvent DtLayouts0RowDeleted(Me, New DtLayouts0RowChangeEvent(CType(e.Row,DtLayouts0Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DtLayouts0RowDeletingEvent) Is Nothing) Then
                RaiseEvent DtLayouts0RowDeleting(Me, New DtLayouts0RowChangeEvent(CType(e.Row,DtLayouts0Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtLayouts0Row(ByVal row As DtLayouts0Row)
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
            attribute2.FixedValue = "DtLayouts0DataTable"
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
    Partial Public Class DtPoints0DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPoints0Row)
        
        Private columnSelectTotal As Global.System.Data.DataColumn
        
        Private columnSelectPractice As Global.System.Data.DataColumn
        
        Private columnSelectChallenge As Global.System.Data.DataColumn
        
        Private columnSelectOther As Global.System.Data.DataColumn
        
        Private columnPartTotal As Global.System.Data.DataColumn
        
        Private columnScored As Global.System.Data.DataColumn
        
        Private columnOpportunity As Global.System.Data.DataColumn
        
        Private columnAbility As Global.System.Data.DataColumn
        
        Private columnBathCount As Global.System.Data.DataColumn
        
        Private columnBathMinutes As Global.System.Data.DataColumn
        
        Private columnBathSeconds As Global.System.Data.DataColumn
        
        Private columnCellViolation As Global.System.Data.DataColumn
        
        Private columnCellBanned As Global.System.Data.DataColumn
        
        Private columnCellDaysBanned As Global.System.Data.DataColumn
        
        Private columnSnackViolation As Global.System.Data.DataColumn
        
        Private columnSnackBanned As Global.System.Data.DataColumn
        
        Private columnSnackDaysBanned As Global.System.Data.DataColumn
        
        Private columnUnPrepared As Global.System.Data.DataColumn
        
        Private columnOffTask As Global.System.Data.DataColumn
        
        Private columnTalking As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnGoldStars As Global.System.Data.DataColumn
        
        Private columnAbsences As Global.System.Data.DataColumn
        
        Private columnBath As Global.System.Data.DataColumn
        
        Private columnCleanUp As Global.System.Data.DataColumn
        
        Private columnPointsLostToday As Global.System.Data.DataColumn
        
        Private columnGoldStarsToday As Global.System.Data.DataColumn
        
        Private columnTrackedToday As Global.System.Data.DataColumn
        
        Private columnCustom1 As Global.System.Data.DataColumn
        
        Private columnCustom2 As Global.System.Data.DataColumn
        
        Private columnCustom3 As Global.System.Data.DataColumn
        
        Private columnCustom4 As Global.System.Data.DataColumn
        
        Private columnOther2 As Global.System.Data.DataColumn
        
        Private columnTardies As Global.System.Data.DataColumn
        
        Private columnTardy_Time As Global.System.Data.DataColumn
        
        Private columnLast_Tardy_Time As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtPoints0"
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
        Public ReadOnly Property SelectTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SelectPracticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectPractice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SelectChallengeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectChallenge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SelectOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PartTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ScoredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScored
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OpportunityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpportunity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AbilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbility
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BathCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBathCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BathMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBathMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BathSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBathSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CellViolationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellViolation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CellBannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellBanned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CellDaysBannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellDaysBanned
            End Get
        End Property
        
    End Class
    
End Class
