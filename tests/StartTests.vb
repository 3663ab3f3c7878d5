' The start of the program: first run, Class Options, the licence, the new day, restore, save.
Public Class StartTests

    <Fact>
    Public Sub FirstRunOpensClass0SeatingChartWithClockAndDate()
        Dim folder = TestApp.StartMain()
        ' The 1.5 second wait lets timers tick so the clock label has text. The date must equal
        ' today's date in MM/dd form and the clock must show six digits in hh:mm:ss form.
        TestApp.Wait(1500)
        TestApp.Run(Sub()
                        Assert.True(TestApp.M.Visible)
                        Assert.Equal(0, TestApp.M.SelectedClass)
                        Assert.True(TestApp.M.GbSeats(0).Visible)
                        Assert.True(TestApp.M.tmiClass0.Checked)
                        Assert.Equal(Format(Now, "MM/dd"), TestApp.M.lblDate.Text)
                        Assert.Matches("^\d\d:\d\d:\d\d$", TestApp.M.lblClock.Text)
                    End Sub)
        ' A first run must open no modal window, throw nothing, and leave DsClasses.xml and
        ' desk.jpg in the data folder.
        Assert.Empty(TestApp.Dialogs)
        Assert.Empty(TestApp.Errors)
        Assert.True(File.Exists(Path.Combine(folder, "DsClasses.xml")))
        Assert.True(File.Exists(Path.Combine(folder, "desk.jpg")))
    End Sub

    <Fact>
    Public Sub ClassOptionsNameAndCourseShowInClassesMenuAfterRestart()
        TestApp.StartMain()
        TestApp.Answer(Sub(f)
                           Dim options = CType(f, GartaZo.ClassSetUp)
                           options.TxtClassName.Text = "Period 1"
                           options.TxtCourse.Text = "Biology"
                           options.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiCreateClass.PerformClick())
        Assert.Equal("Period 1", TestApp.Run(Function() TestApp.M.tmiClass0.Text))
        ' After a restart the menu name must come from saved data. The course is expected in
        ' column 1 of class 0's string row.
        TestApp.Restart()
        Assert.Equal("Period 1", TestApp.Run(Function() TestApp.M.tmiClass0.Text))
        Assert.Equal("Biology", TestApp.Run(Function() CStr(TestApp.M.DtClassesStr.Rows(0)(1))))
    End Sub

    <Fact>
    Public Sub ClassOptionsRefusesAnEmptyCourseName()
        TestApp.StartMain()
        TestApp.Answer(Sub(f)
                           Dim options = CType(f, GartaZo.ClassSetUp)
                           options.TxtClassName.Text = "Period 2"
                           ' A course made of a single space must be refused like an empty one,
                           ' and the class keeps the name "Class 0".
                           options.TxtCourse.Text = " "
                           options.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.tmiCreateClass.PerformClick())
        Assert.True(Said("You must provide a course name"))
        Assert.Equal("Class 0", TestApp.Run(Function() TestApp.M.tmiClass0.Text))
    End Sub

    <Fact>
    Public Sub Class1UnlicensedIsRefusedWithInstallKeyWords()
        TestApp.StartMain()
        ' The fresh data holds no key, so choosing class 1 is refused with the one-class message
        ' and class 0 stays selected.
        TestApp.Run(Sub() TestApp.M.tmiClass1.PerformClick())
        Assert.True(Said("Without a valid key, all features are available for one class only."))
        Assert.Equal(0, TestApp.Run(Function() TestApp.M.SelectedClass))
    End Sub

    <Fact>
    Public Sub InstallKeyWithAShortKeyAnswersInvalidKey()
        Dim folder = TestApp.StartMain()
        TestApp.Answer(Sub(f)
                           Dim key = CType(f, GartaZo.InstallKey)
                           key.TxtEnterKey.Text = "12345"
                           key.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() TestApp.M.TmiInstallKey.PerformClick())
        Assert.True(Said("Invalid key"))
        ' Closing saves, so the stored row is read back from disk, where column 3 must still be
        ' "0" after the short key.
        TestApp.CloseMain()
        Assert.Equal("0", SavedLicence(folder)(3))
    End Sub

    ''' <summary>Row 0 of DtAllClasses as saved in the data folder.</summary>
    Private Shared Function SavedLicence(folder As String) As Object()
        ' The file the program wrote on close is loaded into a new dataset of the same type, so
        ' the values are checked as saved rather than as held in memory.
        Dim saved As New GartaZo.DsQnaAll
        saved.ReadXml(Path.Combine(folder, "DsQnaAll.xml"))
        Return saved.Tables("DtAllClasses").Rows(0).ItemArray
    End Function

    <Fact>
    Public Sub FirstRunWritesNoLicence()
        Dim folder = TestApp.StartMain()
        TestApp.CloseMain()
        Dim licence = SavedLicence(folder)
        ' With no key entered, column 0 is saved as an empty string and column 3 as "0".
        Assert.Equal("", licence(0))
        Assert.Equal("0", licence(3))
    End Sub

    <Theory>
    <InlineData("01/01/2020", "1")>
    <InlineData("07/31/2099", "0")>
    Public Sub KeyExpiredOrNotValidStillRefusesClass1(expiry As String, valid As String)
        TestApp.StartMain()
        TestApp.Run(Sub()
                        ' Both cases put a 36-character key in column 0. One has a past expiry
                        ' with flag "1" and the other a later expiry with flag "0", and in both
                        ' class 3 must be refused.
                        TestApp.M.DtAllClasses.Rows(0)(0) = New String("k"c, 36)
                        TestApp.M.DtAllClasses.Rows(0)(2) = expiry
                        TestApp.M.DtAllClasses.Rows(0)(3) = valid
                        TestApp.M.tmiClass3.PerformClick()
                    End Sub)
        Assert.True(Said("one class only"))
        Assert.Equal(0, TestApp.Run(Function() TestApp.M.SelectedClass))
    End Sub

    <Fact>
    Public Sub DataRoundTripsThroughSaveAndRestart()
        TestApp.StartMain()
        TestApp.Run(Sub()
                        ' One cell in each kind of table is changed, then read back after a
                        ' restart. Numbers come back as strings, so the 7 written to DtClassesInt
                        ' reads "7". The table sizes must also survive: 8 class rows and 40 rows
                        ' in class 7's integer student table.
                        TestApp.M.DtClassesInt.Rows(0)(16) = 7
                        TestApp.M.DtStudStr(0).Rows(3)(1) = "Ana"
                        TestApp.M.DtPoints(0).Rows(3)(4) = 9
                        TestApp.M.DtCourses(8).Rows(0)(0) = "Cells"
                        TestApp.M.DtSchedules(2).Rows(5)(0) = "09:05"
                        TestApp.M.DtRules(0).Rows(18)(0) = "Be kind"
                    End Sub)
        TestApp.Restart()
        TestApp.Run(Sub()
                        Assert.Equal("7", TestApp.M.DtClassesInt.Rows(0)(16))
                        Assert.Equal("Ana", TestApp.M.DtStudStr(0).Rows(3)(1))
                        Assert.Equal("9", TestApp.M.DtPoints(0).Rows(3)(4))
                        Assert.Equal("Cells", TestApp.M.DtCourses(8).Rows(0)(0))
                        Assert.Equal("09:05", TestApp.M.DtSchedules(2).Rows(5)(0))
                        Assert.Equal("Be kind", TestApp.M.DtRules(0).Rows(18)(0))
                        Assert.Equal(8, TestApp.M.DtClassesStr.Rows.Count)
                        Assert.Equal(40, TestApp.M.DtStudInt(7).Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ANewWeekdayAtStartOpensDeductConfirm()
        TestApp.StartMain()
        ' Column 31 is set to the day after today, where (6 + 1) Mod 7 wraps Saturday to 0. The
        ' next start must then ask DeductConfirm and store today. A second start on the same day
        ' must not ask, while the New Day item asks anyway.
        TestApp.Run(Sub() TestApp.M.DtClassesInt.Rows(0)(31) = (CInt(Now.DayOfWeek) + 1) Mod 7)
        TestApp.Restart()
        Assert.True(Said("DeductConfirm"))
        Assert.Equal(CInt(Now.DayOfWeek).ToString(), TestApp.Run(Function() CStr(TestApp.M.DtClassesInt.Rows(0)(31))))
        TestApp.Dialogs.Clear()
        TestApp.Restart()
        Assert.False(Said("DeductConfirm"))
        TestApp.Run(Sub() TestApp.M.TmiNewDay.PerformClick())
        Assert.True(Said("DeductConfirm"))
    End Sub

    <Fact>
    Public Sub RestoreDataReloadsTheDataLastSaved()
        Dim folder = TestApp.StartMain()
        ' The remembered data folder is a per-user setting that other runs also use. It is read
        ' first, then put back or deleted in Finally.
        Dim remembered = GetSetting("GartaZo", "Start", "DataFolder", "")
        Try
            TestApp.Run(Sub() TestApp.M.DtClassesStr.Rows(0)(0) = "Not saved")
            ' The DataFolders window gets its Ok pressed. Restoring must drop the unsaved class
            ' name, reload "Class 0" and point the setting at this test's folder.
            TestApp.Answer(Sub(f) TestApp.Press(f, "Ok"))
            TestApp.Run(Sub() TestApp.M.TmiRestore.PerformClick())
            Assert.True(Said("DataFolders"))
            Assert.Equal("Class 0", TestApp.Run(Function() CStr(TestApp.M.DtClassesStr.Rows(0)(0))))
            Assert.Equal(folder, GetSetting("GartaZo", "Start", "DataFolder", ""))
        Finally
            If remembered = "" Then
                If GetSetting("GartaZo", "Start", "DataFolder", "") <> "" Then DeleteSetting("GartaZo", "Start", "DataFolder")
            Else
                SaveSetting("GartaZo", "Start", "DataFolder", remembered)
            End If
        End Try
    End Sub
End Class
