Partial Public Class main

    '================================ LESSON PLANS ====================================

    ''' <summary>
    ''' Puts the class's lesson (course column 37, lesson column 28) on the main screen. The
    ''' lesson's flash card file (21) and practice file (23) become the files of every class of the
    ''' course, as Selectcards and SelectWarmups do; a lesson with no file keeps the class's own.
    ''' </summary>
    Public Sub ApplyLP()
        PopulateViewMenu()
        Dim flashFile As String = DtCourses(cn).Rows(ln)(21)
        Dim practiceFile As String = DtCourses(cn).Rows(ln)(23)
        For i As Integer = 0 To 7
            If DtClassesStr.Rows(i)(1) = DtClassesStr.Rows(SelectedClass)(1) Then
                ' a different file starts again at card 0 and at practice group 1
                If flashFile <> "" And DtClassesStr.Rows(i)(5) <> flashFile Then
                    DtClassesStr.Rows(i)(5) = flashFile
                    DtClassesInt.Rows(i)(84) = 0
                End If
                If practiceFile <> "" And DtClassesStr.Rows(i)(7) <> practiceFile Then
                    DtClassesStr.Rows(i)(7) = practiceFile
                    DtClassesInt.Rows(i)(29) = 1
                End If
            End If
        Next
        ReadCards()
        ReadWarmups()
        DisplayBottomStuff()
        If fullFlash = "yes" Then ViewFlash()
        If warmupsOn = "yes" Then
            If MultipleChoice = "yes" Then
                ShowMultipleChoice()
            Else
                ShowWarmups()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A set file as columns 5 and 7 and the lessons keep it: one in CD relative to CD with
    ''' Windows' "\" (ReadCards and ReadWarmups put CD in front again), any other by its full path.
    ''' </summary>
    Public Function StoredPath(file As String) As String
        If Not file.StartsWith(CD) Then Return file
        Return file.Replace(CD, "").Replace("/", "\")
    End Function

    ''' <summary>
    ''' Writes lesson lessonNumber of course cn into output1Lesson as RTF without the outer braces;
    ''' the caller adds "{\rtf1\ansi" and "}".
    ''' </summary>
    Private Sub CreateRTF()
        Dim lesson As DataRow = DtCourses(cn).Rows(lessonNumber)
        Dim sb As New System.Text.StringBuilder
        sb.Append("\b Unit: \b0 " & RtfText(lesson(0)) & "\line ")
        sb.Append("\b Lesson: \b0 " & RtfText(lesson(1)) & "\line \line ")
        sb.Append("\b Learning Targets: \b0 " & RtfText(lesson(2)).Replace("|", "\line ") & "\line \line ")
        sb.Append("\b Important Dates: \b0 " & RtfText(lesson(3)).Replace("|", "\line ") & "\line \line ")
        sb.Append("\b Activities \b0 \line ")
        ' activity i: name 4+i, description 12+i, minutes 25+i; an empty or default name is no activity
        For i As Integer = 0 To 7
            If lesson(4 + i) <> "" And lesson(4 + i) <> "Activity " & (i + 1) Then
                sb.Append("\b " & RtfText(lesson(4 + i)) & " \b0 (" & lesson(25 + i) & " Min) ")
                sb.Append(RtfText(lesson(12 + i)) & "\line ")
            End If
        Next
        sb.Append("\line \b Reflection: \b0 " & RtfText(lesson(20)) & "\line \line ")
        sb.Append("\b Flash Cards File: \b0 " & RtfText(lesson(21)) & "\line ")
        sb.Append("\b Flash Card Instructions: \b0 " & RtfText(lesson(22)) & "\line ")
        sb.Append("\b Practice File: \b0 " & RtfText(lesson(23)) & "\line ")
        sb.Append("\b Practice Instructions: \b0 " & RtfText(lesson(24)) & "\line ")
        output1Lesson = sb.ToString
    End Sub

    ' \ { } are RTF's own characters; a line break in a box becomes \line
    Private Function RtfText(text As String) As String
        Return text.Replace("\", "\\").Replace("{", "\{").Replace("}", "\}").Replace(vbLf, "\line ")
    End Function

    Private Sub TmiShowLessonPlan_Click(sender As Object, e As EventArgs) Handles tmiShowLessonPlan.Click
        PlaySoundEffect(18, 12)
        PopulateViewMenu()
        lessonNumber = ln
        CreateRTF()
        SetupRTF()
        rtbTextArea.Rtf = "{\rtf1\ansi" & output1Lesson & "}"
        TextArea = 1
        ImposeZoomFactor()
        ImposeRightMargin()
        CheckViewMenu()
    End Sub

    ''' <summary>
    ''' Writes DtQnACourse to the course file (DtClassesStr 6) the way QnA.SaveXML does, so that
    ''' ReadCourseQna reads it back; a course with no folder yet gets CD\courses\course.
    ''' </summary>
    Public Sub SaveCourseFile()
        If DtClassesStr.Rows(SelectedClass)(33) = "\courses\" Then
            If Not IO.Directory.Exists(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1)) Then
                IO.Directory.CreateDirectory(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1))
            End If
            DtClassesStr.Rows(SelectedClass)(33) = "\courses\" + DtClassesStr.Rows(SelectedClass)(1)
        End If
        If DtClassesStr.Rows(SelectedClass)(6) = "firstflash.xml" Or DtClassesStr.Rows(SelectedClass)(6).EndsWith("\.xml") Then
            DtClassesStr.Rows(SelectedClass)(6) = DtClassesStr.Rows(SelectedClass)(33) + "\" + DtClassesStr.Rows(SelectedClass)(1) + ".xml"
        End If
        DtQnA.Clear()
        For i As Integer = 0 To DtQnACourse.Rows.Count - 1
            DtQnA.Rows.Add(DtQnACourse.Rows(i)(0), DtQnACourse.Rows(i)(1), DtQnACourse.Rows(i)(2), DtQnACourse.Rows(i)(3), DtQnACourse.Rows(i)(4), DtQnACourse.Rows(i)(5), DtQnACourse.Rows(i)(6))
        Next
        Dim coursepath As String = DtClassesStr.Rows(SelectedClass)(6)
        If coursepath.StartsWith("\") Then coursepath = CD + coursepath
        If IO.File.Exists(coursepath) Then IO.File.Delete(coursepath)
        DtQnA.WriteXml(coursepath)
    End Sub

End Class
