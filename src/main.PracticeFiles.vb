' Loads practice question files for the selected class and drives the practice menu. SelectWarmups
' picks a .qna or .xml file, records its path in the class row and calls ReadWarmups, which fills
' the paired lists warmups1 and warmups2 that the display and shuffle steps read. Per-class
' settings live in numbered columns of DtClassesStr and DtClassesInt at row SelectedClass, and
' several handlers copy them to every row from 0 to 7 that has the same column 1 value. Menu
' handlers change a column, redraw through ShowWarmups or ShowMultipleChoice, then bring the menu
' checks in line. Option Compare Text makes the = and <> string tests here ignore case, but it
' does not affect EndsWith or Replace.
Option Compare Text
Imports System.IO
Imports System.Xml
Imports System.Text

Partial Public Class main
    Inherits Form

    Public Sub SelectWarmups()
        Dim openfile As New OpenFileDialog()
        ' "CourseDirectory" in column 9 acts as a placeholder. It is replaced by the class's own
        ' folder under CD, so the dialog opens there. For a class named "Math", columns 9 and 10
        ' become "\courses\Math".
        If DtClassesStr.Rows(SelectedClass)(9) = "CourseDirectory" Then
            If Not System.IO.Directory.Exists(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1)) Then
                System.IO.Directory.CreateDirectory(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1))
            End If
            DtClassesStr.Rows(SelectedClass)(9) = "\courses\" + DtClassesStr.Rows(SelectedClass)(1)
            DtClassesStr.Rows(SelectedClass)(10) = "\courses\" + DtClassesStr.Rows(SelectedClass)(1)
        End If
        openfile.InitialDirectory = CD + DtClassesStr.Rows(SelectedClass)(9)
        If openfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim file As New IO.FileInfo(openfile.FileName)
            ' EndsWith is a .NET call, so it is case-sensitive despite Option Compare Text. A file
            ' named "Set.QNA" is rejected.
            If file.Name.EndsWith(".qna") Or file.Name.EndsWith(".xml") Then
                ' A new file resets this class's practice settings to their defaults. From
                ' CheckPracticeMenu: 5 questions (56), sequential order (57 = 1), not reversed
                ' (59), no previous practice (61), not all questions (62). Choosing the same file
                ' again keeps the current settings.
                If DtClassesStr.Rows(SelectedClass)(7) <> StoredPath(openfile.FileName) Then
                    groupNumber = 1
                    DtClassesInt.Rows(SelectedClass)(29) = 1
                    DtClassesStr.Rows(SelectedClass)(7) = StoredPath(openfile.FileName)
                    DtClassesInt.Rows(SelectedClass)(29) = 1
                    DtClassesInt.Rows(SelectedClass)(56) = 5
                    DtClassesInt.Rows(SelectedClass)(57) = 1
                    DtClassesInt.Rows(SelectedClass)(59) = 0
                    DtClassesInt.Rows(SelectedClass)(61) = 0
                    DtClassesInt.Rows(SelectedClass)(62) = 0
                    ' Rows 0 to 7 with the same column 1 value share the file and get the same
                    ' reset. This loop also covers SelectedClass itself.
                    For i = 0 To 7
                        If DtClassesStr.Rows(i)(1) = DtClassesStr.Rows(SelectedClass)(1) Then
                            DtClassesInt.Rows(i)(29) = 1
                            DtClassesStr.Rows(i)(7) = DtClassesStr.Rows(SelectedClass)(7)
                            DtClassesInt.Rows(i)(29) = 1
                            DtClassesInt.Rows(i)(56) = 5
                            DtClassesInt.Rows(i)(57) = 1
                            DtClassesInt.Rows(i)(59) = 0
                            DtClassesInt.Rows(i)(61) = 0
                            DtClassesInt.Rows(i)(62) = 0
                        End If
                    Next
                End If
                ' The chosen folder is stored relative to CD by removing CD from its text, so the
                ' next dialog opens in the same folder. A folder outside CD is stored unchanged.
                DtClassesStr.Rows(SelectedClass)(9) = Path.GetDirectoryName(openfile.FileName).Replace(CD, "")
                DtClassesStr.Rows(SelectedClass)(10) = Path.GetDirectoryName(openfile.FileName).Replace(CD, "")
                ReadWarmups()
            Else
                MsgBox("This file may not be a Question/Answer file (*.qna or *.xml)")
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Reads the file named in column 7 and fills warmups1 and warmups2 with matching items, so
    ''' index i of one list pairs with index i of the other. A path that starts with "\" is taken as
    ''' relative to CD.
    ''' </summary>
    Public Sub ReadWarmups()
        Dim UPB As Integer
        Dim WarmupPath As String = DtClassesStr.Rows(SelectedClass)(7)

        If WarmupPath.StartsWith("\") Then WarmupPath = CD + WarmupPath
        If WarmupPath.EndsWith(".qna") Then
            If My.Computer.FileSystem.FileExists(WarmupPath) Then
                Dim Fread As System.IO.StreamReader

                ' The reader opens outside the Try, but the Finally closes it on every path
                ' through the parsing.
                Fread = File.OpenText(WarmupPath)
                Try
                    Dim sr As String()

                    sr = Fread.ReadToEnd.Split(Environment.NewLine)

                    ' UBound - 1 skips the last element, which is the empty piece after the final
                    ' newline. Three CRLF-ended lines give 4 pieces and UPB 2. A last line without
                    ' a trailing newline is kept, and an empty file gives UPB -1 and loads
                    ' nothing.
                    UPB = UBound(sr) - 1
                    If sr(UBound(sr)).Trim().Length > 0 Then UPB = UBound(sr)
                    Dim xx As String() = sr(0).Split("|")
                    ' Each line from 0 to UPB loses its first character before its fields are
                    ' read. An empty line inside that range makes Remove throw, and the Catch then
                    ' reports the file as not accessible.
                    For x = 0 To UPB
                        sr(x) = sr(x).Remove(0, 1)
                    Next

                    warmups1.Clear()
                    warmups2.Clear()
                    For x = 0 To UPB
                        ' Each line needs at least six pipe-separated fields. The fifth and sixth
                        ' fields (indexes 4 and 5) go to the two lists. A shorter line throws into
                        ' the Catch after the lists were already cleared, leaving only the lines
                        ' read before it.
                        xx = sr(x).Split(CType("|", Char))
                        warmups1.Add(xx(4))
                        warmups2.Add(xx(5))
                    Next
                Catch
                    MsgBox("Selected xml warmup file not accessible")
                Finally
                    Fread.Close()
                End Try
            Else
            End If
        ElseIf WarmupPath.EndsWith(".xml") Then
            If My.Computer.FileSystem.FileExists(WarmupPath) Then
                ' ReadXml adds rows to the tables already in the dataset. Clearing first keeps
                ' rows from an earlier file out of this load. The count test after ReadXml relies
                ' on DtQnA being a table of DsQnA.
                DtQnA.Rows.Clear()
                DtQnAPractice.Rows.Clear()
                Try
                    DsQnA.ReadXml(WarmupPath)
                    ' A missing file or a failed read leaves warmups1 and
                    ' warmups2 holding the previous file's items.
                    If DtQnA.Rows.Count = 0 Then
                        warmups1.Clear()
                        warmups2.Clear()
                        MsgBox("Selected xml warmup file may be corrupt")
                    Else
                        For i = 0 To DtQnA.Rows.Count - 1
                            ' The first seven columns of every loaded row are copied to
                            ' DtQnAPractice. Columns 4 and 5 then become the paired items, the
                            ' same positions used in the .qna format.
                            DtQnAPractice.Rows.Add(DtQnA.Rows(i)(0), DtQnA.Rows(i)(1), DtQnA.Rows(i)(2), DtQnA.Rows(i)(3), DtQnA.Rows(i)(4), DtQnA.Rows(i)(5), DtQnA.Rows(i)(6))
                        Next
                        warmups1.Clear()
                        warmups2.Clear()
                        For x = 0 To DtQnAPractice.Rows.Count - 1
                            warmups1.Add(DtQnAPractice.Rows(x)(4))
                            warmups2.Add(DtQnAPractice.Rows(x)(5))
                        Next
                    End If
                Catch
                    MsgBox("Selected xml warmup file not accessible")
                End Try
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the course question file for the selected class into DtQnACourse, using DsQnA and
    ''' DtQnA as the staging tables, as ReadWarmups does.
    ''' </summary>
    Public Sub ReadCourseQna()
        ' A column 33 of exactly "\courses\" is a placeholder. For class "Math" it becomes
        ' "\courses\Math", and column 6 becomes "\courses\Math\Math.xml".
        If DtClassesStr.Rows(SelectedClass)(33) = "\courses\" Then
            If Not System.IO.Directory.Exists(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1)) Then
                System.IO.Directory.CreateDirectory(CD + "\courses\" + DtClassesStr.Rows(SelectedClass)(1))
            End If
            DtClassesStr.Rows(SelectedClass)(33) = "\courses\" + DtClassesStr.Rows(SelectedClass)(1)
            DtClassesStr.Rows(SelectedClass)(6) = DtClassesStr.Rows(SelectedClass)(33) + "\" + DtClassesStr.Rows(SelectedClass)(1) + ".xml"
        End If
        Dim coursepath As String = DtClassesStr.Rows(SelectedClass)(6)
        ' A column 6 ending in "\.xml" has an empty file name. It is rebuilt from the folder in
        ' column 33 and the class name in column 1.
        If coursepath.EndsWith("\.xml") Then
            DtClassesStr.Rows(SelectedClass)(6) = DtClassesStr.Rows(SelectedClass)(33) + "\" + DtClassesStr.Rows(SelectedClass)(1) + ".xml"
            coursepath = DtClassesStr.Rows(SelectedClass)(6)
        End If
        If coursepath.StartsWith("\") Then coursepath = CD + coursepath
        If My.Computer.FileSystem.FileExists(coursepath) Then
            DtQnA.Rows.Clear()
            DtQnACourse.Rows.Clear()
            Try
                DsQnA.ReadXml(coursepath)
                ' An XML file that yields no rows leaves DtQnACourse empty, with no message.
                If DtQnA.Rows.Count <> 0 Then
                    For i = 0 To DtQnA.Rows.Count - 1
                        DtQnACourse.Rows.Add(DtQnA.Rows(i)(0), DtQnA.Rows(i)(1), DtQnA.Rows(i)(2), DtQnA.Rows(i)(3), DtQnA.Rows(i)(4), DtQnA.Rows(i)(5), DtQnA.Rows(i)(6))
                    Next
                End If
            Catch
                MsgBox("Course Qna file not accessible" + Environment.NewLine + "Course file will be blank")
            End Try
        Else
            ' When no course file exists at the resolved path, SaveCourseFile is called instead of
            ' loading.
            SaveCourseFile()
        End If

    End Sub
    ''' <summary>
    ''' Writes the text to WarmupsUTF8.txt, a path relative to the process's current directory. With
    ''' append set to False, any existing file is overwritten. Encoding.UTF8 writes a byte-order
    ''' mark at the start.
    ''' </summary>
    Private Sub ConvertToUtf8WU(ByVal text As String)
        Dim encode As Boolean = False
        Dim objStreamWriter As New System.IO.StreamWriter("WarmupsUTF8.txt", encode, Encoding.UTF8)
        objStreamWriter.Write(text)
        objStreamWriter.Close()


    End Sub
    ''' <summary>
    ''' Clears only the check marks. Enabled states are left as they were.
    ''' </summary>
    Private Sub UncheckPracticeMenu()
        tmiShowPractice2.Checked = False
        TmiMultipleChoice2.Checked = False
        TmiShow2.Checked = False
        TmiShow3.Checked = False
        TmiShow4.Checked = False
        TmiShow5.Checked = False
        tmiPreviousPractice.Checked = False
        tmiAllQuestions.Checked = False
        tmiPracticeRandom.Checked = False
        tmiPracticeSequential.Checked = False
        tmiPracticeReverse.Checked = False
    End Sub
    ''' <summary>
    ''' Rebuilds the practice menu from the selected class's columns. Column 78 selects the mode: 0
    ''' is practice and 1 is multiple choice.
    ''' </summary>
    Private Sub CheckPracticeMenu()
        UncheckPracticeMenu()
        ' With warmupsOn set to "no", the mode is forced to 2, which matches neither branch below.
        ' Every option then stays unchecked and disabled. The two mode items themselves are never
        ' disabled here.
        If warmupsOn = "no" Then
            DtClassesInt.Rows(SelectedClass)(78) = 2
            TmiShow2.Enabled = False
            TmiShow3.Enabled = False
            TmiShow4.Enabled = False
            TmiShow5.Enabled = False
            tmiPreviousPractice.Enabled = False
            tmiAllQuestions.Enabled = False
            tmiPracticeRandom.Enabled = False
            tmiPracticeSequential.Enabled = False
            tmiPracticeReverse.Enabled = False
            TmiClearStudents.Enabled = False
            TmiSelectLeft.Enabled = False
            TmiSelectRight.Enabled = False
        End If
        ' A mode of 0 enables every option. Each pair of tests then sets both a check mark and the
        ' matching string flag. A column value other than 0 or 1 leaves the item unchecked and
        ' keeps the flag's earlier value.
        If DtClassesInt.Rows(SelectedClass)(78) = 0 Then  'DtClassesInt.Rows(selectedClass)(78) =0 Is show practice
            tmiShowPractice2.Checked = True
            TmiShow2.Enabled = True
            TmiShow3.Enabled = True
            TmiShow4.Enabled = True
            TmiShow5.Enabled = True
            tmiPreviousPractice.Enabled = True
            tmiAllQuestions.Enabled = True
            tmiPracticeRandom.Enabled = True
            tmiPracticeSequential.Enabled = True
            tmiPracticeReverse.Enabled = True
            TmiClearStudents.Enabled = True
            TmiSelectLeft.Enabled = True
            TmiSelectRight.Enabled = True

            If DtClassesInt.Rows(SelectedClass)(59) = 0 Then  'Reversed
                reversed = "no"
                tmiPracticeReverse.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(59) = 1 Then  'Reversed
                reversed = "yes"
                tmiPracticeReverse.Checked = True
            End If
            '..practice
            If DtClassesInt.Rows(SelectedClass)(57) = 0 Then
                'practice is Random
                tmiPracticeRandom.Checked = True
                tmiPracticeSequential.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(57) = 1 Then

                tmiPracticeSequential.Checked = True
                tmiPracticeRandom.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(61) = 0 Then  ' [61]= previous Practice
                previousPrac = "no"
                tmiPreviousPractice.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(61) = 1 Then  ' [61]= previous Practice
                previousPrac = "yes"
                tmiPreviousPractice.Checked = True
            End If
            If DtClassesInt.Rows(SelectedClass)(62) = 0 Then  ' [62]= All questions
                ShowAllQuestions = "no"
                tmiAllQuestions.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(62) = 1 Then  ' [62]= All questions
                ShowAllQuestions = "yes"
                tmiAllQuestions.Checked = True
            End If

            UncheckNumberOfQuestions()
            ' Only counts 2 to 5 have menu items. Any other value in column 56 leaves all four
            ' unchecked.
            If DtClassesInt.Rows(SelectedClass)(56) = 2 Then TmiShow2.Checked = True
            If DtClassesInt.Rows(SelectedClass)(56) = 3 Then TmiShow3.Checked = True
            If DtClassesInt.Rows(SelectedClass)(56) = 4 Then TmiShow4.Checked = True
            If DtClassesInt.Rows(SelectedClass)(56) = 5 Then TmiShow5.Checked = True

        End If

        ' Multiple choice keeps its own order (82) and reverse (83) columns, separate from
        ' practice's 57 and 59. Here only the check marks follow them, and the reversed flag is
        ' not set. The question-count, previous-practice and all-questions options are disabled in
        ' this mode.
        If DtClassesInt.Rows(SelectedClass)(78) = 1 Then  ' DtClassesInt.Rows(selectedClass)(78) =1 Is multiple choice
            TmiMultipleChoice2.Checked = True
            If DtClassesInt.Rows(SelectedClass)(82) = 0 Then  'sequentail or random for MC
                tmiPracticeRandom.Checked = True
                tmiPracticeSequential.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(82) = 1 Then  'sequentail or random for MC
                tmiPracticeSequential.Checked = True
                tmiPracticeRandom.Checked = False
            End If
            If DtClassesInt.Rows(SelectedClass)(83) = 0 Then  'reversed for MC
                tmiPracticeReverse.Checked = False
            Else    '[83] is set to 1
                tmiPracticeReverse.Checked = True
            End If
            TmiShow2.Enabled = False
            TmiShow3.Enabled = False
            TmiShow4.Enabled = False
            TmiShow5.Enabled = False
            tmiPreviousPractice.Enabled = False
            tmiAllQuestions.Enabled = False

            tmiPracticeRandom.Enabled = True
            tmiPracticeSequential.Enabled = True
            tmiPracticeReverse.Enabled = True
            TmiClearStudents.Enabled = True
            TmiSelectLeft.Enabled = True
            TmiSelectRight.Enabled = True
        End If
    End Sub

    Private Sub TmiMultipleChoice2_Click(sender As Object, e As EventArgs) Handles TmiMultipleChoice2.Click
        ' The file is reloaded first, so the empty check reflects the current file. When it is
        ' empty, the handler stops before changing the mode.
        ReadWarmups()
        If warmups1.Count = 0 Then
            tmiPractice.HideDropDown()
            MsgBox("Select a practice file in the Lesson Planner")
            Exit Sub
        End If
        UncheckPracticeMenu()
        DtClassesInt.Rows(SelectedClass)(78) = 1
        ShowMultipleChoice()
        CheckPracticeMenu()
        tmiPractice.ShowDropDown()
    End Sub

    Private Sub TmiShowPractice2_Click(sender As Object, e As EventArgs) Handles tmiShowPractice2.Click
        ReadWarmups()
        If warmups1.Count = 0 Then
            tmiPractice.HideDropDown()
            MsgBox("Select a practice file in the Lesson Planner")
            Exit Sub
        End If
        UncheckPracticeMenu()
        DtClassesInt.Rows(SelectedClass)(78) = 0
        ShowWarmups()
        CheckPracticeMenu()
        tmiPractice.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Toggles reverse for the current mode: column 59 in practice mode, otherwise column 83. Mode
    ''' 2 therefore also toggles 83. The new value is copied to every row from 0 to 7 that shares
    ''' the class name, then the view is redrawn.
    ''' </summary>
    Private Sub TmiPracticeReverse_Click(sender As Object, e As EventArgs) Handles tmiPracticeReverse.Click
        If DtClassesInt.Rows(SelectedClass)(78) = 0 Then
            If DtClassesInt.Rows(SelectedClass)(59) = 0 Then
                DtClassesInt.Rows(SelectedClass)(59) = 1
                reversed = "yes"
                tmiPracticeReverse.Checked = True
            Else
                DtClassesInt.Rows(SelectedClass)(59) = 0
                reversed = "no"
                tmiPracticeReverse.Checked = False
            End If
            For i = 0 To 7      ' reverse

                If DtClassesStr(i)(1) = DtClassesStr(SelectedClass)(1) Then
                    DtClassesInt.Rows(i)(59) = DtClassesInt.Rows(SelectedClass)(59)
                End If
            Next
            ShowWarmups()
        Else
            '.. reversed for multiple choice
            If DtClassesInt.Rows(SelectedClass)(83) = 0 Then
                DtClassesInt.Rows(SelectedClass)(83) = 1
                reversed = "yes"
                tmiPracticeReverse.Checked = True
            Else
                DtClassesInt.Rows(SelectedClass)(83) = 0
                reversed = "no"
                tmiPracticeReverse.Checked = False
            End If
            For i = 0 To 7      ' reverse for everything

                If DtClassesStr(i)(1) = DtClassesStr(SelectedClass)(1) Then
                    DtClassesInt.Rows(i)(83) = DtClassesInt.Rows(SelectedClass)(83)
                End If
            Next
            ShowMultipleChoice()
        End If
        tmiPractice.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Turning previous practice on also turns all questions off (62 = 0), so the two options never
    ''' stay on together. When turning on, ShowWarmups runs before PreviousPractice. When turning
    ''' off, HidePreviousPractice runs before ShowWarmups. Unlike reverse, column 61 is changed only
    ''' for the selected row.
    ''' </summary>
    Private Sub TmiPreviousPractice_Click(sender As Object, e As EventArgs) Handles tmiPreviousPractice.Click
        ViewWarmupText()    ' update the warmup text in Qna so that all warmups are included in previous practice
        If DtClassesInt.Rows(SelectedClass)(61) = 0 Then  ' [61]= previous Practice
            DtClassesInt.Rows(SelectedClass)(61) = 1
            previousPrac = "yes"
            ShowAllQuestions = "no"
            tmiPreviousPractice.Checked = True
            tmiAllQuestions.Checked = False
            DtClassesInt.Rows(SelectedClass)(62) = 0
            ShowWarmups()
            PreviousPractice()
        Else
            DtClassesInt.Rows(SelectedClass)(61) = 0
            previousPrac = "no"
            tmiPreviousPractice.Checked = False

            HidePreviousPractice()
            ShowWarmups()
        End If
        tmiPractice.ShowDropDown()
    End Sub

    Private Sub TmiAllQuestions_Click(sender As Object, e As EventArgs) Handles tmiAllQuestions.Click
        AllQuestions()
    End Sub
    ''' <summary>
    ''' Turning all questions on clears previous practice and hides it, the mirror of
    ''' TmiPreviousPractice_Click. Turning it off does not restore previous practice. ViewWarmupText
    ''' runs last in both cases.
    ''' </summary>
    Private Sub AllQuestions()
        If DtClassesInt.Rows(SelectedClass)(62) = 0 Then  ' [62]= All questions
            DtClassesInt.Rows(SelectedClass)(62) = 1
            ShowAllQuestions = "yes"
            tmiAllQuestions.Checked = True
            previousPrac = "no"
            DtClassesInt.Rows(SelectedClass)(61) = 0
            HidePreviousPractice()
            tmiPreviousPractice.Checked = False
        Else
            DtClassesInt.Rows(SelectedClass)(62) = 0
            ShowAllQuestions = "no"
            tmiAllQuestions.Checked = False

        End If
        tmiPractice.ShowDropDown()
        ViewWarmupText()
    End Sub

    Private Sub TmiPracticeSequential_Click(sender As Object, e As EventArgs) Handles tmiPracticeSequential.Click
        PracticeSequential()
    End Sub
    ''' <summary>
    ''' Sets sequential order in column 57 for practice or column 82 for multiple choice, then
    ''' redraws. In mode 2, neither column changes, but the check marks below still move.
    ''' </summary>
    Private Sub PracticeSequential()
        If DtClassesInt.Rows(SelectedClass)(78) = 0 Then               '' sequentail or random for practice
            DtClassesInt.Rows(SelectedClass)(57) = 1
            ShowWarmups()
        End If
        If DtClassesInt.Rows(SelectedClass)(78) = 1 Then              '' sequentail or random for Multiple Choice
            DtClassesInt.Rows(SelectedClass)(82) = 1
            ShowMultipleChoice()
        End If
        tmiPracticeSequential.Checked = True
        tmiPracticeRandom.Checked = False
        tmiPractice.ShowDropDown()
    End Sub
    Private Sub TmiPracticeRandom_Click(sender As Object, e As EventArgs) Handles tmiPracticeRandom.Click
        PracticeRandom()
    End Sub
    ''' <summary>
    ''' Mirror of PracticeSequential with the value 0, meaning random. Only the selected row
    ''' changes; other rows with the same class name keep their order.
    ''' </summary>
    Private Sub PracticeRandom()
        If DtClassesInt.Rows(SelectedClass)(78) = 0 Then
            DtClassesInt.Rows(SelectedClass)(57) = 0
            ShowWarmups()
        End If
        If DtClassesInt.Rows(SelectedClass)(78) = 1 Then          '' sequentail or random for Multiple Choice
            DtClassesInt.Rows(SelectedClass)(82) = 0
            ShowMultipleChoice()
        End If
        tmiPracticeSequential.Checked = False
        tmiPracticeRandom.Checked = True
        tmiPractice.ShowDropDown()
    End Sub
    Private Sub UncheckNumberOfQuestions()
        TmiShow2.Checked = False
        TmiShow3.Checked = False
        TmiShow4.Checked = False
        TmiShow5.Checked = False

    End Sub
    ''' <summary>
    ''' Writes count n to column 56 and sets column 29 to 1 for every row from 0 to 7 that shares
    ''' the selected class name, including the selected row.
    ''' </summary>
    Private Sub SaveNumberofQuestionsToAll(n As Integer)
        For i = 0 To 7

            If DtClassesStr(i)(1) = DtClassesStr(SelectedClass)(1) Then
                DtClassesInt.Rows(i)(56) = n
                DtClassesInt.Rows(i)(29) = 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Unlike the mode handlers, this does not reload the file. It tests whatever warmups1 already
    ''' holds.
    ''' </summary>
    Private Sub TmiShow2_Click(sender As Object, e As EventArgs) Handles TmiShow2.Click
        If warmups1.Count = 0 Then
            tmiPractice.HideDropDown()
            MsgBox("Select a practice file in the Lesson Planner")
            Exit Sub
        End If
        ' NumberOfQuestions, the menu check, column 56 of this row and all rows sharing the class
        ' name are all set to 2 before ShowWarmups redraws. TmiShow3, TmiShow4 and TmiShow5 repeat
        ' these steps with their own count.
        NumberOfQuestions = 2
        tmiPractice.ShowDropDown()
        UncheckNumberOfQuestions()
        TmiShow2.Checked = True
        DtClassesInt.Rows(SelectedClass)(56) = 2
        SaveNumberofQuestionsToAll(2)
        ShowWarmups()
        tmiPractice.ShowDropDown()

    End Sub
    Private Sub TmiShow3_Click(sender As Object, e As EventArgs) Handles TmiShow3.Click
        If warmups1.Count = 0 Then
            tmiPractice.HideDropDown()
            MsgBox("Select a practice file in the Lesson Planner")
            Exit Sub
        End If
        NumberOfQuestions = 3
        tmiPractice.ShowDropDown()
        UncheckNumberOfQuestions()
        TmiShow3.Checked = True
        DtClassesInt.Rows(SelectedClass)(56) = 3
        SaveNumberofQuestionsToAll(3)

        ShowWarmups()
        tmiPractice.ShowDropDown()

    End Sub
    Private Sub TmiShow4_Click(sender As Object, e As EventArgs) Handles TmiShow4.Click
        If warmups1.Count = 0 Then
            tmiPractice.HideDropDown()
            MsgBox("Select a practice file in the Lesson Planner")
            Exit Sub
        End If
        NumberOfQuestions = 4
        tmiPractice.ShowDropDown()
        UncheckNumberOfQuestions()
        TmiShow4.Checked = True
        DtClassesInt.Rows(SelectedClass)(56) = 4
        SaveNumberofQuestionsToAll(4)

        ShowWarmups()
        tmiPractice.ShowDropDown()

    End Sub
    Private Sub TmiShow5_Click(sender As Object, e As EventArgs) Handles TmiShow5.Click
        If warmups1.Count = 0 Then
            tmiPractice.HideDropDown()
            MsgBox("Select a practice file in the Lesson Planner")
            Exit Sub
        End If
        NumberOfQuestions = 5
        tmiPractice.ShowDropDown()
        UncheckNumberOfQuestions()
        TmiShow5.Checked = True
        DtClassesInt.Rows(SelectedClass)(56) = 5
        SaveNumberofQuestionsToAll(5)

        ShowWarmups()
        tmiPractice.ShowDropDown()

    End Sub
    ''' <summary>
    ''' Shuffles by 10,001 random swaps. Each swap uses the same two indexes in both lists, so every
    ''' pair stays together.
    ''' </summary>
    Private Sub RandomPractice()
        Try
            Dim x1 As String
            Dim x2 As String
            Dim randomNum As Integer
            Dim randomNum2 As Integer
            For d = 0 To 10000
                Randomize()
                ' Rnd returns a value from 0 up to but not including 1, so the index falls between
                ' 0 and Count - 1. For Count 4 and Rnd 0.9: Int(3.6 + 1) = 4, minus 1 gives 3. An
                ' empty list gives -1. The first access then throws, the Catch ignores it, and the
                ' lists stay unchanged.
                randomNum = CInt(Int((warmups1.Count * Rnd()) + 1)) - 1   'creates a random number between 0 and the max number of warmups
                randomNum2 = CInt(Int((warmups2.Count * Rnd()) + 1)) - 1   'creates a random number between 0 and the max number of warmups
                x1 = warmups1(randomNum)
                x2 = warmups2(randomNum)
                warmups1(randomNum) = warmups1(randomNum2)
                warmups2(randomNum) = warmups2(randomNum2)
                warmups1(randomNum2) = x1
                warmups2(randomNum2) = x2
            Next
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Always toggles column 59, the practice reverse column, even when multiple choice is showing.
    ''' The redraw is chosen by the MultipleChoice string flag, not by column 78. The change is not
    ''' copied to other rows with the same class name.
    ''' </summary>
    Private Sub BtnRevWu_Click(sender As Object, e As EventArgs) Handles btnRevWu.Click
        If DtClassesInt.Rows(SelectedClass)(59) = 0 Then  'Reversed
            reversed = "yes"
            DtClassesInt.Rows(SelectedClass)(59) = 1
        Else
            reversed = "no"
            DtClassesInt.Rows(SelectedClass)(59) = 0
        End If
        If MultipleChoice = "no" Then
            ShowWarmups()
        Else
            ShowMultipleChoice()
        End If

    End Sub

End Class
