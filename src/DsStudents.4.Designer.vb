Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DsStudents
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtPoints05DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPoints05Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints05RowChanged As DtPoints05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints05RowDeleting As DtPoints05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints05RowDeleted As DtPoints05RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDtPoints05Row(ByVal row As DtPoints05Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDtPoints05Row( _
                    ByVal SelectTotal As String,  _
                    ByVal SelectPractice As String,  _
                    ByVal SelectChallenge As String,  _
                    ByVal SelectOther As String,  _
                    ByVal PartTotal As String,  _
                    ByVal Scored As String,  _
                    ByVal Opportunity As String,  _
                    ByVal Ability As String,  _
                    ByVal BathCount As String,  _
                    ByVal BathMinutes As String,  _
                    ByVal BathSeconds As String,  _
                    ByVal CellViolation As String,  _
                    ByVal CellBanned As String,  _
                    ByVal CellDaysBanned As String,  _
                    ByVal SnackViolation As String,  _
                    ByVal SnackBanned As String,  _
                    ByVal SnackDaysBanned As String,  _
                    ByVal UnPrepared As String,  _
                    ByVal OffTask As String,  _
                    ByVal Talking As String,  _
                    ByVal Other As String,  _
                    ByVal GoldStars As String,  _
                    ByVal Absences As String,  _
                    ByVal Bath As String,  _
                    ByVal CleanUp As String,  _
                    ByVal PointsLostToday As String,  _
                    ByVal GoldStarsToday As String,  _
                    ByVal TrackedToday As String,  _
                    ByVal Custom1 As String,  _
                    ByVal Custom2 As String,  _
                    ByVal Custom3 As String,  _
                    ByVal Custom4 As String,  _
                    ByVal Other2 As String,  _
                    ByVal Tardies As String,  _
                    ByVal Tardy_Time As String,  _
                    ByVal Last_Tardy_Time As String) As DtPoints05Row
            Dim rowDtPoints05Row As DtPoints05Row = CType(Me.NewRow,DtPoints05Row)
            Dim columnValuesArray() As Object = New Object() {SelectTotal, SelectPractice, SelectChallenge, SelectOther, PartTotal, Scored, Opportunity, Ability, BathCount, BathMinutes, BathSeconds, CellViolation, CellBanned, CellDaysBanned, SnackViolation, SnackBanned, SnackDaysBanned, UnPrepared, OffTask, Talking, Other, GoldStars, Absences, Bath, CleanUp, PointsLostToday, GoldStarsToday, TrackedToday, Custom1, Custom2, Custom3, Custom4, Other2, Tardies, Tardy_Time, Last_Tardy_Time}
            rowDtPoints05Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtPoints05Row)
            Return rowDtPoints05Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtPoints05DataTable = CType(MyBase.Clone,DtPoints05DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtPoints05DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSelectTotal = MyBase.Columns("SelectTotal")
            Me.columnSelectPractice = MyBase.Columns("SelectPractice")
            Me.columnSelectChallenge = MyBase.Columns("SelectChallenge")
            Me.columnSelectOther = MyBase.Columns("SelectOther")
            Me.columnPartTotal = MyBase.Columns("PartTotal")
            Me.columnScored = MyBase.Columns("Scored")
            Me.columnOpportunity = MyBase.Columns("Opportunity")
            Me.columnAbility = MyBase.Columns("Ability")
            Me.columnBathCount = MyBase.Columns("BathCount")
            Me.columnBathMinutes = MyBase.Columns("BathMinutes")
            Me.columnBathSeconds = MyBase.Columns("BathSeconds")
            Me.columnCellViolation = MyBase.Columns("CellViolation")
            Me.columnCellBanned = MyBase.Columns("CellBanned")
            Me.columnCellDaysBanned = MyBase.Columns("CellDaysBanned")
            Me.columnSnackViolation = MyBase.Columns("SnackViolation")
            Me.columnSnackBanned = MyBase.Columns("SnackBanned")
            Me.columnSnackDaysBanned = MyBase.Columns("SnackDaysBanned")
            Me.columnUnPrepared = MyBase.Columns("UnPrepared")
            Me.columnOffTask = MyBase.Columns("OffTask")
            Me.columnTalking = MyBase.Columns("Talking")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnGoldStars = MyBase.Columns("GoldStars")
            Me.columnAbsences = MyBase.Columns("Absences")
            Me.columnBath = MyBase.Columns("Bath")
            Me.columnCleanUp = MyBase.Columns("CleanUp")
            Me.columnPointsLostToday = MyBase.Columns("PointsLostToday")
            Me.columnGoldStarsToday = MyBase.Columns("GoldStarsToday")
            Me.columnTrackedToday = MyBase.Columns("TrackedToday")
            Me.columnCustom1 = MyBase.Columns("Custom1")
            Me.columnCustom2 = MyBase.Columns("Custom2")
            Me.columnCustom3 = MyBase.Columns("Custom3")
            Me.columnCustom4 = MyBase.Columns("Custom4")
            Me.columnOther2 = MyBase.Columns("Other2")
            Me.columnTardies = MyBase.Columns("Tardies")
            Me.columnTardy_Time = MyBase.Columns("Tardy Time")
            Me.columnLast_Tardy_Time = MyBase.Columns("Last Tardy Time")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSelectTotal = New Global.System.Data.DataColumn("SelectTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectTotal)
            Me.columnSelectPractice = New Global.System.Data.DataColumn("SelectPractice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectPractice)
            Me.columnSelectChallenge = New Global.System.Data.DataColumn("SelectChallenge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectChallenge)
            Me.columnSelectOther = New Global.System.Data.DataColumn("SelectOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectOther)
            Me.columnPartTotal = New Global.System.Data.DataColumn("PartTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartTotal)
            Me.columnScored = New Global.System.Data.DataColumn("Scored", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScored)
            Me.columnOpportunity = New Global.System.Data.DataColumn("Opportunity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpportunity)
            Me.columnAbility = New Global.System.Data.DataColumn("Ability", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbility)
            Me.columnBathCount = New Global.System.Data.DataColumn("BathCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBathCount)
            Me.columnBathMinutes = New Global.System.Data.DataColumn("BathMinutes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBathMinutes)
            Me.columnBathSeconds = New Global.System.Data.DataColumn("BathSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBathSeconds)
            Me.columnCellViolation = New Global.System.Data.DataColumn("CellViolation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellViolation)
            Me.columnCellBanned = New Global.System.Data.DataColumn("CellBanned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellBanned)
            Me.columnCellDaysBanned = New Global.System.Data.DataColumn("CellDaysBanned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellDaysBanned)
            Me.columnSnackViolation = New Global.System.Data.DataColumn("SnackViolation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnackViolation)
            Me.columnSnackBanned = New Global.System.Data.DataColumn("SnackBanned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnackBanned)
            Me.columnSnackDaysBanned = New Global.System.Data.DataColumn("SnackDaysBanned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnackDaysBanned)
            Me.columnUnPrepared = New Global.System.Data.DataColumn("UnPrepared", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnPrepared)
            Me.columnOffTask = New Global.System.Data.DataColumn("OffTask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffTask)
            Me.columnTalking = New Global.System.Data.DataColumn("Talking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalking)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnGoldStars = New Global.System.Data.DataColumn("GoldStars", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoldStars)
            Me.columnAbsences = New Global.System.Data.DataColumn("Absences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsences)
            Me.columnBath = New Global.System.Data.DataColumn("Bath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBath)
            Me.columnCleanUp = New Global.System.Data.DataColumn("CleanUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanUp)
            Me.columnPointsLostToday = New Global.System.Data.DataColumn("PointsLostToday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointsLostToday)
            Me.columnGoldStarsToday = New Global.System.Data.DataColumn("GoldStarsToday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoldStarsToday)
            Me.columnTrackedToday = New Global.System.Data.DataColumn("TrackedToday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackedToday)
            Me.columnCustom1 = New Global.System.Data.DataColumn("Custom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom1)
            Me.columnCustom2 = New Global.System.Data.DataColumn("Custom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom2)
            Me.columnCustom3 = New Global.System.Data.DataColumn("Custom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom3)
            Me.columnCustom4 = New Global.System.Data.DataColumn("Custom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom4)
            Me.columnOther2 = New Global.System.Data.DataColumn("Other2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther2)
            Me.columnTardies = New Global.System.Data.DataColumn("Tardies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTardies)
            Me.columnTardy_Time = New Global.System.Data.DataColumn("Tardy Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTardy_Time)
            Me.columnLast_Tardy_Time = New Global.System.Data.DataColumn("Last Tardy Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Tardy_Time)
            Me.columnAbsences.DefaultValue = CType("0",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDtPoints05Row() As DtPoints05Row
            Return CType(Me.NewRow,DtPoints05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtPoints05Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtPoints05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DtPoints05RowChangedEvent) Is Nothing) Then
                RaiseEvent DtPoints05RowChanged(Me, New DtPoints05RowChangeEvent(CType(e.Row,DtPoints05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DtPoints05RowChangingEvent) Is Nothing) Then
                RaiseEvent DtPoints05RowChanging(Me, New DtPoints05RowChangeEvent(CType(e.Row,DtPoints05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DtPoints05RowDeletedEvent) Is Nothing) Then
                RaiseEvent DtPoints05RowDeleted(Me, New DtPoints05RowChangeEvent(CType(e.Row,DtPoints05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DtPoints05RowDeletingEvent) Is Nothing) Then
                RaiseEvent DtPoints05RowDeleting(Me, New DtPoints05RowChangeEvent(CType(e.Row,DtPoints05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtPoints05Row(ByVal row As DtPoints05Row)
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
            attribute2.FixedValue = "DtPoints05DataTable"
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
    Partial Public Class DtPoints06DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPoints06Row)
        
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
            Me.TableName = "DtPoints06"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints06RowChanging As DtPoints06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints06RowChanged As DtPoints06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints06RowDeleting As DtPoints06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints06RowDeleted As DtPoints06RowChangeEventHandler
        
    End Class
    
End Class
