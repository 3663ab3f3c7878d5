Option Strict Off
Option Explicit On

Partial Public Class DsClasses
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtSoundsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSoundsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnActivityChange = New Global.System.Data.DataColumn("ActivityChange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivityChange)
            Me.columnBeginBreak = New Global.System.Data.DataColumn("BeginBreak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginBreak)
            Me.columnEndBreak = New Global.System.Data.DataColumn("EndBreak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndBreak)
            Me.columnCleanupZipper = New Global.System.Data.DataColumn("CleanupZipper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanupZipper)
            Me.columnCorrect = New Global.System.Data.DataColumn("Correct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorrect)
            Me.columnDing = New Global.System.Data.DataColumn("Ding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDing)
            Me.columnDoor = New Global.System.Data.DataColumn("Door", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoor)
            Me.columnPrepared = New Global.System.Data.DataColumn("Prepared", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepared)
            Me.columnSchoolBell = New Global.System.Data.DataColumn("SchoolBell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchoolBell)
            Me.columnSelectStudent = New Global.System.Data.DataColumn("SelectStudent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectStudent)
            Me.columnSlurpy = New Global.System.Data.DataColumn("Slurpy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlurpy)
            Me.columnGoldStar = New Global.System.Data.DataColumn("GoldStar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoldStar)
            Me.columnSwoosh = New Global.System.Data.DataColumn("Swoosh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwoosh)
            Me.columnTalking = New Global.System.Data.DataColumn("Talking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalking)
            Me.columnTimerFinish = New Global.System.Data.DataColumn("TimerFinish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimerFinish)
            Me.columnTimerStart = New Global.System.Data.DataColumn("TimerStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimerStart)
            Me.columnVibrate = New Global.System.Data.DataColumn("Vibrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVibrate)
            Me.columnYelp = New Global.System.Data.DataColumn("Yelp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYelp)
            Me.columnHappyBirthday = New Global.System.Data.DataColumn("HappyBirthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHappyBirthday)
            Me.columnShuffle = New Global.System.Data.DataColumn("Shuffle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuffle)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDtSoundsRow() As DtSoundsRow
            Return CType(Me.NewRow,DtSoundsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSoundsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSoundsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DtSoundsRowChangedEvent) Is Nothing) Then
                RaiseEvent DtSoundsRowChanged(Me, New DtSoundsRowChangeEvent(CType(e.Row,DtSoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DtSoundsRowChangingEvent) Is Nothing) Then
                RaiseEvent DtSoundsRowChanging(Me, New DtSoundsRowChangeEvent(CType(e.Row,DtSoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DtSoundsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DtSoundsRowDeleted(Me, New DtSoundsRowChangeEvent(CType(e.Row,DtSoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DtSoundsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DtSoundsRowDeleting(Me, New DtSoundsRowChangeEvent(CType(e.Row,DtSoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDtSoundsRow(ByVal row As DtSoundsRow)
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
            attribute2.FixedValue = "DtSoundsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtClassesIntRow
        Inherits Global.System.Data.DataRow
        
        Private tableDtClassesInt As DtClassesIntDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtClassesInt = CType(Me.Table,DtClassesIntDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicWidth' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicHeight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicHeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicHeight' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LblWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.LblWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LblWidth' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.LblWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LblHeightAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.LblHeightAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LblHeightAdd' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.LblHeightAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicFontSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicFontSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicFontSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrigPicWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OrigPicWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigPicWidth' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OrigPicWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrigPicHeight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OrigPicHeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigPicHeight' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OrigPicHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrigLblWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OrigLblWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigLblWidth' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OrigLblWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrigLblHeight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OrigLblHeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigLblHeight' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OrigLblHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrigPicFontSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OrigPicFontSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigPicFontSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OrigPicFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicSizeFactor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicSizeFactorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicSizeFactor' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicSizeFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClassSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.ClassSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.ClassSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ToolbarFontSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.ToolbarFontSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToolbarFontSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.ToolbarFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextAreaFontSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.TextAreaFontSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextAreaFontSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.TextAreaFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FullFlassFontSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.FullFlassFontSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullFlassFontSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.FullFlassFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracticeFontSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PracticeFontSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeFontSize' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PracticeFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TimerMinutes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.TimerMinutesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimerMinutes' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.TimerMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TimerSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.TimerSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimerSeconds' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.TimerSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntervalMinutes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.IntervalMinutesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntervalMinutes' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.IntervalMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntervalSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.IntervalSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntervalSeconds' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.IntervalSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicturePadding() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicturePaddingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicturePadding' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicturePaddingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BreakMinutes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.BreakMinutesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakMinutes' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.BreakMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BreakSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.BreakSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakSeconds' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.BreakSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CleanupMinutes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.CleanupMinutesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CleanupMinutes' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.CleanupMinutesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
