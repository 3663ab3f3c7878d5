' The lesson planner, set files, the course Q and A file and the lesson plan exports.
Public Class PlansTests
    Implements IDisposable
    ''' <summary>
    ''' Every temporary folder made by OtherFolder is recorded here, so Dispose can remove it once
    ''' the test ends; xUnit builds a new instance for each test, so each list covers one test.
    ''' </summary>
    Private ReadOnly Folders As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each d In Folders
            ' The delete is recursive because the folders still hold the set, lesson plan and RTF
            ' files the tests wrote.
            Directory.Delete(d, True)
        Next
    End Sub

    ''' <summary>
    ''' These shared handlers press the named button on a message box. They are passed to Answer
    ''' where the test expects a confirmation or notice, in the order those windows appear.
    ''' </summary>
    Private Shared ReadOnly PressOk As Action(Of Form) = Sub(m) TestApp.Press(m, "OK")
    Private Shared ReadOnly PressYes As Action(Of Form) = Sub(m) TestApp.Press(m, "Yes")

    ''' <summary>Set and lesson plan files go outside the data folder (the program keeps a file in it
    ''' as a path relative to it, with a Windows "\" first).</summary>
    Private Function OtherFolder() As String
        ' The "N" format gives 32 hex digits without hyphens, so each call gets its own folder
        ' name under the temp path.
        Dim d = Path.Combine(Path.GetTempPath(), "GartaZoFiles-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Folders.Add(d)
        Return d
    End Function

    ''' <summary>A first start, then the course name given in Class Options.</summary>
    Private Shared Function StartWithCourse() As String
        ' Mono's file dialogs fall back to the desktop folder and refuse to save while it is missing
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        ' StartMain returns the data folder, which some tests use to build paths under
        ' courses\Biology.
        Dim folder = TestApp.StartMain()
        ' The handler is registered before the menu click that opens Class Options, so the course
        ' name is filled in as soon as that window appears.
        TestApp.Answer(Sub(f)
                           Dim options = CType(f, GartaZo.ClassSetUp)
                           options.TxtCourse.Text = "Biology"
                           options.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiCreateClass.PerformClick())
        ' The pause gives the main window time to take in the new course before the caller
        ' inspects it.
        TestApp.Wait(300)
        Return folder
    End Function

    ''' <summary>Planning > Lesson Planner: the steps, then the answers to the windows they open.</summary>
    Private Shared Sub InPlanner(steps As Action(Of GartaZo.LessonPlanning), ParamArray answers() As Action(Of Form))
        ' The planner's own handler is queued first, so steps runs on the planner window, and each
        ' entry of answers then takes a window that steps opens, in order. For example, PressYes
        ' answers the delete confirmation in ALessonIsRenamedAndAnotherDeleted.
        TestApp.Answer(Sub(f) steps(CType(f, GartaZo.LessonPlanning)))
        For Each a In answers
            TestApp.Answer(a)
        Next
        TestApp.Run(Sub() TestApp.M.tmiLessonPlanner.PerformClick())
        TestApp.Wait(300)
    End Sub

    ''' <summary>
    ''' This fills a new lesson with unit Cells, lesson Mitosis, two targets joined by "|", one date
    ''' and three activities of 10, 25 and 5 minutes. Save and Close ends the planner session, so no
    ''' further answer is queued. The tests expect the targets split at "|" into two list items and
    ''' each activity shown as "name (n Min)".
    ''' </summary>
    Private Shared Sub PlanMitosis(lp As GartaZo.LessonPlanning)
        lp.BtnNew.PerformClick()
        lp.CmbUnit.Text = "Cells"
        lp.CmbLesson.Text = "Mitosis"
        lp.RtbTarget.Text = "I can name the phases|I can draw a cell"
        lp.RtbDates.Text = "Quiz 10/12"
        lp.CbActivity0.Text = "Warm-up"
        lp.NudAct0.Value = 10
        lp.CbActivity1.Text = "Lab"
        lp.NudAct1.Value = 25
        lp.CbActivity2.Text = "Exit ticket"
        lp.NudAct2.Value = 5
        lp.BtnSaveClose.PerformClick()
    End Sub

    ''' <summary>The lessons (unit, lesson) of class 0's course.</summary>
    Private Shared Function Lessons() As String()
        Return TestApp.Run(Function()
                               ' Column 37 of class 0's row in DtClassesInt picks its course table
                               ' in DtCourses. Each course row gives the unit in column 0 and the
                               ' lesson in column 1, joined as "unit/lesson". A new course starts
                               ' as {"Unit 1/Lesson 1"}, and PlanMitosis adds "Cells/Mitosis".
                               Dim course = TestApp.M.DtCourses(TestApp.M.DtClassesInt.Rows(0)(37))
                               Return course.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0)) & "/" & CStr(r(1))).ToArray()
                           End Function)
    End Function

    Private Shared Function Items(list As ListBox) As String()
        ' CStr turns each list item into a plain string, so Assert.Equal compares text rather than
        ' objects.
        Return list.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
    End Function

    ''' <summary>Set Builder: three tab-separated cards imported, saved as a new set (Save As).</summary>
    Private Shared Sub BuildSet(setFile As String, useNow As Boolean, addToCourse As Boolean)
        TestApp.Answer(Sub(f)
                           Dim sb = CType(f, GartaZo.SetBuilder)
                           ' Each line holds a question, a tab, then an answer. Three lines give
                           ' three cards, and the tests read the questions back in this same
                           ' order.
                           sb.rtbImport.Text = "Prophase" & vbTab & "first phase" & vbLf & "Metaphase" & vbTab & "chromosomes line up" & vbLf & "Anaphase" & vbTab & "chromatids separate"
                           sb.btnImport.PerformClick()
                           sb.cbUseNowFlash.Checked = useNow
                           sb.CbAddToCourse.Checked = addToCourse
                           sb.BtnSaveAs.PerformClick()
                           sb.btnCancel.PerformClick()
                       End Sub)
        ' The answers are taken in order: the OK after Save As, the save dialog naming setFile,
        ' and, only when the set is also added to the course, a second OK.
        TestApp.Answer(PressOk)
        TestApp.Answer(FileDialog(setFile))
        If addToCourse Then TestApp.Answer(PressOk)
        TestApp.Run(Sub() TestApp.M.SetBuilderToolStripMenuItem1.PerformClick())
        TestApp.Wait(300)
    End Sub

    ''' <summary>The flash cards main read (cards1); use inside Run.</summary>
    Private Shared Function Cards() As IEnumerable(Of String)
        ' cards1 is a private instance field of main, so it is read through reflection as an
        ' ArrayList of strings. It must be called on the UI side inside Run, as the other
        ' main-window checks are.
        Return CType(GetType(GartaZo.main).GetField("cards1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(TestApp.M), ArrayList).Cast(Of String)()
    End Function

    Private Shared Function Questions(setFile As String) As String()
        Dim ds As New GartaZo.DsQna
        ds.ReadXml(setFile)
        ' Column 4 of DtQnA holds the question text; the last test also reads column 5 as the
        ' answer.
        Return ds.Tables("DtQnA").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(4))).ToArray()
    End Function

    <Fact>
    Public Sub PlannedLessonShowsInTheBottomBarAndTimesTheFirstActivity()
        StartWithCourse()
        InPlanner(AddressOf PlanMitosis)
        TestApp.Run(Sub()
                        Assert.Equal({"I can name the phases", "I can draw a cell"}, Items(TestApp.M.LbTargets))
                        Assert.Equal({"Quiz 10/12"}, Items(TestApp.M.lbCalendar))
                        Assert.Equal({"Warm-up (10 Min)", "Lab (25 Min)", "Exit ticket (5 Min)"}, Items(TestApp.M.LbActivities))
                        ' in class time the countdown runs, so it may have ticked already
                        Assert.Matches("^(10:00|09:[0-5]\d)$", TestApp.M.LblActTimer.Text)
                    End Sub)
        Assert.Empty(TestApp.Errors)
    End Sub

    <Fact>
    Public Sub PlannedLessonIsStillThereAfterARestart()
        StartWithCourse()
        InPlanner(AddressOf PlanMitosis)
        ' Restart reloads everything from the saved data, so both lessons and the planned
        ' activities must have been written out, not only held in memory.
        TestApp.Restart()
        Assert.Equal({"Unit 1/Lesson 1", "Cells/Mitosis"}, Lessons())
        TestApp.Run(Sub() Assert.Equal({"Warm-up (10 Min)", "Lab (25 Min)", "Exit ticket (5 Min)"}, Items(TestApp.M.LbActivities)))
    End Sub

    <Fact>
    Public Sub ALessonIsRenamedAndAnotherDeleted()
        StartWithCourse()
        InPlanner(AddressOf PlanMitosis)
        ' Typing a new lesson name and saving renames Cells/Mitosis, and Unit 1's lesson is then
        ' deleted after PressYes confirms. After the restart only "Cells/Meiosis" remains.
        InPlanner(Sub(lp)
                      lp.CmbLesson.Text = "Meiosis"
                      lp.BtnSave.PerformClick()
                      lp.CmbUnit.SelectedItem = "Unit 1"
                      lp.BtnDelete.PerformClick()
                      lp.BtnCancel.PerformClick()
                  End Sub, PressYes)
        Assert.True(Said("Delete the lesson Lesson 1?"))
        TestApp.Restart()
        Assert.Equal({"Cells/Meiosis"}, Lessons())
    End Sub

    <Fact>
    Public Sub LessonPlansAreExportedAndImportedBack()
        StartWithCourse()
        Dim lp = Path.Combine(OtherFolder(), "Biology.lp")
        InPlanner(AddressOf PlanMitosis)
        ' Export writes lp through the first file dialog, Delete removes a lesson after PressYes,
        ' and Import reads lp back through the second dialog. The lessons therefore end as they
        ' began: {"Unit 1/Lesson 1", "Cells/Mitosis"}.
        InPlanner(Sub(p)
                      p.BtnExport.PerformClick()
                      p.BtnDelete.PerformClick()
                      p.BtnImport.PerformClick()
                      p.BtnCancel.PerformClick()
                  End Sub, FileDialog(lp), PressYes, FileDialog(lp))
        Assert.True(File.Exists(lp))
        Assert.Equal({"Unit 1/Lesson 1", "Cells/Mitosis"}, Lessons())
    End Sub

    <Fact>
    Public Sub ExportAllLessonPlansWritesTheCourseRtfFile()
        StartWithCourse()
        Dim rtf = Path.Combine(OtherFolder(), "Biology plans.rtf")
        InPlanner(AddressOf PlanMitosis)
        TestApp.Answer(FileDialog(rtf))
        TestApp.Run(Sub() TestApp.M.tmiExportAll.PerformClick())
        ' The file is read straight after Run returns, so the export must have written it during
        ' the menu click.
        Dim text = File.ReadAllText(rtf)
        ' "{\rtf" is the header every RTF document begins with. The parts checked below are a
        ' lesson name from each unit, a target and two activity names.
        Assert.StartsWith("{\rtf", text)
        For Each part In {"Lesson 1", "Mitosis", "I can draw a cell", "Warm-up", "Exit ticket"}
            Assert.Contains(part, text)
        Next
    End Sub

    <Fact>
    Public Sub SetBuilderBuildsASetThatFlashCardsRead()
        StartWithCourse()
        Dim setFile = Path.Combine(OtherFolder(), "phases.xml")
        BuildSet(setFile, True, False)
        Assert.Equal({"Prophase", "Metaphase", "Anaphase"}, Questions(setFile))
        TestApp.Run(Sub()
                        ' Column 5 of class 0's string row stores the set file path, and a file
                        ' outside the data folder is kept as the full path.
                        Assert.Equal(setFile, TestApp.M.DtClassesStr.Rows(0)(5))
                        Assert.Equal({"Prophase", "Metaphase", "Anaphase"}, Cards())
                    End Sub)
        Assert.Empty(TestApp.Errors)
    End Sub

    <Fact>
    Public Sub ASetSavedInTheDataFolderIsKeptRelativeToItAndReadAgainAfterARestart()
        Dim folder = StartWithCourse()
        ' The course folder is created first so that the save dialog can write into it.
        Directory.CreateDirectory(Path.Combine(folder, "courses", "Biology"))
        BuildSet(Path.Combine(folder, "courses", "Biology", "cells-quiz.xml"), True, False)
        TestApp.Restart()
        TestApp.Run(Sub()
                        ' A file inside the data folder is stored relative to it, beginning with
                        ' "\". The cards are sorted here because only their presence after the
                        ' restart is checked, not their order.
                        Assert.Equal("\courses\Biology\cells-quiz.xml", TestApp.M.DtClassesStr.Rows(0)(5))
                        Assert.Equal({"Anaphase", "Metaphase", "Prophase"}, Cards().OrderBy(Function(c) c))
                    End Sub)
    End Sub

    <Fact>
    Public Sub TheLessonsFlashFileSetInSetBuilderStaysWhenSetBuilderOpensAgain()
        StartWithCourse()
        Dim setFile = Path.Combine(OtherFolder(), "phases.xml")
        BuildSet(setFile, True, False)
        TestApp.Answer(Sub(f) CType(f, GartaZo.SetBuilder).btnCancel.PerformClick())
        TestApp.Run(Sub() TestApp.M.SetBuilderToolStripMenuItem1.PerformClick())
        ' cn and ln select the current course and lesson. Column 21 of that lesson row holds its
        ' flash file, which must survive reopening Set Builder and cancelling.
        Assert.Equal(setFile, TestApp.Run(Function() TestApp.M.DtCourses(TestApp.M.cn).Rows(TestApp.M.ln)(21)))
    End Sub

    <Fact>
    Public Sub CreateSetFromCourseFileSavesTheCheckedQuestions()
        Dim folder = StartWithCourse()
        Dim files = OtherFolder()
        ' With addToCourse set, the three cards also go into the course Q and A file,
        ' courses\Biology\Biology.xml under the data folder, besides phases.xml.
        BuildSet(Path.Combine(files, "phases.xml"), False, True)
        Assert.Equal({"Prophase", "Metaphase", "Anaphase"}, Questions(Path.Combine(folder, "courses", "Biology", "Biology.xml")))
        Dim fromCourse = Path.Combine(files, "from course.xml")
        TestApp.Answer(Sub(f)
                           Dim q = CType(f, GartaZo.QnA)
                           q.BtnCheckAll.PerformClick()
                           q.BtnSaveSelected.PerformClick()
                           q.BtnCancel.PerformClick()
                       End Sub)
        TestApp.Answer(FileDialog(fromCourse))
        TestApp.Run(Sub() TestApp.M.tmiQnA.PerformClick())
        Assert.Equal({"Prophase", "Metaphase", "Anaphase"}, Questions(fromCourse))
        ' a course file that cannot be read is told, not shown as an empty set
        File.WriteAllText(Path.Combine(folder, "courses", "Biology", "Biology.xml"), "not xml")
        TestApp.Run(Sub() TestApp.M.tmiQnA.PerformClick())
        Assert.True(Said("Course Qna file not accessible"))
    End Sub

    <Fact>
    Public Sub SavingOverAnExistingFileAsksAndNoKeepsIt()
        StartWithCourse()
        Dim files = OtherFolder()
        BuildSet(Path.Combine(files, "phases.xml"), False, True)
        Dim keep = Path.Combine(files, "keep.xml")
        File.WriteAllText(keep, "mine")
        ' Clearing TestApp.Dialogs drops what BuildSet's windows left there, so the check on "File
        ' exists." concerns only this save.
        TestApp.Dialogs.Clear()
        TestApp.Answer(Sub(f)
                           Dim q = CType(f, GartaZo.QnA)
                           q.BtnCheckAll.PerformClick()
                           q.BtnSaveSelected.PerformClick()
                           q.BtnCancel.PerformClick()
                       End Sub)
        TestApp.Answer(FileDialog(keep))
        TestApp.Answer(PressOk)
        ' The answers run in order: the save dialog names keep, an OK is pressed, then No on the
        ' FileExists window. Choosing No must leave "mine" untouched.
        TestApp.Answer(Sub(f) CType(f, GartaZo.FileExists).BtnNo.PerformClick())
        TestApp.Run(Sub() TestApp.M.tmiQnA.PerformClick())
        Assert.True(Said("File exists."))
        Assert.Equal("mine", File.ReadAllText(keep))
    End Sub

    ' the rules these rest on

    <Fact>
    Public Sub ACourseSharedByTwoClassesGivesBothTheLessonsFlashFile()
        StartWithCourse()
        Dim setFile = Path.Combine(OtherFolder(), "phases.xml")
        ' Class 1 is given the course name Biology in column 1, so the flash file set for the
        ' lesson must reach row 1 as well as row 0. Class 2 is not on Biology and keeps "".
        TestApp.Run(Sub() TestApp.M.DtClassesStr.Rows(1)(1) = "Biology")
        InPlanner(Sub(lp)
                      lp.RtbFlashFile.Text = setFile
                      lp.BtnSaveClose.PerformClick()
                  End Sub)
        TestApp.Run(Sub()
                        Assert.Equal(setFile, TestApp.M.DtClassesStr.Rows(0)(5))
                        Assert.Equal(setFile, TestApp.M.DtClassesStr.Rows(1)(5))
                        Assert.Equal("", TestApp.M.DtClassesStr.Rows(2)(5))
                    End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyLessonIsRefused()
        StartWithCourse()
        InPlanner(Sub(lp)
                      lp.BtnNew.PerformClick()
                      ' Save and Close on a blank new lesson is refused with "Name the lesson
                      ' first", so Cancel is still clicked to close the planner. The course keeps
                      ' only its first lesson.
                      lp.BtnSaveClose.PerformClick()
                      lp.BtnCancel.PerformClick()
                  End Sub)
        Assert.True(Said("Name the lesson first"))
        Assert.Equal({"Unit 1/Lesson 1"}, Lessons())
    End Sub

    <Fact>
    Public Sub ImportOfAFileThatIsNotALessonPlanChangesNothing()
        StartWithCourse()
        Dim files = OtherFolder()
        Dim setFile = Path.Combine(files, "phases.xml")
        ' The set file is valid XML but not a lesson plan, so the import must reject it and keep
        ' both lessons.
        BuildSet(setFile, False, False)
        InPlanner(AddressOf PlanMitosis)
        InPlanner(Sub(lp)
                      lp.BtnImport.PerformClick()
                      lp.BtnCancel.PerformClick()
                  End Sub, FileDialog(setFile))
        Assert.True(Said("This file may not be a lesson plan file"))
        Assert.Equal({"Unit 1/Lesson 1", "Cells/Mitosis"}, Lessons())
    End Sub

    <Fact>
    Public Sub SetBuilderTakesTheLinkOffAnAnswerAndSavesARowTypedIntoTheGrid()
        StartWithCourse()
        Dim setFile = Path.Combine(OtherFolder(), "typed.xml")
        TestApp.Answer(Sub(f)
                           Dim sb = CType(f, GartaZo.SetBuilder)
                           ' With CbRemove checked, the "<...>" link is stripped from the answer,
                           ' leaving "first phase " with its trailing space, as the expected
                           ' "Prophase=first phase " shows.
                           sb.rtbImport.Text = "Prophase" & vbTab & "first phase <http://cells.example>"
                           sb.CbRemove.Checked = True
                           sb.btnImport.PerformClick()
                           ' typed into the grid: the cells left alone stay unset
                           Dim typed = sb.dgvImport.Rows(sb.dgvImport.Rows.Add())
                           typed.Cells(4).Value = "Telophase"
                           typed.Cells(5).Value = "two nuclei form"
                           sb.BtnSaveAs.PerformClick()
                           sb.btnCancel.PerformClick()
                       End Sub)
        TestApp.Answer(PressOk)
        TestApp.Answer(FileDialog(setFile))
        TestApp.Run(Sub() TestApp.M.SetBuilderToolStripMenuItem1.PerformClick())
        TestApp.Wait(300)
        Dim ds As New GartaZo.DsQna
        ds.ReadXml(setFile)
        ' r(4) & "=" & r(5) joins each question to its answer. The two rows show that the imported
        ' card and the typed card were both saved, in grid order.
        Assert.Equal({"Prophase=first phase ", "Telophase=two nuclei form"}, ds.Tables("DtQnA").Rows.Cast(Of DataRow)().Select(Function(r) r(4) & "=" & r(5)))
    End Sub

End Class
