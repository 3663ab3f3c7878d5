Option Compare Text
Imports System.IO
Imports System.ComponentModel
Public Class SetBuilder
    Dim LessonPlanner                           ' not sure what this means
    Dim SetFile As String = ""                  ' A string holding the complete path to the file to read data from
    ''' <summary>
    ''' Margin between controls, 20% of the class's size value in column 12; e.g. 20 gives 4. It is
    ''' read once, when the form is created.
    ''' </summary>
    Dim marg As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.2
    Dim rowNo As Integer                        ' rowNo = the last row number of a row in the file
    Dim strRowNo As String                      ' the above has to be converted to a string to put into the grid
    Dim addedRows As Integer = 0                ' a counter used to add up the number of Q&A's imported or added
    Dim adding As String                        ' a string that OKs the addedrow count to be added up or not.
    Dim StartPath As String                     ' A string used to store the location where the search for a set file starts
    Dim strfilename As String
    Public replace As String                    ' not sure of the purpose of this
    Dim NoQnA As Integer                        ' A count of the number of cells that contain null values in the question or answer column
    Private Sub SetBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' First, read the xml file that contains all the details of the Unit, Lesson, Custom names
        ' (course file name, practice file name, test file name etc.)
        If File.Exists("DsLessonPlans.xml") Then
            ' ReadXml adds rows to the tables, so they are emptied first
            main.DsLessonPlanner.Clear()
            main.DsLessonPlanner.ReadXml("DsLessonPlans.xml")
        End If
        txtCourse.Text = main.DtClassesStr.Rows(main.SelectedClass)(1)
        TxtSetFile.Text = ""
        cbUseNowFlash.Checked = False
        CbUseNowPractice.Checked = False
        rbEasy.Checked = True
        rtbImport.Clear()
        dgvImport.Rows.Clear()
        PopulateCMB()
        RelativeSizing()
        ' Centres this form over the main form.
        Location = New System.Drawing.Point(main.Location.X + main.Width / 2 - Me.Width / 2,
                                            main.Location.Y + main.Height / 2 - Me.Height / 2)
    End Sub
    ''' <summary>
    ''' Every font and gap comes from column 12; e.g. 20 gives title 14, labels and buttons 10,
    ''' difficulty text 8, marg 4. Fonts are set before the layout because positions are chained
    ''' from the widths of auto-sized labels set earlier.
    ''' </summary>
    Private Sub RelativeSizing()
        Dim Tleft As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.7
        Dim BigBoxHeight As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5   ' Height of the textboxes that input
        Dim BigBoxLet As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5      ' letters
        Dim Btns As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5
        Dim Lbls As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5
        Dim Diffs As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.4
        Dim GlossBox As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.4

        lblCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", Lbls, FontStyle.Regular)
        lblUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", Lbls, FontStyle.Regular)
        lblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", Lbls, FontStyle.Regular)
        lblCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", Lbls, FontStyle.Regular)
        LblDifficulty.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        rbDifficult.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        rbEasy.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        rbHard.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        rbMedium.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", Tleft, FontStyle.Bold)
        LblSubTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        lblSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", Lbls, FontStyle.Regular)
        lblImport.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        TxtSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", BigBoxLet, FontStyle.Regular)
        BtnCourseFile.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        rtbImport.Font = New System.Drawing.Font("Microsoft Sans Serif", Diffs, FontStyle.Regular)
        BtnFill.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        CbRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnImport.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnAddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        BtnClearUp.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnRenumber.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        BtnUncheck.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnDeleteChecked.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnMoveDown.Font = New System.Drawing.Font("Wingdings", Diffs, FontStyle.Regular)
        btnMoveUp.Font = New System.Drawing.Font("Wingdings", Diffs, FontStyle.Regular)
        BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        BtnSaveAs.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        cbUseNowFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        CbAddToCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        CbUseNowPractice.Font = New System.Drawing.Font("Microsoft Sans Serif", Btns, FontStyle.Regular)
        dgvImport.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", Lbls, FontStyle.Regular)
        dgvImport.RowsDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", GlossBox, FontStyle.Regular)

        PanNames.Location = New System.Drawing.Point(0, 0)
        lblCourse.Location = New System.Drawing.Point(marg, marg)
        txtCourse.Location = New System.Drawing.Point(lblCourse.Location.X + lblCourse.Width + marg, marg)
        txtCourse.Size = New Size(BigBoxLet * 10, txtCourse.Height)

        lblUnit.Location = New System.Drawing.Point(txtCourse.Location.X - marg - lblUnit.Width, txtCourse.Location.Y + txtCourse.Height + marg)
        cmbUnit.Location = New System.Drawing.Point(txtCourse.Location.X, lblUnit.Location.Y)
        cmbUnit.Size = txtCourse.Size

        lblLesson.Location = New System.Drawing.Point(txtCourse.Location.X - marg - lblLesson.Width, cmbUnit.Location.Y + cmbUnit.Height + marg)
        cmbLesson.Location = New System.Drawing.Point(txtCourse.Location.X, lblLesson.Location.Y)
        cmbLesson.Size = txtCourse.Size

        lblCustom.Location = New System.Drawing.Point(txtCourse.Location.X - marg - lblCustom.Width, cmbLesson.Location.Y + cmbLesson.Height + marg)
        cmbCustom.Location = New System.Drawing.Point(txtCourse.Location.X, lblCustom.Location.Y)
        cmbCustom.Size = txtCourse.Size
        PanNames.Size = New Size(cmbCustom.Location.X + cmbCustom.Width + marg, cmbCustom.Location.Y + cmbCustom.Height + marg)

        PanDifficulty.Location = New System.Drawing.Point(PanNames.Width, 0)
        LblDifficulty.Location = New System.Drawing.Point(marg, marg)
        rbEasy.Location = New System.Drawing.Point(marg, LblDifficulty.Location.Y + LblDifficulty.Height + marg)
        rbMedium.Location = New System.Drawing.Point(marg, rbEasy.Location.Y + rbEasy.Height + marg)
        rbHard.Location = New System.Drawing.Point(marg, rbMedium.Location.Y + rbMedium.Height + marg)
        rbDifficult.Location = New System.Drawing.Point(marg, rbHard.Location.Y + rbHard.Height + marg)
        PanDifficulty.Size = New Size(rbDifficult.Location.X + rbDifficult.Width + marg, PanNames.Height)

        PanSet.Location = New System.Drawing.Point(PanDifficulty.Location.X + PanDifficulty.Width, 0)
        LblTitle.Location = New System.Drawing.Point(marg, marg)
        ' Right-aligns the subtitle with the title's right edge.
        LblSubTitle.Location = New System.Drawing.Point(LblTitle.Width + marg - LblSubTitle.Width, LblTitle.Location.Y + LblTitle.Height)
        lblSetFile.Location = New System.Drawing.Point(marg, LblSubTitle.Location.Y + LblSubTitle.Height + marg)
        TxtSetFile.Location = New System.Drawing.Point(lblSetFile.Location.X + lblSetFile.Width + marg, lblSetFile.Location.Y)
        TxtSetFile.Size = New Size(BigBoxLet * 26, TxtSetFile.Height)
        picBrowseSet.Location = New System.Drawing.Point(TxtSetFile.Location.X + TxtSetFile.Width + marg, TxtSetFile.Location.Y)
        picBrowseSet.Size = New Size(TxtSetFile.Height, TxtSetFile.Height)
        lblImport.Location = New System.Drawing.Point(marg, TxtSetFile.Location.Y + TxtSetFile.Height + marg)
        BtnCourseFile.Size = New Size(picBrowseSet.Location.X + picBrowseSet.Width - lblImport.Width - marg, lblImport.Height)
        BtnCourseFile.Location = New System.Drawing.Point(picBrowseSet.Location.X + picBrowseSet.Width - BtnCourseFile.Width, lblImport.Location.Y)
        PanSet.Size = New Size(picBrowseSet.Location.X + picBrowseSet.Width + marg, PanDifficulty.Height)

        Dim FormWidth As Integer = PanSet.Location.X + PanSet.Width
        ' The form is at least 90% of main.formw wide.
        If (main.formw * 0.9) > FormWidth Then
            FormWidth = main.formw * 0.9
        End If
        Dim FormHeight As Integer = main.formh * 0.25

        rtbImport.Location = New System.Drawing.Point(0, PanDifficulty.Location.Y + PanDifficulty.Height)
        rtbImport.Size = New Size(FormWidth, FormHeight)
        ' Width for the eight buttons in the row under the import box. For a width of 1000, marg 4
        ' and CbRemove 150: (1000-48-150)/8 = 100.
        Dim longRowSize As Integer = (rtbImport.Width - (marg * 12) - CbRemove.Width) / 8

        BtnFill.Size = New Size(longRowSize, Btns * 3)
        BtnFill.Location = New System.Drawing.Point(marg, rtbImport.Location.Y + rtbImport.Height + marg)
        BtnClearUp.Size = New Size(longRowSize, Btns * 3)
        BtnClearUp.Location = New System.Drawing.Point(BtnFill.Location.X + BtnFill.Width + marg, rtbImport.Location.Y + rtbImport.Height + marg)
        btnClear.Location = New System.Drawing.Point(BtnClearUp.Location.X + BtnClearUp.Width + marg, BtnClearUp.Location.Y)
        btnClear.Size = BtnClearUp.Size

        PanImport.Location = New Point(btnClear.Location.X + btnClear.Width + marg, BtnClearUp.Location.Y - marg)
        CbRemove.Location = New Point(marg, marg + (btnClear.Height / 2 - CbRemove.Height / 2))
        btnImport.Size = btnClear.Size
        btnImport.Location = New Point(CbRemove.Location.X + CbRemove.Width + marg, marg)
        PanImport.Size = New Size((CbRemove.Width + btnImport.Width + (marg * 3)), btnClear.Height + (marg * 2))

        btnAddRow.Location = New System.Drawing.Point(PanImport.Location.X + PanImport.Width + marg, btnClear.Location.Y)
        btnAddRow.Size = BtnFill.Size
        btnRenumber.Location = New System.Drawing.Point(btnAddRow.Location.X + btnAddRow.Width + marg, btnClear.Location.Y)
        btnRenumber.Size = BtnFill.Size
        btnDeleteChecked.Location = New System.Drawing.Point(btnRenumber.Location.X + btnRenumber.Width + marg, btnClear.Location.Y)
        btnDeleteChecked.Size = BtnFill.Size
        BtnUncheck.Location = New System.Drawing.Point(btnDeleteChecked.Location.X + btnDeleteChecked.Width + marg, btnClear.Location.Y)
        BtnUncheck.Size = BtnFill.Size

        btnMoveDown.Size = New Size(Btns * 3, Btns * 6)
        btnMoveUp.Size = btnMoveDown.Size

        dgvImport.RowHeadersWidth = GlossBox * 3
        dgvImport.Columns(0).Width = GlossBox * 7
        dgvImport.Columns(1).Width = GlossBox * 7
        dgvImport.Columns(2).Width = GlossBox * 7
        dgvImport.Columns(3).Width = GlossBox * 4
        dgvImport.Columns(6).Width = GlossBox * 4
        dgvImport.Columns(7).Width = GlossBox * 4
        dgvImport.Location = New Point(0, BtnClearUp.Location.Y + BtnClearUp.Height + marg)
        dgvImport.Size = New Size(FormWidth - btnMoveDown.Width - marg, FormHeight)
        ' Question and answer share what remains after the fixed columns, row headers, scroll bar
        ' and marg.
        dgvImport.Columns(4).Width = ((dgvImport.Width - dgvImport.Columns(0).Width - dgvImport.Columns(1).Width -
            dgvImport.Columns(2).Width - dgvImport.Columns(3).Width - dgvImport.Columns(6).Width - dgvImport.Columns(7).Width - dgvImport.RowHeadersWidth -
            SystemInformation.VerticalScrollBarWidth - marg) / 2)
        dgvImport.Columns(5).Width = dgvImport.Columns(4).Width

        ' Centres the pair of move buttons on the grid's vertical midpoint.
        btnMoveUp.Location = New Point(dgvImport.Width + marg, ((dgvImport.Location.Y + (dgvImport.Height / 2)) - btnMoveDown.Height - (marg / 2)))
        btnMoveDown.Location = New Point(btnMoveUp.Location.X, btnMoveUp.Location.Y + btnMoveUp.Height + marg)
        cbUseNowFlash.Location = New Point(marg, dgvImport.Location.Y + dgvImport.Height)
        CbUseNowPractice.Location = New Point(cbUseNowFlash.Location.X + cbUseNowFlash.Width + marg, cbUseNowFlash.Location.Y)
        CbAddToCourse.Location = New Point(CbUseNowPractice.Location.X + CbUseNowPractice.Width + marg, CbUseNowPractice.Location.Y)
        btnCancel.Size = btnImport.Size
        BtnSave.Size = btnImport.Size
        BtnSaveAs.Size = New Size((btnImport.Width * 1.4), btnImport.Height)
        btnCancel.Location = New Point(dgvImport.Width - BtnSave.Width, dgvImport.Location.Y + dgvImport.Height + marg)
        BtnSaveAs.Location = New Point(btnCancel.Location.X - BtnSaveAs.Width - marg, btnCancel.Location.Y)
        BtnSave.Location = New Point(BtnSaveAs.Location.X - BtnSave.Width - marg, btnCancel.Location.Y)
    End Sub
    Private Sub PopulateCMB()
        ' This uses the course data tables to populate the Cmbs

        cmbUnit.Items.Clear()
        For u As Integer = 0 To main.DtCourses(main.cn).Rows.Count - 1
            ' Option Compare Text makes "=" case-insensitive here, but Items.Contains is not, so
            ' names differing only in case are both listed.
            If main.DtCourses(main.cn).Rows(u)(0) = "Unit!" Or cmbUnit.Items.Contains(main.DtCourses(main.cn).Rows(u)(0)) Then Continue For
            cmbUnit.Items.Add(main.DtCourses(main.cn).Rows(u)(0))
        Next
        cmbLesson.Items.Clear()
        For L As Integer = 0 To main.DtCourses(main.cn).Rows.Count - 1
            If main.DtCourses(main.cn).Rows(L)(1) = "Lesson!" Or cmbLesson.Items.Contains(main.DtCourses(main.cn).Rows(L)(1)) Then Continue For
            cmbLesson.Items.Add(main.DtCourses(main.cn).Rows(L)(1))
        Next
        cmbCustom.Items.Clear()
        For c As Integer = 0 To main.DtQnACourse.Rows.Count - 1
            If cmbCustom.Items.Contains(main.DtQnACourse.Rows(c)(2)) Then
                Continue For
            End If
            cmbCustom.Items.Add(main.DtQnACourse.Rows(c)(2))
        Next
    End Sub
    Private Sub BtnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click
        ' Rows.Count includes the grid's blank new-entry row, so with 3 data rows this starts at
        ' 4. After the increment and the minus one below, the first imported line is numbered 4,
        ' following on from the existing rows.
        rowNo = dgvImport.Rows.Count                    ' the current highest row number
        Dim strQuestion As String = ""            ' the question in the import (or set) file
        Dim strAnswer As String = ""              ' The answer in the import (or set) file
        Dim flashNo As Integer = 0
        Dim tabs As Integer = 0                         ' Tabs is a counter holding the number of tabs in a row (in import or set file)
        Dim strdifficult As String = ""
        Dim Lines() = rtbImport.Lines                   ' store each line of the rtb (imported) file to read i.e. copied file. As we proceed, this converts to the set file.
        For Each strLine In Lines                       ' each line from the rtb that is read is incremented rowNO (assigned to line numbers),
            ' Blank lines are skipped and take no sequence number.
            If String.IsNullOrEmpty(strLine) Then       ' checks whether line is null or empty
                ' do nothing
            Else                                                              ' and adds it to the end of the set row.
                rowNo = rowNo + 1
                Dim a() = strLine.Split(Convert.ToChar(Chr(9)))                   ' split up each line into separate parts
                ' Each pass depends only on a.Count, so every pass assigns the same values. Fields
                ' after the second are dropped, and tabs = 1 marks the line so it is counted in
                ' flashNo.
                For Each fld In a
                    If a.Count = 1 Then                                       ' if there is only one field,
                        strQuestion = a(0)                                    ' assign this to the strQuestion
                        strAnswer = ""                                        ' and no answer string
                    End If
                    If a.Count = 2 Then                                       ' If there are two fields,
                        strQuestion = a(0)                                    ' assign these as
                        strAnswer = a(1)                                      ' the question and the answer
                    End If
                    If a.Count > 2 Then                                       ' if there are more than 2 fields,
                        strQuestion = a(0)                                    ' assign these as
                        strAnswer = a(1)                                      ' the question and the answer
                        tabs = 1
                    End If
                Next
                ' Option Compare Text makes the character tests below case-insensitive, so "<HTT"
                ' matches as well as "<htt". Fields of five characters or fewer are left alone.
                If CbRemove.Checked Then                                       ' a Checkbox asks if links should be removed,
                    Dim Start As Integer = -1
                    Dim Stop1 As Integer = -1
                    If strQuestion.Length > 5 Then
                        For i = 0 To strQuestion.Length - 4
                            If strQuestion(i) = "<" And strQuestion(i + 1) = "h" And strQuestion(i + 2) = "t" And strQuestion(i + 3) = "t" Then Start = i
                        Next
                        ' Stop1 ends up as the last ">" anywhere in the question. The removed span
                        ' runs from the last "<htt" found to that ">". Only one span is removed
                        ' per field.
                        For s As Integer = 0 To strQuestion.Length - 1
                            If Start <> -1 And strQuestion(s) = ">" Then Stop1 = s
                        Next
                        If Start >= 0 And Stop1 > 0 Then
                            strQuestion = strQuestion.Remove(Start, Stop1 - Start + 1)
                        End If
                    End If
                    Start = -1
                    Stop1 = -1
                    If strAnswer.Length > 5 Then
                        ' Unlike the question scan, ">" is looked for in the same pass, so it only
                        ' counts once a "<htt" has been seen earlier in this pass.
                        For y = 0 To strAnswer.Length - 1
                            If y <= strAnswer.Length - 4 AndAlso (strAnswer(y) = "<" And strAnswer(y + 1) = "h" And strAnswer(y + 2) = "t" And strAnswer(y + 3) = "t") Then Start = y
                            If Start <> -1 And strAnswer(y) = ">" Then Stop1 = y
                        Next
                        If Start >= 0 And Stop1 > 0 Then
                            strAnswer = strAnswer.Remove(Start, Stop1 - Start + 1)
                        End If
                    End If
                End If

                If tabs = 1 Then                                            ' sets tab count to 0
                    flashNo = flashNo + 1
                    tabs = 0
                End If
                If rbEasy.Checked Then strdifficult = "E"
                If rbMedium.Checked Then strdifficult = "M"
                If rbHard.Checked Then strdifficult = "H"
                If rbDifficult.Checked Then strdifficult = "D"
                strRowNo = rowNo - 1
                ' Seven values fill columns 0 to 6. The check column is left empty and shows
                ' unchecked through its NullValue of False.
                dgvImport.Rows.Add(cmbUnit.Text, cmbLesson.Text, cmbCustom.Text, strdifficult, strQuestion, strAnswer, strRowNo)
            End If
        Next
        Colorize()
        ' Shown after every import, even when the count is 0. Only lines with more than two fields
        ' are counted.
        MsgBox("There are " & flashNo & " errors or lines with too many tabs")
    End Sub
    ''' <summary>
    ''' Colours rows in blocks of ten: positions 1-5, 11-15, 21-25 and so on get LightYellow. With
    ''' 23 rows that is 1-5, 11-15 and 21-23. The count includes the new-entry row. Colours are only
    ''' set here, never cleared.
    ''' </summary>
    Private Sub Colorize()
        Dim j As Integer = dgvImport.Rows.Count
        For i = 1 To j
            Select Case i Mod 10
                Case 1, 2, 3, 4, 5                              ' first 5 colored LightYellow
                    dgvImport.Rows(i - 1).DefaultCellStyle.BackColor = Color.LightYellow
            End Select
        Next
    End Sub
    Private Sub BtnClearup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClearUp.Click
        rtbImport.Clear()
    End Sub
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        dgvImport.Rows.Clear()
    End Sub
    Private Sub BtnCourseFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCourseFile.Click
        QnA.ShowDialog()
    End Sub
    Private Sub RePopulateCmbLesson()
        cmbLesson.Items.Clear()
        cmbLesson.Items.Add("")
        For i As Integer = 0 To dgvImport.Rows.Count - 2                                                ' Loops for each row in the column of dgvImport,
            If dgvImport.Rows(i).Visible Then                                                           ' if row is visible,
                ' A lesson already listed is skipped only when its row's unit equals the selected
                ' unit. Rows from other units add it again.
                If cmbLesson.Items.Contains(dgvImport.Rows(i).Cells(1).Value) And cmbUnit.SelectedItem = dgvImport.Rows(i).Cells(0).Value Then
                    ' if Lesson is already in Unit
                Else
                    cmbLesson.Items.Add(dgvImport.Rows(i).Cells(1).Value)
                    ' then add it to the combobox
                End If
            End If
        Next
    End Sub
    Private Sub RePopulateCmbCustom()
        cmbCustom.Items.Clear()
        cmbCustom.Items.Add("")
        For i As Integer = 0 To dgvImport.Rows.Count - 2                                                ' Loops for each row in the column of dgvImport,
            If dgvImport.Rows(i).Visible Then                                                           ' if row is visible,
                Dim a As String = dgvImport.Rows(i).Cells(0).Value.ToString
                Dim b As String = Convert.ToString(dgvImport.Rows(i).Cells(1).Value)
                If String.IsNullOrEmpty(a) Or String.IsNullOrEmpty(b) Then
                Else
                    If cmbCustom.Items.Contains(dgvImport.Rows(i).Cells(2).Value) And cmbUnit.SelectedItem = dgvImport.Rows(i).Cells(0).Value Then
                        ' if Custom is already in Unit
                    Else
                        cmbCustom.Items.Add(dgvImport.Rows(i).Cells(2).Value)
                        ' then add it to the combobox
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub CmbUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbUnit.SelectedIndexChanged
        RePopulateCmbLesson()
    End Sub
    Private Sub CmbLesson_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLesson.SelectedIndexChanged
        RePopulateCmbCustom()
    End Sub

    Private Sub AddToCourse()
        ' This tests whether each dgvImport row is already present in the DtQnACourse
        ' (same Unit, Lesson, Custom, difficulty, question and answer).  If it is, it isn't added to the
        ' QnACourse datatable. A message box informs how many were not added.  Otherwise it adds the
        ' row of dgvImport to the QnACourse datatable, and the course file is then saved.

        Dim present As String = "no"
        Dim counter As Integer = 0
        Dim digits As Integer = 0

        ' A grid row is a duplicate when columns 0-5 all match one course row. The sequence number
        ' is not compared.
        For i As Integer = 0 To dgvImport.Rows.Count - 2
            ' These checks run once per grid row. The row is still added either way.
            If String.IsNullOrEmpty(dgvImport.Rows(i).Cells(4).Value) Then
                MsgBox("Row " & i & " question is null or empty")
            End If
            If String.IsNullOrEmpty(dgvImport.Rows(i).Cells(5).Value) Then
                MsgBox("Row " & i & " answer is null or empty")
            End If
            For j As Integer = 0 To main.DtQnACourse.Rows.Count - 1

                ' A comparison that throws is swallowed and that pair is treated as not
                ' matching.
                Try
                    If main.DtQnACourse.Rows(j)(4) = dgvImport.Rows(i).Cells(4).Value Then
                        'this checks if a similar question is already present in CourseFile.
                        If main.DtQnACourse.Rows(j)(5) = dgvImport.Rows(i).Cells(5).Value Then
                            If main.DtQnACourse.Rows(j)(0).ToString = Convert.ToString(dgvImport.Rows(i).Cells(0).Value) And
                            main.DtQnACourse.Rows(j)(1).ToString = dgvImport.Rows(i).Cells(1).Value And
                            main.DtQnACourse.Rows(j)(2).ToString = dgvImport.Rows(i).Cells(2).Value And
                            main.DtQnACourse.Rows(j)(3).ToString = Convert.ToString(dgvImport.Rows(i).Cells(3).Value) Then
                                present = "yes"
                                ' counter counts matching course rows, so a grid row matching two
                                ' course rows adds 2.
                                counter = counter + 1
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next
            If present = "no" Then  'if a similar question is not present.....
                ' We add a row to the QnaCourse datatable, which will update the course XML file when it is next saved.
                main.DtQnACourse.Rows.Add(dgvImport.Rows(i).Cells(0).Value, dgvImport.Rows(i).Cells(1).Value, dgvImport.Rows(i).Cells(2).Value,
                dgvImport.Rows(i).Cells(3).Value, dgvImport.Rows(i).Cells(4).Value, dgvImport.Rows(i).Cells(5).Value,
                dgvImport.Rows(i).Cells(6).Value)
                digits = digits + 1
            Else    ' it is present, then set Yes back to no for the next test.

                present = "no"


            End If
        Next
        If counter > 0 Then
            MsgBox(counter & " items were duplicates and not added. " & vbNewLine _
                   & "Changes here to existing items" & vbNewLine _
                   & "will not made in the course QnA")
        End If
        MsgBox("You have just added " & digits & " lines to your course QnA File")
        ' The course file is saved even when nothing was added.
        main.SaveCourseFile()
    End Sub
    Private Sub TmiCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiCut.Click
        If rtbImport.SelectedText <> "" Then
            rtbImport.Cut()
        End If
    End Sub
    Private Sub TmiCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiCopy.Click
        If rtbImport.SelectedText <> "" Then
            rtbImport.Copy()
        End If
    End Sub
    Private Sub TmiPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmiPaste.Click
        rtbImport.Paste()
    End Sub
    Private Sub PicBrowseSet_Click(sender As Object, e As EventArgs) Handles picBrowseSet.Click
        SelectSetFile()
    End Sub
    Private Sub SelectSetFile()
        StartPath = main.DtClassesStr.Rows(main.SelectedClass)(10)  ' The start path is the path to the set file or course folder
        ' A leading "\" marks a path relative to main.CD.
        If main.DtClassesStr.Rows(main.SelectedClass)(10).StartsWith("\") Then StartPath = main.CD & StartPath
        Dim dlg As OpenFileDialog
        dlg = New OpenFileDialog With {
            .InitialDirectory = StartPath,
            .FileName = "",
            .DefaultExt = "xml",
            .Filter = "xml Files|*.xml|qna Files|*.qna|All Files|*.*"
            }
        ' Decided before the dialog: more than one row means at least one data row besides the
        ' new-entry row. Loaded rows are appended to what is already in the grid, not put in its
        ' place.
        If dgvImport.Rows.Count > 1 Then adding = "yes" Else adding = "no"
        If dlg.ShowDialog = DialogResult.OK Then
            SetFile = dlg.FileName
            TxtSetFile.Text = SetFile.Replace(main.CD, "")
            ' Columns 10 and 9 both receive the path with main.CD removed.
            main.DtClassesStr.Rows(main.SelectedClass)(10) = SetFile.Replace(main.CD, "")
            main.DtClassesStr.Rows(main.SelectedClass)(9) = SetFile.Replace(main.CD, "")
            Dim x As String = (System.IO.Path.GetDirectoryName(dlg.FileName))
            ' String.EndsWith is case-sensitive; Option Compare Text does not apply to it. A file
            ' named ".XML" reaches the message below.
            If SetFile.EndsWith(".qna") Then
                ReadQnASet()
            Else
                If SetFile.EndsWith(".xml") Then
                    ReadXmlSet()
                Else
                    MsgBox("This file may not be a set file *.qna or .xml")
                    Exit Sub
                End If
            End If
            ' Reads row 0 of the grid. When appending, that is the first row already present, not
            ' the first row loaded.
            FillBoxes()
            If adding = "yes" And addedRows > 0 Then
                MsgBox("You just added " & addedRows & " rows.")
                Renumber()
            End If
            addedRows = 0
        Else

        End If
    End Sub
    Private Sub FillBoxes()
        ' Fills the difficulty, unit names, lesson and custom ID Box with the figures from the first line of the set file
        cmbUnit.Text = dgvImport.Rows(0).Cells(0).Value
        cmbLesson.Text = dgvImport.Rows(0).Cells(1).Value
        cmbCustom.Text = dgvImport.Rows(0).Cells(2).Value
        If dgvImport.Rows(0).Cells(3).Value = "E" Then rbEasy.Checked = True
        If dgvImport.Rows(0).Cells(3).Value = "M" Then rbMedium.Checked = True
        If dgvImport.Rows(0).Cells(3).Value = "H" Then rbHard.Checked = True
        If dgvImport.Rows(0).Cells(3).Value = "D" Then rbDifficult.Checked = True
        Colorize()
    End Sub
    Public Sub ReadXmlSet()
        If File.Exists(SetFile) Then
            Try
                ' The result comes back through main.thisFileInUse, so that flag must be read
                ' right after this call.
                main.IsFileOpen(SetFile)
                If main.thisFileInUse = "yes" Then
                    MsgBox("This file is in use in another program")
                Else
                    ' Cleared first so rows from an earlier set are not added to the grid again.
                    main.DtQnA.Clear()
                    ' Any failure while reading ends the load silently, keeping whatever rows were
                    ' already added.
                    main.DsQnA.ReadXml(SetFile)
                    For i As Integer = 0 To main.DtQnA.Rows.Count - 1
                        dgvImport.Rows.Add(main.DtQnA.Rows(i)(0), main.DtQnA.Rows(i)(1), main.DtQnA.Rows(i)(2),
                                           main.DtQnA.Rows(i)(3), main.DtQnA.Rows(i)(4), main.DtQnA.Rows(i)(5),
                                           main.DtQnA.Rows(i)(6))
                    Next
                    ' The number of rows read, e.g. 10 rows give 10.
                    addedRows = main.DtQnA.Rows.Count
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    Public Sub ReadQnASet()
        ' this is called to read a selected file into the SetBuilder form when
        ' both the coursefolder is selected and the filename is selected from the 
        ' dropdown
        If File.Exists(SetFile) Then
            Try
                main.IsFileOpen(SetFile)
                If main.thisFileInUse = "yes" Then
                    MsgBox("This file is in use in another program")
                Else
                    Dim StreamReaderVariable As StreamReader
                    Dim MyFileAsString As String
                    Dim UpperBound As Integer
                    Dim i As Integer        ' variable to store the array bound

                    StreamReaderVariable = File.OpenText(SetFile)         ' Open the file for read.
                    MyFileAsString = StreamReaderVariable.ReadToEnd       ' Read the entire contents of the file into MyFileAsString variable.
                    ' Environment.NewLine is a String, but this Split takes Chars, so only its
                    ' first character (carriage return) is used. Every line after the first
                    ' therefore still starts with a line feed.
                    Dim a() = MyFileAsString.Split(Environment.NewLine)   ' read file to array
                    ' The last Split element is whatever follows the final line break. It is
                    ' read only when it holds more than the line feed, so a file without a final
                    ' break keeps its last line. An empty file gives -1, so nothing is read.
                    UpperBound = UBound(a) - 1                            ' count lines of the array
                    If a(UBound(a)).Trim(Chr(10)).Length > 0 Then UpperBound = UBound(a)
                    ' For a file of N lines ending in a line break this is N-1. An empty file
                    ' gives -1, which the caller's "> 0" test ignores.
                    addedRows = UpperBound
                    Dim p() = a(0).Split("|")
                    For i = 1 To UpperBound
                        a(i) = a(i).Remove(0, 1)
                    Next
                    For j As Integer = 0 To UpperBound
                        p = a(j).Split("|")
                        ' Only lines with exactly eight "|"-separated fields become rows. Any
                        ' other line is dropped without a message. The eighth field is not used.
                        If p.Count = 8 Then
                            dgvImport.Rows.Add(p(0), p(1), p(2), p(3), p(4), p(5), p(6))
                        End If
                    Next
                    StreamReaderVariable.Close()
                End If
            Catch ex As Exception
            End Try
        Else
        End If
    End Sub
    Private Sub PicBrowsePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectCourseFilesFolder()
    End Sub
    Public Sub SelectCourseFilesFolder()
        ' Allow the selection of a different folder or file for QnAPath in datatableClassesStr
        Dim fbdQnaPath As New FolderBrowserDialog
        ' "CourseDirectory" stands for main.CD itself.
        If main.DtClassesStr.Rows(main.SelectedClass)(10) <> "CourseDirectory" Then
            fbdQnaPath.SelectedPath = main.CD + main.DtClassesStr.Rows(main.SelectedClass)(10)
        Else
            fbdQnaPath.SelectedPath = main.CD
        End If
        If fbdQnaPath.ShowDialog = DialogResult.OK Then
            main.DtClassesStr.Rows(main.SelectedClass)(10) = fbdQnaPath.SelectedPath.Replace(main.CD, "")
        End If
    End Sub
    Private Sub BtnFill_Click(sender As Object, e As EventArgs) Handles BtnFill.Click
        FillColumns()
    End Sub
    Private Sub FillColumns()
        Dim diff As String = ""
        If rbEasy.Checked Then diff = "E"
        If rbMedium.Checked Then diff = "M"
        If rbHard.Checked Then diff = "H"
        If rbDifficult.Checked Then diff = "D"
        ' Overwrites columns 0-3 of every data row, not only empty ones. Count-2 skips the
        ' new-entry row.
        For r As Integer = 0 To dgvImport.Rows.Count - 2    ' put text of cmbUnit in first column of dgvImport etc.
            dgvImport.Rows(r).Cells(0).Value = cmbUnit.Text
            dgvImport.Rows(r).Cells(1).Value = cmbLesson.Text
            dgvImport.Rows(r).Cells(2).Value = cmbCustom.Text
            dgvImport.Rows(r).Cells(3).Value = diff
        Next
    End Sub
    Private Sub BtnAddRow_Click(sender As Object, e As EventArgs) Handles btnAddRow.Click
        AddRow()
    End Sub

    Private Sub AddRow()
        Dim diff As String = ""
        If rbEasy.Checked Then diff = "E"
        If rbMedium.Checked Then diff = "M"
        If rbHard.Checked Then diff = "H"
        If rbDifficult.Checked Then diff = "D"
        ' Rows.Count before the add includes the new-entry row, so with 3 data rows the new row is
        ' numbered 4, matching Renumber's 1-based numbers.
        dgvImport.Rows.Add(cmbUnit.Text, cmbLesson.Text, cmbCustom.Text, diff, "", "", CStr(dgvImport.Rows.Count))
    End Sub

    ''' <summary>
    ''' Swaps the whole row, all eight cells including the check, so the check travels with the
    ''' moved row. Values pass through a String array, so moved cells come back as strings, e.g.
    ''' "True". Those still compare equal to True through late binding.
    ''' </summary>
    Private Sub Mover(y As Integer)
        Dim store() As String = {"", "", "", "", "", "", "", ""}
        Dim reselect As Integer = -1 ' The Checked row left in the boxes
        If y = -1 Then   'go up
            ' Upward moves scan top-down and downward moves scan bottom-up. This lets a block of
            ' adjacent checked rows move together without swapping back over each other.
            For i As Integer = 0 To dgvImport.Rows.Count - 1
                ' An unset check cell is Nothing, which compares as False, so rows never ticked
                ' count as unchecked.
                If dgvImport.Rows(i).Cells(7).Value = True Then
                    ' If the topmost checked row is row 0, nothing moves at all. Exit Sub also
                    ' skips the re-check at the end.
                    If i + y < 0 Then Exit Sub
                    For j As Integer = 0 To 7
                        store(j) = dgvImport.Rows(i + y).Cells(j).Value
                    Next
                    For j As Integer = 0 To 7
                        dgvImport.Rows(i + y).Cells(j).Value = dgvImport.Rows(i).Cells(j).Value
                    Next
                    For j As Integer = 0 To 7
                        dgvImport.Rows(i).Cells(j).Value = store(j)
                    Next
                    reselect = i + y
                End If
            Next
            ' Scrolls one row up with the move only when reselect is at least the number of
            ' displayed rows and less than Rows.Count minus that number.
            If dgvImport.Rows.Count - dgvImport.DisplayedRowCount(False) > reselect And reselect > dgvImport.DisplayedRowCount(False) - 1 Then
                dgvImport.FirstDisplayedScrollingRowIndex = dgvImport.FirstDisplayedScrollingRowIndex + y
            End If
        End If
        If y = 1 Then                           'Go down
            For j As Integer = dgvImport.Rows.Count - 1 To 0 Step -1
                If dgvImport.Rows(j).Cells(7).Value = True Then
                    If j + y > dgvImport.Rows.Count - 1 Then Exit Sub
                    ' Count-2 is the last data row. Below it is only the new-entry row, so a
                    ' checked last row stops the whole move.
                    If j = dgvImport.Rows.Count - 2 Then Exit Sub
                    For k As Integer = 0 To 7
                        store(k) = dgvImport.Rows(j + y).Cells(k).Value
                    Next
                    For k As Integer = 0 To 7
                        dgvImport.Rows(j + y).Cells(k).Value = dgvImport.Rows(j).Cells(k).Value
                    Next
                    For k As Integer = 0 To 7
                        dgvImport.Rows(j).Cells(k).Value = store(k)
                    Next
                    reselect = j + y
                End If
            Next
            ' Scrolls down one row once the moved row's index passes the number of displayed rows.
            If dgvImport.DisplayedRowCount(False) < reselect Then
                dgvImport.FirstDisplayedScrollingRowIndex = dgvImport.FirstDisplayedScrollingRowIndex + y
            End If
        Else

        End If
        ' reselect stays -1 if no row was checked, so no row is ticked.
        If reselect >= 0 Then dgvImport.Rows(reselect).Cells(7).Value = True
    End Sub
    Private Sub Renumber()
        ' Numbers data rows from 1.
        For i As Integer = 0 To dgvImport.Rows.Count - 2             ' Ignore last row of QnA
            dgvImport.Rows(i).Cells(6).Value = CStr(i + 1)
        Next
    End Sub
    Private Sub BtnRenumber_Click(sender As Object, e As EventArgs) Handles btnRenumber.Click
        Renumber()
    End Sub
    Private Sub BtnDeleteChecked_Click(sender As Object, e As EventArgs) Handles btnDeleteChecked.Click
        ' Runs backwards so removing a row does not shift rows not yet visited. It starts at
        ' Count-2 because the new-entry row cannot be removed.
        For i As Integer = dgvImport.Rows.Count - 2 To 0 Step -1
            If dgvImport.Rows(i).Cells(7).Value = True Then
                dgvImport.Rows.Remove(dgvImport.Rows(i))
            End If
        Next
    End Sub
    Private Sub BtnMoveUp_Click(sender As Object, e As EventArgs) Handles btnMoveUp.Click
        Mover(-1)
    End Sub
    Private Sub BtnMoveDown_Click(sender As Object, e As EventArgs) Handles btnMoveDown.Click
        Mover(1)
    End Sub
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        main.SBOpen = 0
        Me.Close()
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Save()
    End Sub
    Private Sub BtnSaveAs_Click(sender As Object, e As EventArgs) Handles BtnSaveAs.Click
        SaveAs()
    End Sub
    Private Sub Save()
        Dim s As String = SetFile
        ' With no set file, the write is skipped, but the course, flash and practice steps below
        ' still run.
        If s <> "" Then
            main.DtClassesStr.Rows(main.SelectedClass)(10) = s.Replace(main.CD, "")
            main.IsFileOpen(s)
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
                Exit Sub
            End If
            ' Runs before the overwrite question, so the grid's defaults are filled in even if the
            ' user answers No.
            CopyToDt()  ' Create a new DtQnA from dgvImport and then save it to an xml file see below.
            ' Save only writes over a file that already exists; a path to a missing file is not
            ' written.
            If File.Exists(s) Then ' Check if SetFile exists 
                ' Only s changes. SetFile keeps the .qna name, and the comparisons below use
                ' SetFile.
                If s.EndsWith("qna") Then s = s.Substring(0, s.Length - 3) & "xml"
                Dim f1 As String = s.Replace(main.CD, "")
                Select Case MsgBox("Do you want to replace " & f1 & "?", MsgBoxStyle.YesNo, "")
                    Case MsgBoxResult.Yes
                        main.DtQnA.WriteXml(s)              ' save setFile to file name
                    Case MsgBoxResult.No : Exit Sub
                End Select
            End If
        End If
        If CbAddToCourse.Checked Then AddToCourse()
        ' Column 5 holds the flash set path relative to main.CD. If the saved set is the one in
        ' use, the cards are reloaded.
        If main.DtClassesStr.Rows(main.SelectedClass)(5) = main.StoredPath(SetFile) And main.fullFlash = "yes" Then
            main.ReadCards()
            main.ViewFlash()
            If main.Challenge = "yes" Then main.ChallengeAnd2on2()
        End If
        ' Column 7 holds the practice set path. That set is reloaded the same way when warmups are
        ' on.
        If main.DtClassesStr.Rows(main.SelectedClass)(7) = main.StoredPath(SetFile) And main.warmupsOn = "yes" Then
            main.ReadWarmups()
            If main.MultipleChoice = "yes" Then
                main.ShowMultipleChoice()
            Else
                main.ShowWarmups()
            End If
        End If
        If cbUseNowFlash.Checked Then
            main.DtClassesStr.Rows(main.SelectedClass)(5) = main.StoredPath(SetFile)
            main.DtCourses(main.cn).Rows(main.ln)(21) = main.StoredPath(SetFile)
            main.DtClassesInt.Rows(main.SelectedClass)(84) = 0
        End If
        If CbUseNowPractice.Checked Then
            main.DtClassesStr.Rows(main.SelectedClass)(7) = main.StoredPath(SetFile)
            main.DtCourses(main.cn).Rows(main.ln)(23) = main.StoredPath(SetFile)
            main.DtClassesInt.Rows(main.SelectedClass)(29) = 1
        End If
        ' Called once after both checkbox updates, rather than once for each. The lesson is saved, as
        ' the Lesson Planner saves it, so that opening Set Builder again (which reads the file) keeps it.
        If cbUseNowFlash.Checked Or CbUseNowPractice.Checked Then
            main.ApplyLP()
            main.SaveClass()
        End If
    End Sub
    Private Sub SaveAs()
        Dim dialogueSaveFile As New SaveFileDialog With {
            .InitialDirectory = main.CD + "\courses\" + main.DtClassesStr.Rows(main.SelectedClass)(1),
            .FileName = SetFile.Replace(".qna", ""),
            .DefaultExt = "xml",
            .Filter = "xml Files|*.xml"
            }
        ' SaveFileDialog asks before overwriting by default, so the write below needs no further
        ' prompt.
        If dialogueSaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK And dialogueSaveFile.FileName.Length > 0 Then
            Dim f1 As String = dialogueSaveFile.FileName.Replace(main.CD, "")
            TxtSetFile.Text = f1
            main.IsFileOpen(dialogueSaveFile.FileName)
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
                Exit Sub
            End If
            CopyToDt()
            main.DtQnA.WriteXml(dialogueSaveFile.FileName)
            ' Updated only after the write, so a later Save targets the new file.
            SetFile = dialogueSaveFile.FileName
            If CbAddToCourse.Checked Then AddToCourse()
            If cbUseNowFlash.Checked Then
                main.DtClassesStr.Rows(main.SelectedClass)(5) = main.StoredPath(SetFile)
                main.DtCourses(main.cn).Rows(main.ln)(21) = main.StoredPath(SetFile)
                main.DtClassesInt.Rows(main.SelectedClass)(84) = 0
            End If
            If CbUseNowPractice.Checked Then
                main.DtClassesStr.Rows(main.SelectedClass)(7) = main.StoredPath(SetFile)
                main.DtCourses(main.cn).Rows(main.ln)(23) = main.StoredPath(SetFile)
            End If
            If cbUseNowFlash.Checked Or CbUseNowPractice.Checked Then
                main.ApplyLP()
                main.SaveClass()
            End If
        End If
    End Sub

    Private Sub CheckNull(z As Object)
        NoQnA = 0
        ' In VB, Nothing = "" is True, so an unset question or answer counts here as empty as
        ' well.
        If dgvImport.Rows(z).Cells(4).Value = "" Then
            NoQnA += 1
        End If
        If dgvImport.Rows(z).Cells(5).Value = "" Then
            NoQnA += 1
        End If
    End Sub
    Private Sub CopyToDt()
        main.DtQnA.Clear()
        For i As Integer = 0 To dgvImport.Rows.Count - 2
            CheckNull(i)
            ' A row is skipped when both its question and answer are empty. Rows typed into the
            ' new-entry row often have some cells left as Nothing; they are kept.
            If NoQnA = 2 Then
                Continue For
            End If
            ' These defaults reach cells holding "" or Nothing, since Nothing = "" is True here.
            ' They are written back into the grid as well as into DtQnA.
            If dgvImport.Rows(i).Cells(0).Value = "" Then dgvImport.Rows(i).Cells(0).Value = "unit"
            If dgvImport.Rows(i).Cells(1).Value = "" Then dgvImport.Rows(i).Cells(1).Value = "lesson"
            If dgvImport.Rows(i).Cells(2).Value = "" Then dgvImport.Rows(i).Cells(2).Value = "custom"
            If dgvImport.Rows(i).Cells(3).Value = "" Then dgvImport.Rows(i).Cells(3).Value = "U"
            If dgvImport.Rows(i).Cells(4).Value = "" Then dgvImport.Rows(i).Cells(4).Value = "question"
            If dgvImport.Rows(i).Cells(5).Value = "" Then dgvImport.Rows(i).Cells(5).Value = "answer"
            ' An empty sequence gets the 0-based index i, whereas Renumber numbers from 1.
            If dgvImport.Rows(i).Cells(6).Value = "" Then dgvImport.Rows(i).Cells(6).Value = i
            main.DtQnA.Rows.Add(dgvImport.Rows(i).Cells(0).Value, dgvImport.Rows(i).Cells(1).Value, dgvImport.Rows(i).Cells(2).Value,
                                       dgvImport.Rows(i).Cells(3).Value, dgvImport.Rows(i).Cells(4).Value,
                                       dgvImport.Rows(i).Cells(5).Value, dgvImport.Rows(i).Cells(6).Value)
        Next
    End Sub
    Private Sub TmiCheck_Click(sender As Object, e As EventArgs) Handles TmiCheck.Click
        For i As Integer = 0 To dgvImport.Rows.Count - 1
            If dgvImport.Rows(i).Selected = True Then
                dgvImport.Rows(i).Cells(7).Value = True
                dgvImport.Rows(i).Selected = False
            End If
        Next
    End Sub
    Private Sub TmiDelete_Click(sender As Object, e As EventArgs) Handles TmiDelete.Click
        DeleteSelected()
    End Sub
    Private Sub CmsSelected_Opening(sender As Object, e As CancelEventArgs) Handles CmsSelected.Opening
        ' Check is offered only when whole rows are selected; Delete is offered when any cell is.
        If dgvImport.SelectedRows.Count > 0 Then TmiCheck.Visible = True Else TmiCheck.Visible = False
        If dgvImport.SelectedCells.Count > 0 Then TmiDelete.Visible = True Else TmiDelete.Visible = False
    End Sub
    ''' <summary>
    ''' Blanks the selected cells in columns 0-6 rather than removing rows. A row left with empty
    ''' question and answer is then dropped by CopyToDt on save. Every checked row is unchecked, not
    ''' only the selected ones.
    ''' </summary>
    Private Sub DeleteSelected()
        For i As Integer = 0 To dgvImport.Rows.Count - 1
            For c As Integer = 0 To 6
                If dgvImport.Rows(i).Cells(c).Selected = True Then
                    dgvImport.Rows(i).Cells(c).Value = ""
                End If
            Next
            ' when deleting QnA uncheck the check boxes
            If dgvImport.Rows(i).Cells(7).Value = True Then
                dgvImport.Rows(i).Cells(7).Value = False
            End If
        Next
    End Sub
    Private Sub SetBuilder_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' KeyPreview is on, so the form sees Delete even while the import box has focus. Pressing
        ' Delete there also blanks any cells selected in the grid.
        If e.KeyCode = Keys.Delete Then
            DeleteSelected()
        End If
    End Sub
    Private Sub BtnUncheck_Click(sender As Object, e As EventArgs) Handles BtnUncheck.Click
        ' Takes the check out of all the check boxes and deselects the row selection
        For i As Integer = 0 To dgvImport.Rows.Count - 1
            dgvImport.Rows(i).Cells(7).Value = False
            dgvImport.Rows(i).Selected = False
        Next
    End Sub
End Class
