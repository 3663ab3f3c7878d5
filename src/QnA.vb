' Edits the QnA set of the class at main.SelectedClass. On load, ReadCourseXmlSet reads the set's
' XML file into main.DtQnACourse and Fillboxes copies it into the DgvQnA grid. RelativeSizing then
' lays out every control from one size value. From then on the grid is the working copy: the four
' combos filter it, the buttons edit it in bulk, and SaveXML or SaveSelected write it out. Paths
' are kept in main.DtClassesStr columns with main.CD removed and added back when used, and Setfile
' carries the file chosen by one step to the reader that follows it. Option Compare Text makes the
' = and <> string comparisons in this file case-insensitive.
Option Compare Text
Imports System.ComponentModel
Imports System.IO

Public Class QnA
    Private NewQnAfile As String
    Private Num_rows As Integer
    Private TotalRows As Integer
    ''' <summary>
    ''' Number of rows the last read appended. SelectAddedFile reports it and then resets it to 0.
    ''' </summary>
    Private addedrows As Integer = 0
    ''' <summary>
    ''' Full path of the set file the next read works on. SelectAddedFile, Open and SaveXML set it
    ''' before reading or writing, and ReadCourseXmlSet rebuilds it from the class row.
    ''' </summary>
    Private Setfile As String
    Private StartPath As String
    ''' <summary>
    ''' Set to "yes" when the grid already held rows before a file was chosen to add, so the add
    ''' count is reported only when rows were merged into an existing set.
    ''' </summary>
    Private adding As String = "no"
    Private Counted As Integer
    Private Current As Integer
    ''' <summary>
    ''' Public field that SaveSelected reads after FileExists closes. A value of "no" cancels the
    ''' save and is cleared back to an empty string.
    ''' </summary>
    Public replace As String
    Private counter As Integer = 0

    Private Sub QnA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The set must be read into main.DtQnACourse before Fillboxes copies that table into the
        ' grid.
        ReadCourseXmlSet()
        Fillboxes()
        RelativeSizing()
        ' Centres the form over main. Example: main at X = 100 and 800 wide, with this form 400
        ' wide, gives X = 100 + 400 - 200 = 300.
        Location = New Point(main.Location.X + (main.Width / 2) - (Width / 2), main.Location.Y + (main.Height / 2) - (Height / 2))
    End Sub

    Public Sub ReadCourseXmlSet()
        ' Item 6 of the class row holds the set file path relative to main.CD. The placeholder
        ' "firstflash.xml" is replaced by a per-course path built from item 1 and written back
        ' into the row. For example, item 1 "Bio" gives "\courses\Bio\Bio.xml".
        If (main.DtClassesStr.Rows(main.SelectedClass).Item(6) = "firstflash.xml") Then
            main.DtClassesStr.Rows(main.SelectedClass).Item(6) = "\courses\" + main.DtClassesStr.Rows(main.SelectedClass).Item(1) + "\" + main.DtClassesStr.Rows(main.SelectedClass).Item(1) + ".xml"
        End If

        ' read QnA set into DtQnACourse
        Setfile = main.CD + main.DtClassesStr.Rows(main.SelectedClass).Item(6)
        ' When the file is missing nothing is read, and main.DtQnACourse keeps whatever rows it
        ' already held.
        If My.Computer.FileSystem.FileExists(Setfile) Then
            Try
                ' The in-use check relies on main.thisFileInUse as left by main.IsFileOpen. A
                ' value of "yes" skips the read and leaves both tables untouched.
                main.IsFileOpen(Setfile)
                If main.thisFileInUse = "yes" Then
                    MsgBox("This file is in use in another program")

                Else
                    ' Both tables are cleared first because DataTable.ReadXml adds to the rows
                    ' already present, and the course table is rebuilt here rather than appended
                    ' to.
                    main.DtQnACourse.Clear()
                    main.DtQnA.Clear()
                    main.DtQnA.ReadXml(Setfile)
                    For u As Integer = 0 To main.DtQnA.Rows.Count - 1
                        ' Only the first seven columns of each row read from the file are copied,
                        ' matching grid columns 0 to 6. main.DtQnA is left holding the file's
                        ' rows.
                        main.DtQnACourse.Rows.Add(New String() {main.DtQnA.Rows.Item(u).Item(0), main.DtQnA.Rows.Item(u).Item(1), main.DtQnA.Rows.Item(u).Item(2), main.DtQnA.Rows.Item(u).Item(3), main.DtQnA.Rows.Item(u).Item(4), main.DtQnA.Rows.Item(u).Item(5), main.DtQnA.Rows.Item(u).Item(6)})
                    Next
                End If

            Catch ex As Exception
                ' A failure after the clears leaves main.DtQnACourse empty or only partly filled,
                ' which is the blank course the message refers to.
                MsgBox("Course Qna file not accessible" + Environment.NewLine + "Course file will be blank")
            End Try

        End If
    End Sub
    Private Sub Fillboxes()
        ' The grid is rebuilt from main.DtQnACourse, so edits made only in the grid since the last
        ' load or save are dropped here.
        DgvQnA.Rows.Clear()
        For rws As Integer = 0 To main.DtQnACourse.Rows.Count - 1
            DgvQnA.Rows.Add(New String() {main.DtQnACourse.Rows(rws).Item(0), main.DtQnACourse.Rows(rws).Item(1), main.DtQnACourse.Rows(rws).Item(2), main.DtQnACourse.Rows(rws).Item(3), main.DtQnACourse.Rows(rws).Item(4), main.DtQnACourse.Rows(rws).Item(5), main.DtQnACourse.Rows(rws).Item(6)})
        Next
        ' Column 6 is overwritten with 1, 2, 3 and so on in grid order, so the numbers copied from
        ' the table are replaced by row positions.
        Renumber()

        ' Shows the relative path from item 6, after ReadCourseXmlSet may have replaced the
        ' placeholder.
        txtQnaFile.Text = main.DtClassesStr.Rows(main.SelectedClass).Item(6)
    End Sub
    Private Sub RelativeSizing()
        ' Every font size and gap on the form scales from item 12 of the class's numeric row.
        ' Example: item 12 = 20 gives 10 for the control fonts, 8 for WordSpace (grid font and
        ' column unit) and 4 for LineSpace (every gap). The Double results are rounded to Integer,
        ' so 25 * 0.5 = 12.5 becomes 12. Item 12 must be at least 2: a value of 1 rounds the 0.5
        ' sizes to 0, and the Font constructor rejects a zero size.
        Dim FontIG1 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5)
        Dim FontIG2 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5)
        Dim FontIG3 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5)
        Dim Font1 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5)
        Dim Font2 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4)
        Dim Font3 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4)
        Dim Font4 As Integer = (main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2)
        Dim LineSpace As Integer = Font4
        Dim WordSpace As Integer = Font3

        ' Labels take Font1, combos FontIG2, text boxes FontIG1 and buttons FontIG3. All four
        ' equal half of item 12.
        lblCustom.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        lblDifficulty.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        lblUnit.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        LblLesson.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        LblReplace.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        LblSetFile.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        LblSetToAdd.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        LblWith.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)

        CmbCustom.Font = New Font("Microsoft Sans Serif", FontIG2, FontStyle.Regular)
        CmbDifficulty.Font = New Font("Microsoft Sans Serif", FontIG2, FontStyle.Regular)
        CmbLesson.Font = New Font("Microsoft Sans Serif", FontIG2, FontStyle.Regular)
        CmbUnit.Font = New Font("Microsoft Sans Serif", FontIG2, FontStyle.Regular)
        txtAddedFile.Font = New Font("Microsoft Sans Serif", FontIG1, FontStyle.Regular)
        txtQnaFile.Font = New Font("Microsoft Sans Serif", FontIG1, FontStyle.Regular)
        TxtRepAll.Font = New Font("Microsoft Sans Serif", FontIG1, FontStyle.Regular)

        BtnDeleteChecked.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnCancel.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnCheckAll.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnRenumber.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnReplace.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnSaveQnA.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnSaveSelected.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnShowAll.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)
        BtnUncheckAll.Font = New Font("Microsoft Sans Serif", FontIG3, FontStyle.Regular)

        ' Layout runs top-down and left to right, and each control's position is computed from one
        ' placed before it, so these statements must keep their order. PanSelect, PanReplace and
        ' PanFile sit side by side at the top, the grid goes below them, and two buttons go below
        ' the grid.
        PanSelect.Location = New Point(0, 0)

        ' Each label's X is lblDifficulty.Width + LineSpace minus its own width, so all label
        ' right edges line up with the right edge of lblDifficulty, which starts at LineSpace.
        ' With lblDifficulty 60 wide, LineSpace 4 and lblUnit 30 wide, lblUnit sits at X = 34 and
        ' ends at 64, as lblDifficulty does.
        lblUnit.Location = New Point(lblDifficulty.Width + LineSpace - lblUnit.Width, LineSpace)
        CmbUnit.Location = New Point(lblUnit.Location.X + lblUnit.Width + LineSpace, LineSpace)
        ' Combos are 17 font units wide, e.g. 170 pixels at FontIG2 = 10. The other three combos
        ' copy this size.
        CmbUnit.Size = New Size(FontIG2 * 17, CmbUnit.Height)

        LblLesson.Location = New Point(lblDifficulty.Width + LineSpace - LblLesson.Width, CmbUnit.Location.Y + CmbUnit.Height + LineSpace)
        CmbLesson.Location = New Point(CmbUnit.Location.X, CmbUnit.Location.Y + CmbUnit.Height + LineSpace)
        CmbLesson.Size = CmbUnit.Size

        lblCustom.Location = New Point(lblDifficulty.Width + LineSpace - lblCustom.Width, CmbLesson.Location.Y + CmbLesson.Height + LineSpace)
        CmbCustom.Location = New Point(CmbUnit.Location.X, CmbLesson.Location.Y + CmbLesson.Height + LineSpace)
        CmbCustom.Size = CmbUnit.Size

        lblDifficulty.Location = New Point(LineSpace, CmbCustom.Location.Y + CmbCustom.Height + LineSpace)
        CmbDifficulty.Location = New Point(CmbUnit.Location.X, CmbCustom.Location.Y + CmbCustom.Height + LineSpace)
        CmbDifficulty.Size = CmbUnit.Size
        ' PanSelect is sized to wrap the lowest and widest combo plus one gap.
        PanSelect.Size = New Size(CmbDifficulty.Location.X + CmbDifficulty.Width + LineSpace, CmbDifficulty.Location.Y + CmbDifficulty.Height + LineSpace)

        PanReplace.Location = New Point(PanSelect.Width, 0)

        ' The radio buttons reuse the Y values of the PanSelect labels. Both panels start at Y =
        ' 0, so each option lines up with its filter row.
        RbUnit.Location = New Point(LineSpace, lblUnit.Location.Y)
        RbLesson.Location = New Point(LineSpace, LblLesson.Location.Y)
        RbCustom.Location = New Point(LineSpace, lblCustom.Location.Y)
        RbDifficulty.Location = New Point(LineSpace, lblDifficulty.Location.Y)
        LblReplace.Location = New Point(RbDifficulty.Location.X + RbDifficulty.Width + LineSpace, LineSpace)
        LblWith.Location = New Point(LblReplace.Location.X, RbLesson.Location.Y)

        TxtRepAll.Location = New Point(LblReplace.Location.X, RbCustom.Location.Y)
        TxtRepAll.Size = New Size(FontIG1 * 10, TxtRepAll.Height)
        BtnReplace.Location = New Point(LblReplace.Location.X, RbDifficulty.Location.Y)
        BtnReplace.Size = TxtRepAll.Size
        ' PanReplace's width is taken from LblReplace's right edge, not from TxtRepAll or
        ' BtnReplace, which start at the same X.
        PanReplace.Size = New Size(LblReplace.Location.X + LblReplace.Width + LineSpace, BtnReplace.Location.Y + BtnReplace.Height + LineSpace)

        PanFile.Location = New Point(PanReplace.Location.X + PanReplace.Width, 0)

        LblSetFile.Location = New Point(LineSpace, LineSpace)
        txtQnaFile.Location = New Point(LblSetFile.Location.X + LblSetFile.Width + LineSpace, LineSpace)
        txtQnaFile.Size = New Size(FontIG1 * 20, txtQnaFile.Height)
        LblSetToAdd.Location = New Point(txtQnaFile.Location.X - LblSetFile.Width - LineSpace, txtQnaFile.Location.Y + txtQnaFile.Height + LineSpace)
        txtAddedFile.Location = New Point(txtQnaFile.Location.X, LblSetToAdd.Location.Y)
        txtAddedFile.Size = txtQnaFile.Size
        PicBrowseAdd.Location = New Point(txtQnaFile.Location.X + txtQnaFile.Width + LineSpace, txtAddedFile.Location.Y)
        PicBrowseAdd.Size = New Size(txtQnaFile.Height, txtQnaFile.Height)

        BtnShowAll.Location = New Point(LineSpace, TxtRepAll.Location.Y)
        ' BtnShowAll's width is one third of the span to PicBrowseAdd's right edge after taking
        ' off three gaps, and the other five PanFile buttons copy it, giving two rows of three.
        ' Example: a right edge at 340 with LineSpace 4 gives (340 - 12) / 3 = 109.33, rounded to
        ' 109.
        BtnShowAll.Size = New Size((PicBrowseAdd.Location.X + PicBrowseAdd.Width - (LineSpace * 3)) / 3, PicBrowseAdd.Height)
        BtnCheckAll.Location = New Point(BtnShowAll.Location.X + BtnShowAll.Width + LineSpace, BtnShowAll.Location.Y)
        BtnCheckAll.Size = BtnShowAll.Size
        BtnDeleteChecked.Location = New Point(BtnCheckAll.Location.X + BtnCheckAll.Width + LineSpace, BtnCheckAll.Location.Y)
        BtnDeleteChecked.Size = BtnCheckAll.Size
        BtnSaveQnA.Location = New Point(LineSpace, BtnReplace.Location.Y)
        BtnSaveQnA.Size = BtnShowAll.Size
        BtnUncheckAll.Location = New Point(BtnCheckAll.Location.X, BtnSaveQnA.Location.Y)
        BtnUncheckAll.Size = BtnShowAll.Size
        BtnRenumber.Location = New Point(BtnDeleteChecked.Location.X, BtnSaveQnA.Location.Y)
        BtnRenumber.Size = BtnShowAll.Size


        ' PanFile takes PanReplace's height rather than one computed from its own buttons.
        PanFile.Size = New Size(BtnRenumber.Location.X + BtnRenumber.Width + LineSpace, PanReplace.Height)

        ' The fixed columns are multiples of WordSpace. Columns 4 and 5 are left to share the
        ' remaining width.
        DgvQnA.RowHeadersWidth = WordSpace * 3
        DgvQnA.Columns.Item(0).Width = WordSpace * 7
        DgvQnA.Columns.Item(1).Width = WordSpace * 7
        DgvQnA.Columns.Item(2).Width = WordSpace * 7
        DgvQnA.Columns.Item(3).Width = WordSpace * 4
        DgvQnA.Columns.Item(6).Width = WordSpace * 4
        DgvQnA.Columns.Item(7).Width = WordSpace * 2

        DgvQnA.Location = New Point(0, PanSelect.Height)
        DgvQnA.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", WordSpace, FontStyle.Regular)
        DgvQnA.ColumnHeadersDefaultCellStyle.Font = New Font("Microsoft Sans Serif", Font1, FontStyle.Regular)
        ' The grid takes 80% of main.formw but never less than the combined width of the three
        ' panels. For example, formw 1000 gives 800.
        Dim DgvWidth As Integer = main.formw * 0.8
        If DgvWidth < (PanFile.Location.X + PanFile.Width) Then
            DgvWidth = PanFile.Location.X + PanFile.Width
        End If
        ' Columns 4 and 5 split what is left after the row headers, the fixed columns and a
        ' vertical scroll bar. With WordSpace 8 the fixed part is 24 + 3 * 56 + 32 + 32 + 16 =
        ' 272. An 800-pixel grid with a 17-pixel scroll bar then gives each (800 - 272 - 17) / 2 =
        ' 255.5, rounded to 256.
        DgvQnA.Columns.Item(4).Width = (DgvWidth - DgvQnA.RowHeadersWidth - DgvQnA.Columns.Item(0).Width - DgvQnA.Columns.Item(1).Width - DgvQnA.Columns.Item(2).Width - DgvQnA.Columns.Item(3).Width - DgvQnA.Columns.Item(6).Width - DgvQnA.Columns.Item(7).Width - SystemInformation.VerticalScrollBarWidth) / 2
        DgvQnA.Columns.Item(5).Width = DgvQnA.Columns.Item(4).Width
        ' Only the grid's width changes. Its height stays as designed.
        DgvQnA.Size = New Size(DgvWidth + LineSpace, DgvQnA.Height)

        BtnCancel.Size = BtnShowAll.Size
        ' BtnCancel is right-aligned under the grid. BtnSaveSelected, twice a PanFile button's
        ' width, sits one gap to its left.
        BtnCancel.Location = New Point(DgvQnA.Width - BtnCancel.Width, DgvQnA.Location.Y + DgvQnA.Height + LineSpace)

        BtnSaveSelected.Size = New Size(BtnShowAll.Width * 2, BtnShowAll.Height)
        BtnSaveSelected.Location = New Point(BtnCancel.Location.X - LineSpace - BtnSaveSelected.Width, BtnCancel.Location.Y)
    End Sub
    ''' <summary>
    ''' Reads Setfile as pipe-separated text and appends lines with exactly eight fields to the grid
    ''' without clearing it, using only the first seven fields; lines with any other field count are
    ''' skipped. Any exception ends the read with no message.
    ''' </summary>
    Public Sub ReadQnASet()
        If File.Exists(Setfile) Then
            Try
                main.IsFileOpen(Setfile)
                If main.thisFileInUse = "yes" Then
                    MsgBox("This file is in use in another program")

                Else
                    Dim SetReader As System.IO.StreamReader
                    SetReader = System.IO.File.OpenText(Setfile)
                    Dim strWholeText = SetReader.ReadToEnd()
                    ' Environment.NewLine is passed where a Char is expected, so only its first
                    ' character, the carriage return, splits the text. Every line after the first
                    ' therefore starts with a line feed, which the loop below strips. For "a|b" &
                    ' vbCrLf & "c|d" & vbCrLf the array is {"a|b", vbLf & "c|d", vbLf}. UBound is
                    ' 2, so NumLines is 1 and the final piece is ignored. A last line without a
                    ' final newline is kept.
                    Dim aryTextLines() = strWholeText.Split(Environment.NewLine)
                    Dim NumLines As Integer = UBound(aryTextLines) - 1
                    If aryTextLines(UBound(aryTextLines)).Trim().Length > 0 Then NumLines = UBound(aryTextLines)
                    ' addedrows counts lines, not rows actually added, so lines skipped for their
                    ' field count are included.
                    addedrows = NumLines
                    Dim Parts() As String = aryTextLines(0).Split("|")
                    ' add lines to dgv
                    For i As Integer = 1 To NumLines
                        ' Strips the line feed that the split above leaves at the start of each
                        ' line after the first.
                        aryTextLines(i) = aryTextLines(i).Remove(0, 1)
                    Next i
                    For x As Integer = 0 To NumLines
                        Parts = aryTextLines(x).Split("|")
                        If Parts.Count = 8 Then
                            DgvQnA.Rows.Add(New String() {Parts(0), Parts(1), Parts(2), Parts(3), Parts(4), Parts(5), Parts(6)})
                        End If
                    Next
                    SetReader.Close()
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub
    ''' <summary>
    ''' Unlike ReadCourseXmlSet, this does not clear main.DtQnACourse. The file's rows are appended
    ''' after the course's current rows, and Fillboxes then rebuilds the grid from the combined
    ''' table. The caller must set Setfile first.
    ''' </summary>
    Public Sub ReadXmlSetToAdd()
        If My.Computer.FileSystem.FileExists(Setfile) Then
            Try
                main.IsFileOpen(Setfile)
                If main.thisFileInUse = "yes" Then
                    MsgBox("This file is in use in another program")

                Else
                    ' Only main.DtQnA is cleared, so ReadXml does not add to the previous file's
                    ' rows.
                    main.DtQnA.Clear()

                    main.DtQnA.ReadXml(Setfile)
                    ' addedrows counts the rows copied. For example, a file of 12 rows leaves 12.
                    addedrows = 0
                    For u As Integer = 0 To main.DtQnA.Rows.Count - 1
                        main.DtQnACourse.Rows.Add(New String() {main.DtQnA.Rows.Item(u).Item(0), main.DtQnA.Rows.Item(u).Item(1), main.DtQnA.Rows.Item(u).Item(2), main.DtQnA.Rows.Item(u).Item(3), main.DtQnA.Rows.Item(u).Item(4), main.DtQnA.Rows.Item(u).Item(5), main.DtQnA.Rows.Item(u).Item(6)})
                        addedrows += 1
                    Next
                    ' Rebuilding from the table drops grid-only edits and renumbers column 6
                    ' across old and new rows together.
                    Fillboxes()
                End If
            Catch ex As Exception
                MsgBox("Selected set file not accessible")
            End Try

        End If
    End Sub
    Private Sub SelectAddedFile()
        ' Item 10 holds a folder path stored by this method or by SaveSelected. A leading
        ' backslash marks it as relative to main.CD.
        StartPath = main.DtClassesStr.Rows(main.SelectedClass).Item(10)
        If main.DtClassesStr.Rows(main.SelectedClass).Item(10).StartsWith("\") Then
            StartPath = main.CD + StartPath
        End If

        Dim odd = New OpenFileDialog With {
           .InitialDirectory = StartPath,
           .FileName = "",
           .DefaultExt = "xml",
           .Filter = "xml Files|*.xml|qna Files|*.qna|All Files|*.*"
        }
        ' Decided before the dialog opens. Every grid loop here skips the last row, so Count > 1
        ' means at least one row besides it.
        If DgvQnA.Rows.Count > 1 Then
            adding = "yes"
        Else
            adding = "no"
        End If


        If odd.ShowDialog() = DialogResult.OK Then
            Setfile = odd.FileName
            ' Stored paths have main.CD removed so they stay relative. For example, main.CD &
            ' "\sets\a.xml" is kept as "\sets\a.xml".
            txtAddedFile.Text = Setfile.Replace(main.CD, "")
            Dim PathParts As String = Path.GetDirectoryName(odd.FileName)
            ' Items 10 and 9 both get the chosen folder, so the next browse starts there.
            main.DtClassesStr.Rows(main.SelectedClass).Item(10) = PathParts.Replace(main.CD, "")
            main.DtClassesStr.Rows(main.SelectedClass).Item(9) = PathParts.Replace(main.CD, "")
            ' EndsWith is a .NET comparison and ignores Option Compare Text, so a file named
            ' "SET.XML" is refused here.
            If Setfile.EndsWith(".xml") Then
                ReadXmlSetToAdd()
            Else
                MsgBox("This file may not be a set file")
                Exit Sub
            End If
            ' The count is shown only when rows were merged into an existing set. Otherwise
            ' addedrows keeps its value. Fillboxes has already renumbered column 6 by this point.
            If adding = "yes" And addedrows > 0 Then
                MsgBox("You just added " & addedrows & " rows.")
                Renumber()
                addedrows = 0
            End If
            ' Recomputes columns 4 and 5 from the grid's current width. Unlike RelativeSizing,
            ' this subtracts neither the row headers nor a scroll bar. With WordSpace 8 and an
            ' 804-pixel grid, each gets (804 - 248) / 2 = 278, against 256 from RelativeSizing.
            DgvQnA.Columns.Item(4).Width = (DgvQnA.Width - DgvQnA.Columns.Item(0).Width - DgvQnA.Columns.Item(1).Width - DgvQnA.Columns.Item(2).Width - DgvQnA.Columns.Item(3).Width - DgvQnA.Columns.Item(6).Width - DgvQnA.Columns.Item(7).Width) / 2
            DgvQnA.Columns.Item(5).Width = DgvQnA.Columns.Item(4).Width

        Else
            Return
        End If

    End Sub
    Private Sub Open()
        Dim odg = New OpenFileDialog
        StartPath = main.DtClassesStr.Rows(main.SelectedClass).Item(33)
        ' A stored folder without a leading backslash leaves InitialDirectory unset.
        If StartPath.StartsWith("\") Then odg.InitialDirectory = main.CD + StartPath

        If odg.ShowDialog() = DialogResult.OK Then
            Setfile = odg.FileName

            ' Item 6 now points at the chosen file, so the next SaveXML writes to it.
            main.DtClassesStr.Rows(main.SelectedClass).Item(6) = Setfile.Replace(main.CD, "")
            Dim PathParts As String = Path.GetDirectoryName(odg.FileName)

            main.DtClassesStr.Rows(main.SelectedClass).Item(33) = PathParts.Replace(main.CD, "")
            ' The clear does not last. ReadXmlSetToAdd rebuilds the grid from main.DtQnACourse,
            ' which still holds the previously loaded rows, and the new file's rows are appended
            ' after them.
            DgvQnA.Rows.Clear()
            ' Files ending in .qna and .xml both go through the same XML reader.
            If Setfile.EndsWith(".qna") Then
                ReadXmlSetToAdd()
            ElseIf Setfile.EndsWith(".xml") Then
                ReadXmlSetToAdd()
            Else
                MsgBox("This file may not be a set file *.qna or .xml")
                Exit Sub
            End If
            Fillboxes()
        Else
            Return
        End If
    End Sub
    Private Sub BtnShowAll_Click(sender As Object, e As EventArgs) Handles BtnShowAll.Click
        ShowAll()
    End Sub
    Private Sub ShowAll()
        CmbUnit.Text = ""
        CmbLesson.Text = ""
        CmbCustom.Text = ""
        CmbDifficulty.Text = ""
        ' The last grid row is skipped here, as in every filter loop.
        For i = 0 To DgvQnA.Rows.Count - 2
            DgvQnA.Rows(i).Visible = True
        Next
    End Sub
    ''' <summary>
    ''' Shows every row, then hides rows whose column 0 differs from CmbUnit.Text, ignoring case.
    ''' The other three combos play no part here.
    ''' </summary>
    Private Sub Apply()
        ShowAll()
        For i = 0 To DgvQnA.Rows.Count - 2
            If DgvQnA.Rows(i).Cells(0).Value <> CmbUnit.Text Then
                DgvQnA.Rows(i).Visible = False
            End If
        Next
    End Sub


    ' combo events
    Private Sub RePopulateCmbUnit()
        ' Lists each distinct column 0 value among visible rows, so the choices narrow to what the
        ' other filters leave. Items.Contains compares by object equality and is case-sensitive,
        ' so "Unit 1" and "unit 1" are both listed even though the filter treats them alike.
        CmbUnit.Items.Clear()
        For u = 0 To DgvQnA.Rows.Count - 2

            If DgvQnA.Rows(u).Visible Then

                If CmbUnit.Items.Contains(DgvQnA.Rows(u).Cells(0).Value) Then Continue For
                CmbUnit.Items.Add(DgvQnA.Rows(u).Cells(0).Value)
            End If
        Next
    End Sub
    Private Sub RePopulateCmbLesson()
        ' Same as RePopulateCmbUnit, for column 1.
        CmbLesson.Items.Clear()
        For u = 0 To DgvQnA.Rows.Count - 2

            If DgvQnA.Rows(u).Visible Then

                If CmbLesson.Items.Contains(DgvQnA.Rows(u).Cells(1).Value) Then Continue For
                CmbLesson.Items.Add(DgvQnA.Rows(u).Cells(1).Value)
            End If
        Next
    End Sub
    Private Sub RePopulateCmbCustom()
        ' Same as RePopulateCmbUnit, for column 2.
        CmbCustom.Items.Clear()
        For u = 0 To DgvQnA.Rows.Count - 2

            If DgvQnA.Rows(u).Visible Then

                If CmbCustom.Items.Contains(DgvQnA.Rows(u).Cells(2).Value) Then Continue For
                CmbCustom.Items.Add(DgvQnA.Rows(u).Cells(2).Value)
            End If
        Next
    End Sub
    Private Sub RePopulateCmbDiffuculty()
        ' Same as RePopulateCmbUnit, for column 3.
        CmbDifficulty.Items.Clear()
        For u = 0 To DgvQnA.Rows.Count - 2

            If DgvQnA.Rows(u).Visible Then

                If CmbDifficulty.Items.Contains(DgvQnA.Rows(u).Cells(3).Value) Then Continue For
                CmbDifficulty.Items.Add(DgvQnA.Rows(u).Cells(3).Value)
            End If
        Next
    End Sub
    Private Sub ComboChanges()

        ' A row is shown only when every combo is empty or equals that row's cell, ignoring case:
        ' CmbUnit checks column 0, CmbLesson column 1, CmbCustom column 2 and CmbDifficulty column
        ' 3. Example: CmbUnit "2" and CmbDifficulty "hard", with the others empty, shows rows with
        ' unit "2" and difficulty "Hard", whatever their lesson.
        For i = 0 To DgvQnA.Rows.Count - 2

            If (CmbUnit.Text = "" Or CmbUnit.Text = DgvQnA.Rows(i).Cells(0).Value) And (CmbLesson.Text = "" Or CmbLesson.Text = DgvQnA.Rows(i).Cells(1).Value) And
                (CmbCustom.Text = "" Or CmbCustom.Text = DgvQnA.Rows(i).Cells(2).Value) And (CmbDifficulty.Text = "" Or CmbDifficulty.Text = DgvQnA.Rows(i).Cells(3).Value) Then

                DgvQnA.Rows(i).Visible = True
            Else
                DgvQnA.Rows(i).Visible = False

            End If
        Next

    End Sub
    ''' <summary>
    ''' Clicking a combo rebuilds its list from the rows now visible. Choosing an entry reapplies
    ''' all four filters.
    ''' </summary>
    Private Sub CmbUnit_Click(sender As Object, e As EventArgs) Handles CmbUnit.Click
        RePopulateCmbUnit()
    End Sub
    Private Sub CmbUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbUnit.SelectedIndexChanged
        ComboChanges()
    End Sub
    Private Sub CmbLesson_Click(sender As Object, e As EventArgs) Handles CmbLesson.Click
        RePopulateCmbLesson()
    End Sub
    Private Sub CmbLesson_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLesson.SelectedIndexChanged
        ComboChanges()
    End Sub
    Private Sub CmbCustom_Click(sender As Object, e As EventArgs) Handles CmbCustom.Click
        RePopulateCmbCustom()
    End Sub
    Private Sub CmbCustom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbCustom.SelectedIndexChanged
        ComboChanges()
    End Sub
    Private Sub CmbDifficulty_Click(sender As Object, e As EventArgs) Handles CmbDifficulty.Click
        RePopulateCmbDiffuculty()
    End Sub
    Private Sub CmbDifficulty_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbDifficulty.SelectedIndexChanged
        ComboChanges()
    End Sub
    Public Sub SelectCourseFilesFolder()
        Dim FolderIn As New FolderBrowserDialog()
        ' The value "lesson folder" in item 33 means no folder has been chosen, so the dialog
        ' starts in Documents. The result is stored as a full path even on cancel, when
        ' SelectedPath still holds the start folder.
        If main.DtClassesStr.Rows(main.SelectedClass).Item(33) <> "lesson folder" Then
            FolderIn.SelectedPath = main.DtClassesStr.Rows(main.SelectedClass).Item(33)
        Else
            FolderIn.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        End If
        FolderIn.ShowDialog()
        main.DtClassesStr.Rows(main.SelectedClass).Item(33) = FolderIn.SelectedPath

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        main.QnAOpen = 0
        Close()
    End Sub

    Private Sub BtnDeleteChecked_Click(sender As Object, e As EventArgs) Handles BtnDeleteChecked.Click
        ' Walks backwards so removing a row does not shift the rows still to be checked. Hidden
        ' rows are included, so checked rows outside the current filter are removed too.
        For v As Integer = DgvQnA.Rows.Count - 2 To 0 Step -1
            If DgvQnA.Rows.Item(v).Cells(7).Value = True Then
                DgvQnA.Rows.Remove(DgvQnA.Rows.Item(v))
            End If
        Next
    End Sub

    Private Sub PicBrowseAdd_Click(sender As Object, e As EventArgs) Handles PicBrowseAdd.Click
        SelectAddedFile()
    End Sub

    Private Sub BtnCheckAll_Click(sender As Object, e As EventArgs) Handles BtnCheckAll.Click
        counter = 0
        ' Only visible rows are checked, so the current filter decides which rows a later delete
        ' or SaveSelected picks up.
        For v As Integer = 0 To DgvQnA.Rows.Count - 2
            If DgvQnA.Rows.Item(v).Visible Then
                DgvQnA.Rows.Item(v).Cells(7).Value = True
                counter += 1
            End If
        Next
        counter = 0
    End Sub

    Private Sub BtnUncheckAll_Click(sender As Object, e As EventArgs) Handles BtnUncheckAll.Click
        ' Only visible rows are cleared, so checks on hidden rows remain.
        For v As Integer = 0 To DgvQnA.Rows.Count - 2
            If DgvQnA.Rows.Item(v).Visible Then
                DgvQnA(7, v).Value = False
            End If
        Next
    End Sub
    Private Sub Renumber()
        ' Numbers follow grid order across hidden rows too. For example, with three rows and the
        ' second hidden, column 6 reads 1, 2, 3.
        For v As Integer = 0 To DgvQnA.Rows.Count - 2
            DgvQnA.Rows.Item(v).Cells(6).Value = v + 1
        Next
    End Sub
    Private Sub BtnRenumber_Click(sender As Object, e As EventArgs) Handles BtnRenumber.Click
        Renumber()
    End Sub

    Private Sub BtnReplace_Click(sender As Object, e As EventArgs) Handles BtnReplace.Click
        ' Overwrites a column of every visible row with TxtRepAll: each checked radio button's
        ' column is written. An empty text box blanks those cells.
        For v As Integer = 0 To DgvQnA.Rows.Count - 2
            If DgvQnA.Rows.Item(v).Visible Then
                If RbUnit.Checked Then
                    DgvQnA.Rows.Item(v).Cells(0).Value = TxtRepAll.Text
                End If
                If RbLesson.Checked Then
                    DgvQnA.Rows.Item(v).Cells(1).Value = TxtRepAll.Text
                End If
                If RbCustom.Checked Then
                    DgvQnA.Rows.Item(v).Cells(2).Value = TxtRepAll.Text
                End If
                If RbDifficulty.Checked Then
                    DgvQnA.Rows.Item(v).Cells(3).Value = TxtRepAll.Text
                End If

            End If
        Next

    End Sub

    Private Sub BtnSaveQnA_Click(sender As Object, e As EventArgs) Handles BtnSaveQnA.Click
        ' The local replace hides the public field of the same name. Choosing Cancel leaves the
        ' grid and the file untouched.
        Dim replace As Integer = MsgBox("If you edited any items or deleted any rows," & vbNewLine & " these changes will be permanent.", MsgBoxStyle.OkCancel)
        If replace = MsgBoxResult.Ok Then
            SaveXML()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub BtnSaveSelected_Click(sender As Object, e As EventArgs) Handles BtnSaveSelected.Click
        SaveSelected()
    End Sub
    Public Sub SaveXML()
        ' The value "\courses\" in item 33 is replaced by a folder named after item 1, created
        ' under main.CD if missing. For example, item 1 "Bio" gives "\courses\Bio".
        If main.DtClassesStr.Rows(main.SelectedClass).Item(33) = "\courses\" Then
            If Not System.IO.Directory.Exists(main.CD & "\courses\" + main.DtClassesStr.Rows(main.SelectedClass).Item(1)) Then
                System.IO.Directory.CreateDirectory(main.CD & "\courses\" + main.DtClassesStr.Rows(main.SelectedClass).Item(1))
            End If
            main.DtClassesStr.Rows(main.SelectedClass).Item(33) = "\courses\" + main.DtClassesStr.Rows(main.SelectedClass).Item(1)
        End If

        ' The placeholder file name becomes item 33, a backslash, item 1 and ".xml", e.g.
        ' "\courses\Bio\Bio.xml".
        If main.DtClassesStr.Rows(main.SelectedClass).Item(6) = "firstflash.xml" Then
            main.DtClassesStr.Rows(main.SelectedClass).Item(6) = main.DtClassesStr.Rows(main.SelectedClass).Item(33) + "\" + main.DtClassesStr.Rows(main.SelectedClass).Item(1) + ".xml"
        End If
        Setfile = main.CD + main.DtClassesStr.Rows(main.SelectedClass).Item(6)
        ' Both tables are rebuilt from the grid, hidden rows included, so the saved file and
        ' main.DtQnACourse hold the grid's rows minus duplicates.
        main.DtQnACourse.Clear()
        main.DtQnA.Clear()
        Dim AddItem As String = "no"
        Dim Skipped As Integer = 0
        Dim added As Integer = 0

        For cbl = 0 To DgvQnA.Rows.Count - 2

            ' A grid row is a duplicate when a row already kept matches it in columns 4 and 5 and
            ' then in columns 0 to 3, compared without case. Only the first occurrence is saved.
            ' For example, two rows that differ only by "Hard" and "hard" in column 3 save as one.
            For Ck = 0 To main.DtQnACourse.Rows.Count - 1
                If main.DtQnACourse.Rows(Ck).Item(4) = DgvQnA.Rows(cbl).Cells(4).Value And main.DtQnACourse.Rows(Ck).Item(5) = DgvQnA.Rows(cbl).Cells(5).Value Then
                    If main.DtQnACourse.Rows(Ck).Item(0) = DgvQnA.Rows(cbl).Cells(0).Value And main.DtQnACourse.Rows(Ck).Item(1) = DgvQnA.Rows(cbl).Cells(1).Value And main.DtQnACourse.Rows(Ck).Item(2) = DgvQnA.Rows(cbl).Cells(2).Value And main.DtQnACourse.Rows(Ck).Item(3) = DgvQnA.Rows(cbl).Cells(3).Value Then
                        AddItem = "yes"
                        Skipped += 1
                    End If

                End If
            Next
            If AddItem = "no" Then
                ' Column 6 carries the grid's current numbers, so gaps left by deletions are saved
                ' unless Renumber ran first.
                main.DtQnACourse.Rows.Add({DgvQnA.Rows(cbl).Cells(0).Value, DgvQnA.Rows(cbl).Cells(1).Value, DgvQnA.Rows(cbl).Cells(2).Value, DgvQnA.Rows(cbl).Cells(3).Value, DgvQnA.Rows(cbl).Cells(4).Value, DgvQnA.Rows(cbl).Cells(5).Value, DgvQnA.Rows(cbl).Cells(6).Value})
                main.DtQnA.Rows.Add({DgvQnA.Rows(cbl).Cells(0).Value, DgvQnA.Rows(cbl).Cells(1).Value, DgvQnA.Rows(cbl).Cells(2).Value, DgvQnA.Rows(cbl).Cells(3).Value, DgvQnA.Rows(cbl).Cells(4).Value, DgvQnA.Rows(cbl).Cells(5).Value, DgvQnA.Rows(cbl).Cells(6).Value})
                added += 1
            Else
                ' Resets the flag for the next grid row.
                AddItem = "no"
            End If

        Next


        ' The old file is deleted first so WriteXml creates it afresh.
        If File.Exists(main.CD + main.DtClassesStr.Rows(main.SelectedClass).Item(6)) Then
            File.Delete(main.CD + main.DtClassesStr.Rows(main.SelectedClass).Item(6))
        End If
        main.DtQnA.WriteXml(main.CD + main.DtClassesStr.Rows(main.SelectedClass).Item(6))

    End Sub

    Public Sub SelectCurrentFolder()
        Dim DialogBox As New FolderBrowserDialog()
        ' The value "CourseDirectory" in item 8 means no folder has been chosen. As in
        ' SelectCourseFilesFolder, the result is stored as a full path even on cancel.
        If main.DtClassesStr.Rows(main.SelectedClass).Item(8) <> "CourseDirectory" Then
            DialogBox.SelectedPath = main.DtClassesStr.Rows(main.SelectedClass).Item(8)
        Else
            DialogBox.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        End If
        DialogBox.ShowDialog()
        main.DtClassesStr.Rows(main.SelectedClass).Item(8) = DialogBox.SelectedPath

    End Sub
    Private Sub SaveSelected()
        Dim NumChecked As Integer = 0
        ' Counts checked rows across the whole grid, hidden ones included. When none are checked,
        ' a message is shown and no dialog opens.
        For s As Integer = 0 To DgvQnA.Rows.Count - 2
            If DgvQnA.Rows.Item(s).Cells(7).Value = True Then
                NumChecked += 1
            End If
        Next
        If NumChecked > 0 Then
            Dim sdg As New SaveFileDialog
            ' Item 10 is treated as relative to main.CD here, without the leading-backslash test
            ' used by SelectAddedFile.
            sdg.InitialDirectory = main.CD + main.DtClassesStr.Rows(main.SelectedClass).Item(10)
            sdg.FileName = ""
            sdg.DefaultExt = "xml"
            sdg.Filter = "xml Files|*.xml"

            With sdg

                If .ShowDialog = DialogResult.OK And .FileName.Length > 0 Then
                    If My.Computer.FileSystem.FileExists(sdg.FileName) = True Then
                        ' FileExists is shown modally, and its answer is read from the public
                        ' replace field. A value of "no", in any case, cancels the save and clears
                        ' the field; any other value deletes the existing file before writing.
                        FileExists.ShowDialog()
                        If replace = "no" Then
                            replace = ""
                            Exit Sub
                        Else
                            My.Computer.FileSystem.DeleteFile(sdg.FileName)
                        End If
                    End If

                    ' Item 10 receives the saved file's path with main.CD removed, whereas
                    ' SelectAddedFile stores a folder there.
                    main.DtClassesStr.Rows(main.SelectedClass).Item(10) = sdg.FileName.Replace(main.CD, "")
                    main.IsFileOpen(sdg.FileName)
                    If main.thisFileInUse = "yes" Then
                        MsgBox("This file is in use in another program")

                    Else
                        ' main.DtQnA is reused as the output table, so after this save it holds
                        ' only the checked rows.
                        main.DtQnA.Clear()
                        For t = 0 To DgvQnA.Rows.Count - 2
                            If DgvQnA.Rows.Item(t).Cells(7).Value = True Then
                                main.DtQnA.Rows.Add({DgvQnA.Rows.Item(t).Cells(0).Value, DgvQnA.Rows.Item(t).Cells(1).Value, DgvQnA.Rows.Item(t).Cells(2).Value, DgvQnA.Rows.Item(t).Cells(3).Value, DgvQnA.Rows.Item(t).Cells(4).Value, DgvQnA.Rows.Item(t).Cells(5).Value, DgvQnA.Rows.Item(t).Cells(6).Value})
                            End If
                        Next
                        main.DtQnA.WriteXml(sdg.FileName)

                    End If
                End If
            End With
        Else
            MsgBox("There is nothing checked")
            Exit Sub
        End If


    End Sub

    Private Sub TmiCheck_Click(sender As Object, e As EventArgs) Handles TmiCheck.Click
        ' Checks column 7 of every row whose Selected flag is set. Rows with only some cells
        ' selected are left alone.
        For row As Integer = 0 To DgvQnA.Rows.Count - 1
            If DgvQnA.Rows(row).Selected = True Then
                DgvQnA.Rows(row).Cells(7).Value = True
            End If
        Next
    End Sub

    Private Sub TmiDelete_Click(sender As Object, e As EventArgs) Handles TmiDelete.Click
        DeleteSelected()
    End Sub

    Private Sub CmsSelected_Opening(sender As Object, e As CancelEventArgs) Handles CmsSelected.Opening
        ' The check item appears only when whole rows are selected. The delete item appears
        ' whenever any cell is selected.
        If DgvQnA.SelectedRows.Count > 0 Then
            TmiCheck.Visible = True
        Else
            TmiCheck.Visible = False
        End If

        If DgvQnA.SelectedCells.Count > 0 Then
            TmiDelete.Visible = True
        Else
            TmiDelete.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Blanks the selected cells in columns 0 to 6 rather than removing rows. It also clears column
    ''' 7 on every checked row in the grid, selected or not.
    ''' </summary>
    Private Sub DeleteSelected()
        For r As Integer = 0 To DgvQnA.Rows.Count - 1
            For c As Integer = 0 To 6
                If DgvQnA.Rows(r).Cells(c).Selected = True Then
                    DgvQnA.Rows(r).Cells(c).Value = ""
                End If
            Next
            If DgvQnA.Rows(r).Cells(7).Value = True Then
                DgvQnA.Rows(r).Cells(7).Value = False
            End If

        Next

    End Sub

    Private Sub SetBuilder_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The Delete key blanks selected cells, the same as the context menu's delete item.
        If e.KeyCode = Keys.Delete Then
            DeleteSelected()
        End If
    End Sub

End Class
