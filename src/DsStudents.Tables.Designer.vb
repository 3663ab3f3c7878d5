Option Strict Off
Option Explicit On

Partial Public Class DsStudents
    Inherits Global.System.Data.DataSet
    
    Private tableDtLayouts2 As DtLayouts2DataTable
    
    Private tableDtLayouts3 As DtLayouts3DataTable
    
    Private tableDtLayouts4 As DtLayouts4DataTable
    
    Private tableDtLayouts5 As DtLayouts5DataTable
    
    Private tableDtLayouts7 As DtLayouts7DataTable
    
    Private tableDtLayouts6 As DtLayouts6DataTable
    
    Private tableDtLayouts1 As DtLayouts1DataTable
    
    Private tableDtLayouts0 As DtLayouts0DataTable
    
    Private tableDtPoints0 As DtPoints0DataTable
    
    Private tableDtPoints01 As DtPoints01DataTable
    
    Private tableDtPoints02 As DtPoints02DataTable
    
    Private tableDtPoints03 As DtPoints03DataTable
    
    Private tableDtPoints04 As DtPoints04DataTable
    
    Private tableDtPoints05 As DtPoints05DataTable
    
    Private tableDtPoints06 As DtPoints06DataTable
    
    Private tableDtPoints07 As DtPoints07DataTable
    
    Private tableDtStudInt0 As DtStudInt0DataTable
    
    Private tableDtStudStr0 As DtStudStr0DataTable
    
    Private tableDtStudInt01 As DtStudInt01DataTable
    
    Private tableDtStudInt02 As DtStudInt02DataTable
    
    Private tableDtStudInt03 As DtStudInt03DataTable
    
    Private tableDtStudInt04 As DtStudInt04DataTable
    
    Private tableDtStudInt05 As DtStudInt05DataTable
    
    Private tableDtStudInt06 As DtStudInt06DataTable
    
    Private tableDtStudInt07 As DtStudInt07DataTable
    
    Private tableDtStudStr01 As DtStudStr01DataTable
    
    Private tableDtStudStr02 As DtStudStr02DataTable
    
    Private tableDtStudStr03 As DtStudStr03DataTable
    
    Private tableDtStudStr04 As DtStudStr04DataTable
    
    Private tableDtStudStr05 As DtStudStr05DataTable
    
    Private tableDtStudStr06 As DtStudStr06DataTable
    
    Private tableDtStudStr07 As DtStudStr07DataTable
    
    Private tableDtSortOrder0 As DtSortOrder0DataTable
    
    Private tableDtSortOrder01 As DtSortOrder01DataTable
    
    Private tableDtSortOrder02 As DtSortOrder02DataTable
    
    Private tableDtSortOrder03 As DtSortOrder03DataTable
    
    Private tableDtSortOrder04 As DtSortOrder04DataTable
    
    Private tableDtSortOrder05 As DtSortOrder05DataTable
    
    Private tableDtSortOrder06 As DtSortOrder06DataTable
    
    Private tableDtSortOrder07 As DtSortOrder07DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtLayouts0RowChangeEventHandler(ByVal sender As Object, ByVal e As DtLayouts0RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtPoints02RowChangeEventHandler(ByVal sender As Object, ByVal e As DtPoints02RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtPoints03RowChangeEventHandler(ByVal sender As Object, ByVal e As DtPoints03RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtPoints05RowChangeEventHandler(ByVal sender As Object, ByVal e As DtPoints05RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtPoints06RowChangeEventHandler(ByVal sender As Object, ByVal e As DtPoints06RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtStudInt01RowChangeEventHandler(ByVal sender As Object, ByVal e As DtStudInt01RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtStudInt05RowChangeEventHandler(ByVal sender As Object, ByVal e As DtStudInt05RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DtStudInt06RowChangeEventHandler(ByVal sender As Object, ByVal e As DtStudInt06RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts2Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts2"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts3DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts3Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts3"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts4DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts4Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts4"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts5DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts5Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts5"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts7DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts7Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts7"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts6DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts6Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts6"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtLayouts1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLayouts1Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts1"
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
    End Class
    
    Partial Public Class DtLayouts0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtLayouts0"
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
    End Class
    
    Partial Public Class DtPoints0DataTable
        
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtPoints01DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPoints01Row)
        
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
            Me.TableName = "DtPoints01"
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
    End Class
    
    Partial Public Class DtPoints02DataTable
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints02RowChanging As DtPoints02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtPoints02"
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
    End Class
    
    Partial Public Class DtPoints03DataTable
        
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtPoints04DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPoints04Row)
        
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
            Me.TableName = "DtPoints04"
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
    End Class
    
    Partial Public Class DtPoints05DataTable
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DtPoints05RowChanging As DtPoints05RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtPoints05"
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
    End Class
    
    Partial Public Class DtPoints06DataTable
        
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtPoints07DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPoints07Row)
        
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
            Me.TableName = "DtPoints07"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudInt0DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudInt0Row)
        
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
            Me.TableName = "DtStudInt0"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr0DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr0Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr0"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    Partial Public Class DtStudInt01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudInt01"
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
    End Class
    
    Partial Public Class DtStudInt02DataTable
        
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudInt03DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudInt03Row)
        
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
            Me.TableName = "DtStudInt03"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudInt04DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudInt04Row)
        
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
            Me.TableName = "DtStudInt04"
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
    End Class
    
    Partial Public Class DtStudInt05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudInt05"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudInt07DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudInt07Row)
        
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
            Me.TableName = "DtStudInt07"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr01DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr01Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr01"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr02DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr02Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr02"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr03DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr03Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr03"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr04DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr04Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr04"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr05DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr05Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr05"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr06DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr06Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr06"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtStudStr07DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStudStr07Row)
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnHalfBday As Global.System.Data.DataColumn
        
        Private columnCelebrated As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        Private columnConsequences As Global.System.Data.DataColumn
        
        Private columnSpare3 As Global.System.Data.DataColumn
        
        Private columnSpare4 As Global.System.Data.DataColumn
        
        Private columnSpare5 As Global.System.Data.DataColumn
        
        Private columnBdayShown As Global.System.Data.DataColumn
        
        Private columnExitText As Global.System.Data.DataColumn
        
        Private columnLateText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtStudStr07"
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
        Friend Sub InitVars()
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnHalfBday = MyBase.Columns("HalfBday")
            Me.columnCelebrated = MyBase.Columns("Celebrated")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnSpare2 = MyBase.Columns("Spare2")
            Me.columnConsequences = MyBase.Columns("Consequences")
            Me.columnSpare3 = MyBase.Columns("Spare3")
            Me.columnSpare4 = MyBase.Columns("Spare4")
            Me.columnSpare5 = MyBase.Columns("Spare5")
            Me.columnBdayShown = MyBase.Columns("BdayShown")
            Me.columnExitText = MyBase.Columns("ExitText")
            Me.columnLateText = MyBase.Columns("LateText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnHalfBday = New Global.System.Data.DataColumn("HalfBday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfBday)
            Me.columnCelebrated = New Global.System.Data.DataColumn("Celebrated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelebrated)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            Me.columnConsequences = New Global.System.Data.DataColumn("Consequences", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequences)
            Me.columnSpare3 = New Global.System.Data.DataColumn("Spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare3)
            Me.columnSpare4 = New Global.System.Data.DataColumn("Spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare4)
            Me.columnSpare5 = New Global.System.Data.DataColumn("Spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare5)
            Me.columnBdayShown = New Global.System.Data.DataColumn("BdayShown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBdayShown)
            Me.columnExitText = New Global.System.Data.DataColumn("ExitText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitText)
            Me.columnLateText = New Global.System.Data.DataColumn("LateText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateText)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder0DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder0Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder0"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder01DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder01Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder01"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder02DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder02"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder03DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder03Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder03"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder04DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder04Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder04"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder05DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder05Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder05"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder06DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder06Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder06"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DtSortOrder07DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSortOrder07Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSortOrder07"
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
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts2Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts2 As DtLayouts2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts2 = CType(Me.Table,DtLayouts2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts3Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts3 As DtLayouts3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts3 = CType(Me.Table,DtLayouts3DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts4Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts4 As DtLayouts4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts4 = CType(Me.Table,DtLayouts4DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts5Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts5 As DtLayouts5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts5 = CType(Me.Table,DtLayouts5DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts7Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts7 As DtLayouts7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts7 = CType(Me.Table,DtLayouts7DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts6Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts6 As DtLayouts6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts6 = CType(Me.Table,DtLayouts6DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts1 As DtLayouts1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts1 = CType(Me.Table,DtLayouts1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtLayouts0Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtLayouts0 As DtLayouts0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLayouts0 = CType(Me.Table,DtLayouts0DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints0Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints0 As DtPoints0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints0 = CType(Me.Table,DtPoints0DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints01Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints01 As DtPoints01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints01 = CType(Me.Table,DtPoints01DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints02Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints02 As DtPoints02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints02 = CType(Me.Table,DtPoints02DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints03Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints03 As DtPoints03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints03 = CType(Me.Table,DtPoints03DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints04Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints04 As DtPoints04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints04 = CType(Me.Table,DtPoints04DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints05Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints05 As DtPoints05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints05 = CType(Me.Table,DtPoints05DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints06Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints06 As DtPoints06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints06 = CType(Me.Table,DtPoints06DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtPoints07Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtPoints07 As DtPoints07DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPoints07 = CType(Me.Table,DtPoints07DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt0Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt0 As DtStudInt0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt0 = CType(Me.Table,DtStudInt0DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr0Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr0 As DtStudStr0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr0 = CType(Me.Table,DtStudStr0DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt01Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt01 As DtStudInt01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt01 = CType(Me.Table,DtStudInt01DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt02Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt02 As DtStudInt02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt02 = CType(Me.Table,DtStudInt02DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt03Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt03 As DtStudInt03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt03 = CType(Me.Table,DtStudInt03DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt04Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt04 As DtStudInt04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt04 = CType(Me.Table,DtStudInt04DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt05Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt05 As DtStudInt05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt05 = CType(Me.Table,DtStudInt05DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt06Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt06 As DtStudInt06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt06 = CType(Me.Table,DtStudInt06DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudInt07Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudInt07 As DtStudInt07DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudInt07 = CType(Me.Table,DtStudInt07DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr01Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr01 As DtStudStr01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr01 = CType(Me.Table,DtStudStr01DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr02Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr02 As DtStudStr02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr02 = CType(Me.Table,DtStudStr02DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr03Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr03 As DtStudStr03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr03 = CType(Me.Table,DtStudStr03DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr04Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr04 As DtStudStr04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr04 = CType(Me.Table,DtStudStr04DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr05Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr05 As DtStudStr05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr05 = CType(Me.Table,DtStudStr05DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr06Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr06 As DtStudStr06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr06 = CType(Me.Table,DtStudStr06DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtStudStr07Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtStudStr07 As DtStudStr07DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStudStr07 = CType(Me.Table,DtStudStr07DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder0Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder0 As DtSortOrder0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder0 = CType(Me.Table,DtSortOrder0DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder01Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder01 As DtSortOrder01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder01 = CType(Me.Table,DtSortOrder01DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder02Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder02 As DtSortOrder02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder02 = CType(Me.Table,DtSortOrder02DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder03Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder03 As DtSortOrder03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder03 = CType(Me.Table,DtSortOrder03DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder04Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder04 As DtSortOrder04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder04 = CType(Me.Table,DtSortOrder04DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder05Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder05 As DtSortOrder05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder05 = CType(Me.Table,DtSortOrder05DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder06Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder06 As DtSortOrder06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder06 = CType(Me.Table,DtSortOrder06DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtSortOrder07Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtSortOrder07 As DtSortOrder07DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSortOrder07 = CType(Me.Table,DtSortOrder07DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class DtLayouts0RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtLayouts0Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtLayouts0Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtLayouts0Row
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
    Public Class DtPoints02RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtPoints02Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtPoints02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtPoints02Row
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
    Public Class DtPoints03RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtPoints03Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtPoints03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtPoints03Row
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
    Public Class DtPoints05RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtPoints05Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtPoints05Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtPoints05Row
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
    Public Class DtPoints06RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtPoints06Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtPoints06Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtPoints06Row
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
    Public Class DtStudInt01RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtStudInt01Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtStudInt01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtStudInt01Row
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
    Public Class DtStudInt05RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtStudInt05Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtStudInt05Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtStudInt05Row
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
    Public Class DtStudInt06RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtStudInt06Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DtStudInt06Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DtStudInt06Row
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
