Option Strict Off
Option Explicit On

Partial Public Class DsLessonPlanner
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtCourse4Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourse4 As DtCourse4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Activity6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity6' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Activity6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Activity7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity7' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Activity7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Activity8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity8' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Activity8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description4' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description5' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description6' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description7' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Description8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description8' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Description8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reflection() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.ReflectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reflection' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.ReflectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlashFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.FlashFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashFile' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.FlashFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlashInstruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.FlashInstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashInstruction' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.FlashInstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracticeFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.PracticeFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeFile' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.PracticeFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracticeInstruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.PracticeInstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeInstruction' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.PracticeInstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing1' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing2' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing3' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing4' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing5' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing6' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing7' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Timing8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing8' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Timing8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk1' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk2' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk3' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk4' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk5' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk6' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk7' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Talk8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk8' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Talk8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell0() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell0' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell1' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell2' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell3' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell4' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell5' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cell6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse4.Cell6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell6' in table 'DtCourse4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse4.Cell6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
