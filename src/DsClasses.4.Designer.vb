Partial Public Class DsClasses
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtClassesIntRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CleanupSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.CleanupSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CleanupSeconds' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.CleanupSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChallengeMinutes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.ChallengeMinutesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChallengeMinutes' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.ChallengeMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChallengSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.ChallengSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChallengSeconds' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.ChallengSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberDesks() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.NumberDesksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberDesks' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.NumberDesksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LessonNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.LessonNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LessonNumber' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.LessonNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracGrpNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PracGrpNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracGrpNumber' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PracGrpNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExtraSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.ExtraSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraSpace' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.ExtraSpaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DayOfWeek() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.DayOfWeekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayOfWeek' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.DayOfWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CellPic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.CellPicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellPic' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.CellPicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FoodPic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.FoodPicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoodPic' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.FoodPicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TalkPic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.TalkPicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TalkPic' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.TalkPicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BathPic() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.BathPicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BathPic' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.BathPicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BellSchedule() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.BellScheduleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BellSchedule' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.BellScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CourseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.CourseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CourseNumber' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.CourseNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrigPictPadding() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OrigPictPaddingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigPictPadding' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OrigPictPaddingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BorderPercent() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.BorderPercentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderPercent' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.BorderPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicRatio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicRatioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicRatio' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DefaultVol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.DefaultVolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultVol' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.DefaultVolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MusicVol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.MusicVolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MusicVol' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.MusicVolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WindowVol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.WindowVolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindowVol' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.WindowVolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmergencyZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.EmergencyZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.EmergencyZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LpZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.LpZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LpZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.LpZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ActZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.ActZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.ActZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WBZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.WBZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.WBZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrepMinutes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PrepMinutesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrepMinutes' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PrepMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrepSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PrepSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrepSeconds' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PrepSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PicHiddenXtra() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PicHiddenXtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicHiddenXtra' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PicHiddenXtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OpenZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.OpenZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.OpenZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AboutZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.AboutZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AboutZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.AboutZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NormsZoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.NormsZoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NormsZoom' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.NormsZoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WhichWav() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.WhichWavColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhichWav' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.WhichWavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeductAll() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.DeductAllColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeductAll' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.DeductAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumOfQuestions() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.NumOfQuestionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumOfQuestions' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.NumOfQuestionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _PracRand_Seq() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt._PracRand_SeqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracRand-Seq' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt._PracRand_SeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _FlashRand_Seq() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt._FlashRand_SeqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashRand-Seq' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt._FlashRand_SeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracReverse() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PracReverseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracReverse' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PracReverseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlashReverse() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.FlashReverseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlashReverse' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.FlashReverseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PracPrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtClassesInt.PracPrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracPrev' in table 'DtClassesInt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtClassesInt.PracPrevColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
