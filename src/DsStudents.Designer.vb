Option Strict Off
Option Explicit On

Partial Public Class DsStudents
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSortOrder05() As DtSortOrder05DataTable
        Get
            Return Me.tableDtSortOrder05
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSortOrder06() As DtSortOrder06DataTable
        Get
            Return Me.tableDtSortOrder06
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSortOrder07() As DtSortOrder07DataTable
        Get
            Return Me.tableDtSortOrder07
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsStudents = CType(MyBase.Clone,DsStudents)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DtLayouts2")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts2DataTable(ds.Tables("DtLayouts2")))
            End If
            If (Not (ds.Tables("DtLayouts3")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts3DataTable(ds.Tables("DtLayouts3")))
            End If
            If (Not (ds.Tables("DtLayouts4")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts4DataTable(ds.Tables("DtLayouts4")))
            End If
            If (Not (ds.Tables("DtLayouts5")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts5DataTable(ds.Tables("DtLayouts5")))
            End If
            If (Not (ds.Tables("DtLayouts7")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts7DataTable(ds.Tables("DtLayouts7")))
            End If
            If (Not (ds.Tables("DtLayouts6")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts6DataTable(ds.Tables("DtLayouts6")))
            End If
            If (Not (ds.Tables("DtLayouts1")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts1DataTable(ds.Tables("DtLayouts1")))
            End If
            If (Not (ds.Tables("DtLayouts0")) Is Nothing) Then
                MyBase.Tables.Add(New DtLayouts0DataTable(ds.Tables("DtLayouts0")))
            End If
            If (Not (ds.Tables("DtPoints0")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints0DataTable(ds.Tables("DtPoints0")))
            End If
            If (Not (ds.Tables("DtPoints01")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints01DataTable(ds.Tables("DtPoints01")))
            End If
            If (Not (ds.Tables("DtPoints02")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints02DataTable(ds.Tables("DtPoints02")))
            End If
            If (Not (ds.Tables("DtPoints03")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints03DataTable(ds.Tables("DtPoints03")))
            End If
            If (Not (ds.Tables("DtPoints04")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints04DataTable(ds.Tables("DtPoints04")))
            End If
            If (Not (ds.Tables("DtPoints05")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints05DataTable(ds.Tables("DtPoints05")))
            End If
            If (Not (ds.Tables("DtPoints06")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints06DataTable(ds.Tables("DtPoints06")))
            End If
            If (Not (ds.Tables("DtPoints07")) Is Nothing) Then
                MyBase.Tables.Add(New DtPoints07DataTable(ds.Tables("DtPoints07")))
            End If
            If (Not (ds.Tables("DtStudInt0")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt0DataTable(ds.Tables("DtStudInt0")))
            End If
            If (Not (ds.Tables("DtStudStr0")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr0DataTable(ds.Tables("DtStudStr0")))
            End If
            If (Not (ds.Tables("DtStudInt01")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt01DataTable(ds.Tables("DtStudInt01")))
            End If
            If (Not (ds.Tables("DtStudInt02")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt02DataTable(ds.Tables("DtStudInt02")))
            End If
            If (Not (ds.Tables("DtStudInt03")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt03DataTable(ds.Tables("DtStudInt03")))
            End If
            If (Not (ds.Tables("DtStudInt04")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt04DataTable(ds.Tables("DtStudInt04")))
            End If
            If (Not (ds.Tables("DtStudInt05")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt05DataTable(ds.Tables("DtStudInt05")))
            End If
            If (Not (ds.Tables("DtStudInt06")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt06DataTable(ds.Tables("DtStudInt06")))
            End If
            If (Not (ds.Tables("DtStudInt07")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudInt07DataTable(ds.Tables("DtStudInt07")))
            End If
            If (Not (ds.Tables("DtStudStr01")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr01DataTable(ds.Tables("DtStudStr01")))
            End If
            If (Not (ds.Tables("DtStudStr02")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr02DataTable(ds.Tables("DtStudStr02")))
            End If
            If (Not (ds.Tables("DtStudStr03")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr03DataTable(ds.Tables("DtStudStr03")))
            End If
            If (Not (ds.Tables("DtStudStr04")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr04DataTable(ds.Tables("DtStudStr04")))
            End If
            If (Not (ds.Tables("DtStudStr05")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr05DataTable(ds.Tables("DtStudStr05")))
            End If
            If (Not (ds.Tables("DtStudStr06")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr06DataTable(ds.Tables("DtStudStr06")))
            End If
            If (Not (ds.Tables("DtStudStr07")) Is Nothing) Then
                MyBase.Tables.Add(New DtStudStr07DataTable(ds.Tables("DtStudStr07")))
            End If
            If (Not (ds.Tables("DtSortOrder0")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder0DataTable(ds.Tables("DtSortOrder0")))
            End If
            If (Not (ds.Tables("DtSortOrder01")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder01DataTable(ds.Tables("DtSortOrder01")))
            End If
            If (Not (ds.Tables("DtSortOrder02")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder02DataTable(ds.Tables("DtSortOrder02")))
            End If
            If (Not (ds.Tables("DtSortOrder03")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder03DataTable(ds.Tables("DtSortOrder03")))
            End If
            If (Not (ds.Tables("DtSortOrder04")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder04DataTable(ds.Tables("DtSortOrder04")))
            End If
            If (Not (ds.Tables("DtSortOrder05")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder05DataTable(ds.Tables("DtSortOrder05")))
            End If
            If (Not (ds.Tables("DtSortOrder06")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder06DataTable(ds.Tables("DtSortOrder06")))
            End If
            If (Not (ds.Tables("DtSortOrder07")) Is Nothing) Then
                MyBase.Tables.Add(New DtSortOrder07DataTable(ds.Tables("DtSortOrder07")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtLayouts2 = CType(MyBase.Tables("DtLayouts2"),DtLayouts2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts2) Is Nothing) Then
                Me.tableDtLayouts2.InitVars
            End If
        End If
        Me.tableDtLayouts3 = CType(MyBase.Tables("DtLayouts3"),DtLayouts3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts3) Is Nothing) Then
                Me.tableDtLayouts3.InitVars
            End If
        End If
        Me.tableDtLayouts4 = CType(MyBase.Tables("DtLayouts4"),DtLayouts4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts4) Is Nothing) Then
                Me.tableDtLayouts4.InitVars
            End If
        End If
        Me.tableDtLayouts5 = CType(MyBase.Tables("DtLayouts5"),DtLayouts5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts5) Is Nothing) Then
                Me.tableDtLayouts5.InitVars
            End If
        End If
        Me.tableDtLayouts7 = CType(MyBase.Tables("DtLayouts7"),DtLayouts7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts7) Is Nothing) Then
                Me.tableDtLayouts7.InitVars
            End If
        End If
        Me.tableDtLayouts6 = CType(MyBase.Tables("DtLayouts6"),DtLayouts6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts6) Is Nothing) Then
                Me.tableDtLayouts6.InitVars
            End If
        End If
        Me.tableDtLayouts1 = CType(MyBase.Tables("DtLayouts1"),DtLayouts1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts1) Is Nothing) Then
                Me.tableDtLayouts1.InitVars
            End If
        End If
        Me.tableDtLayouts0 = CType(MyBase.Tables("DtLayouts0"),DtLayouts0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLayouts0) Is Nothing) Then
                Me.tableDtLayouts0.InitVars
            End If
        End If
        Me.tableDtPoints0 = CType(MyBase.Tables("DtPoints0"),DtPoints0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints0) Is Nothing) Then
                Me.tableDtPoints0.InitVars
            End If
        End If
        Me.tableDtPoints01 = CType(MyBase.Tables("DtPoints01"),DtPoints01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints01) Is Nothing) Then
                Me.tableDtPoints01.InitVars
            End If
        End If
        Me.tableDtPoints02 = CType(MyBase.Tables("DtPoints02"),DtPoints02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints02) Is Nothing) Then
                Me.tableDtPoints02.InitVars
            End If
        End If
        Me.tableDtPoints03 = CType(MyBase.Tables("DtPoints03"),DtPoints03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints03) Is Nothing) Then
                Me.tableDtPoints03.InitVars
            End If
        End If
        Me.tableDtPoints04 = CType(MyBase.Tables("DtPoints04"),DtPoints04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints04) Is Nothing) Then
                Me.tableDtPoints04.InitVars
            End If
        End If
        Me.tableDtPoints05 = CType(MyBase.Tables("DtPoints05"),DtPoints05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints05) Is Nothing) Then
                Me.tableDtPoints05.InitVars
            End If
        End If
        Me.tableDtPoints06 = CType(MyBase.Tables("DtPoints06"),DtPoints06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints06) Is Nothing) Then
                Me.tableDtPoints06.InitVars
            End If
        End If
        Me.tableDtPoints07 = CType(MyBase.Tables("DtPoints07"),DtPoints07DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPoints07) Is Nothing) Then
                Me.tableDtPoints07.InitVars
            End If
        End If
        Me.tableDtStudInt0 = CType(MyBase.Tables("DtStudInt0"),DtStudInt0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt0) Is Nothing) Then
                Me.tableDtStudInt0.InitVars
            End If
        End If
        Me.tableDtStudStr0 = CType(MyBase.Tables("DtStudStr0"),DtStudStr0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr0) Is Nothing) Then
                Me.tableDtStudStr0.InitVars
            End If
        End If
        Me.tableDtStudInt01 = CType(MyBase.Tables("DtStudInt01"),DtStudInt01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt01) Is Nothing) Then
                Me.tableDtStudInt01.InitVars
            End If
        End If
        Me.tableDtStudInt02 = CType(MyBase.Tables("DtStudInt02"),DtStudInt02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt02) Is Nothing) Then
                Me.tableDtStudInt02.InitVars
            End If
        End If
        Me.tableDtStudInt03 = CType(MyBase.Tables("DtStudInt03"),DtStudInt03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt03) Is Nothing) Then
                Me.tableDtStudInt03.InitVars
            End If
        End If
        Me.tableDtStudInt04 = CType(MyBase.Tables("DtStudInt04"),DtStudInt04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt04) Is Nothing) Then
                Me.tableDtStudInt04.InitVars
            End If
        End If
        Me.tableDtStudInt05 = CType(MyBase.Tables("DtStudInt05"),DtStudInt05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt05) Is Nothing) Then
                Me.tableDtStudInt05.InitVars
            End If
        End If
        Me.tableDtStudInt06 = CType(MyBase.Tables("DtStudInt06"),DtStudInt06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt06) Is Nothing) Then
                Me.tableDtStudInt06.InitVars
            End If
        End If
        Me.tableDtStudInt07 = CType(MyBase.Tables("DtStudInt07"),DtStudInt07DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudInt07) Is Nothing) Then
                Me.tableDtStudInt07.InitVars
            End If
        End If
        Me.tableDtStudStr01 = CType(MyBase.Tables("DtStudStr01"),DtStudStr01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr01) Is Nothing) Then
                Me.tableDtStudStr01.InitVars
            End If
        End If
        Me.tableDtStudStr02 = CType(MyBase.Tables("DtStudStr02"),DtStudStr02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr02) Is Nothing) Then
                Me.tableDtStudStr02.InitVars
            End If
        End If
        Me.tableDtStudStr03 = CType(MyBase.Tables("DtStudStr03"),DtStudStr03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr03) Is Nothing) Then
                Me.tableDtStudStr03.InitVars
            End If
        End If
        Me.tableDtStudStr04 = CType(MyBase.Tables("DtStudStr04"),DtStudStr04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr04) Is Nothing) Then
                Me.tableDtStudStr04.InitVars
            End If
        End If
        Me.tableDtStudStr05 = CType(MyBase.Tables("DtStudStr05"),DtStudStr05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr05) Is Nothing) Then
                Me.tableDtStudStr05.InitVars
            End If
        End If
        Me.tableDtStudStr06 = CType(MyBase.Tables("DtStudStr06"),DtStudStr06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr06) Is Nothing) Then
                Me.tableDtStudStr06.InitVars
            End If
        End If
        Me.tableDtStudStr07 = CType(MyBase.Tables("DtStudStr07"),DtStudStr07DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtStudStr07) Is Nothing) Then
                Me.tableDtStudStr07.InitVars
            End If
        End If
        Me.tableDtSortOrder0 = CType(MyBase.Tables("DtSortOrder0"),DtSortOrder0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder0) Is Nothing) Then
                Me.tableDtSortOrder0.InitVars
            End If
        End If
        Me.tableDtSortOrder01 = CType(MyBase.Tables("DtSortOrder01"),DtSortOrder01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder01) Is Nothing) Then
                Me.tableDtSortOrder01.InitVars
            End If
        End If
        Me.tableDtSortOrder02 = CType(MyBase.Tables("DtSortOrder02"),DtSortOrder02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder02) Is Nothing) Then
                Me.tableDtSortOrder02.InitVars
            End If
        End If
        Me.tableDtSortOrder03 = CType(MyBase.Tables("DtSortOrder03"),DtSortOrder03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder03) Is Nothing) Then
                Me.tableDtSortOrder03.InitVars
            End If
        End If
        Me.tableDtSortOrder04 = CType(MyBase.Tables("DtSortOrder04"),DtSortOrder04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder04) Is Nothing) Then
                Me.tableDtSortOrder04.InitVars
            End If
        End If
        Me.tableDtSortOrder05 = CType(MyBase.Tables("DtSortOrder05"),DtSortOrder05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder05) Is Nothing) Then
                Me.tableDtSortOrder05.InitVars
            End If
        End If
        Me.tableDtSortOrder06 = CType(MyBase.Tables("DtSortOrder06"),DtSortOrder06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder06) Is Nothing) Then
                Me.tableDtSortOrder06.InitVars
            End If
        End If
        Me.tableDtSortOrder07 = CType(MyBase.Tables("DtSortOrder07"),DtSortOrder07DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSortOrder07) Is Nothing) Then
                Me.tableDtSortOrder07.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsStudents"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsStudents.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtLayouts2 = New DtLayouts2DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts2)
        Me.tableDtLayouts3 = New DtLayouts3DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts3)
        Me.tableDtLayouts4 = New DtLayouts4DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts4)
        Me.tableDtLayouts5 = New DtLayouts5DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts5)
        Me.tableDtLayouts7 = New DtLayouts7DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts7)
        Me.tableDtLayouts6 = New DtLayouts6DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts6)
        Me.tableDtLayouts1 = New DtLayouts1DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts1)
        Me.tableDtLayouts0 = New DtLayouts0DataTable()
        MyBase.Tables.Add(Me.tableDtLayouts0)
        Me.tableDtPoints0 = New DtPoints0DataTable()
        MyBase.Tables.Add(Me.tableDtPoints0)
        Me.tableDtPoints01 = New DtPoints01DataTable()
        MyBase.Tables.Add(Me.tableDtPoints01)
        Me.tableDtPoints02 = New DtPoints02DataTable()
        MyBase.Tables.Add(Me.tableDtPoints02)
        Me.tableDtPoints03 = New DtPoints03DataTable()
        MyBase.Tables.Add(Me.tableDtPoints03)
        Me.tableDtPoints04 = New DtPoints04DataTable()
        MyBase.Tables.Add(Me.tableDtPoints04)
        Me.tableDtPoints05 = New DtPoints05DataTable()
        MyBase.Tables.Add(Me.tableDtPoints05)
        Me.tableDtPoints06 = New DtPoints06DataTable()
        MyBase.Tables.Add(Me.tableDtPoints06)
        Me.tableDtPoints07 = New DtPoints07DataTable()
        MyBase.Tables.Add(Me.tableDtPoints07)
        Me.tableDtStudInt0 = New DtStudInt0DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt0)
        Me.tableDtStudStr0 = New DtStudStr0DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr0)
        Me.tableDtStudInt01 = New DtStudInt01DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt01)
        Me.tableDtStudInt02 = New DtStudInt02DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt02)
        Me.tableDtStudInt03 = New DtStudInt03DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt03)
        Me.tableDtStudInt04 = New DtStudInt04DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt04)
        Me.tableDtStudInt05 = New DtStudInt05DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt05)
        Me.tableDtStudInt06 = New DtStudInt06DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt06)
        Me.tableDtStudInt07 = New DtStudInt07DataTable()
        MyBase.Tables.Add(Me.tableDtStudInt07)
        Me.tableDtStudStr01 = New DtStudStr01DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr01)
        Me.tableDtStudStr02 = New DtStudStr02DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr02)
        Me.tableDtStudStr03 = New DtStudStr03DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr03)
        Me.tableDtStudStr04 = New DtStudStr04DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr04)
        Me.tableDtStudStr05 = New DtStudStr05DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr05)
        Me.tableDtStudStr06 = New DtStudStr06DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr06)
        Me.tableDtStudStr07 = New DtStudStr07DataTable()
        MyBase.Tables.Add(Me.tableDtStudStr07)
        Me.tableDtSortOrder0 = New DtSortOrder0DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder0)
        Me.tableDtSortOrder01 = New DtSortOrder01DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder01)
        Me.tableDtSortOrder02 = New DtSortOrder02DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder02)
        Me.tableDtSortOrder03 = New DtSortOrder03DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder03)
        Me.tableDtSortOrder04 = New DtSortOrder04DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder04)
        Me.tableDtSortOrder05 = New DtSortOrder05DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder05)
        Me.tableDtSortOrder06 = New DtSortOrder06DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder06)
        Me.tableDtSortOrder07 = New DtSortOrder07DataTable()
        MyBase.Tables.Add(Me.tableDtSortOrder07)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtLayouts0() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtPoints0() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtPoints01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDtPoints02() As Boolean
        Return false
    End Function
    
End Class
