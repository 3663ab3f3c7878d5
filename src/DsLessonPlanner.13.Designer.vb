Partial Public Class DsLessonPlanner
    Inherits Global.System.Data.DataSet

    Partial Public Class DtCourse8Row
        Inherits Global.System.Data.DataRow

        Private tableDtCourse8 As DtCourse8DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity1() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity1' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity2() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity2' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity3() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity3' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity4() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity4' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity5() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity5' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity6() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity6' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity7() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity7' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Activity8() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Activity8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activity8' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Activity8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description1() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description2() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description3() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description4() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description4' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description5() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description5' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description6() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description6' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description7() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description7' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Description8() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Description8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description8' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Description8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Reflection() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.ReflectionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reflection' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.ReflectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property FlashFile() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.FlashFileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashFile' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.FlashFileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property FlashInstruction() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.FlashInstructionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashInstruction' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.FlashInstructionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property PracticeFile() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.PracticeFileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeFile' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.PracticeFileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property PracticeInstruction() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.PracticeInstructionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeInstruction' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.PracticeInstructionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing1() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing1' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing2() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing2' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing3() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing3' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing4() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing4' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing5() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing5' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing6() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing6' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing7() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing7' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Timing8() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Timing8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timing8' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Timing8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk1() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk1' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk2() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk2' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk3() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk3' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk4() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk4' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk5() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk5' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk6() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk6' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk7() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk7' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Talk8() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Talk8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talk8' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Talk8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Cell0() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Cell0Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell0' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Cell0Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Cell1() As String
            Get
                Try
                    Return CType(Me(Me.tableDtCourse8.Cell1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell1' in table 'DtCourse8' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDtCourse8.Cell1Column) = value
            End Set
        End Property

    End Class

End Class
