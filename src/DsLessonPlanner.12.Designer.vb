Option Strict Off
Option Explicit On

Partial Public Class DsLessonPlanner
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtCourse7Row
        Inherits Global.System.Data.DataRow
        
        Private tableDtCourse7 As DtCourse7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.UnitNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitName' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.UnitNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LessonName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.LessonNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LessonName' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.LessonNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Target() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.TargetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Target' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dates() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.DatesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dates' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.DatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity1' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity2' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity3' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity4' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity5' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity6' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity7' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Activity8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Activity8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity8' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Activity8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description4' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description5' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description6' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description7' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Description8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description8' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Description8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reflection() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.ReflectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reflection' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.ReflectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlashFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.FlashFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashFile' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.FlashFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlashInstruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.FlashInstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashInstruction' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.FlashInstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracticeFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.PracticeFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeFile' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.PracticeFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracticeInstruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.PracticeInstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeInstruction' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.PracticeInstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing1' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing2' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing3' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing4' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing5' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing6' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing7' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Timing8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Timing8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing8' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Timing8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Talk1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk1' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Talk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Talk2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk2' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Talk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Talk3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk3' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Talk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Talk4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk4' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Talk4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Talk5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk5' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Talk5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Talk6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCourse7.Talk6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk6' in table 'DtCourse7' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCourse7.Talk6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
