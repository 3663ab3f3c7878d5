' Shows the selected class's attendance log table from main in a grid, writes grid edits back to
' that table, and exports the table as RTF or CSV. Load fills the grid, tagging each row with its
' table row index, then sizes fonts and the window from the class's base size value and sorts by
' date. Save uses those tags to copy cells back, so rows still map to the right table rows after
' any sort. Both exports read main's table rather than the grid, and check through main.IsFileOpen
' that the chosen file is not in use; Option Compare Text makes the "yes" test on that result
' ignore case.
Option Compare Text

Public Class AttendanceLog

    ''' <summary>
    ''' Holds the RTF text built by Export; it is reset at the start of each export.
    ''' </summary>
    Dim outputRTF As String = ""

    Private Sub AttendanceLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillBoxes()
        RelativeSizing()

        ' adjust size of datagridview to fit data
        Dim vs = DgvAttendanceLog.Controls.OfType(Of VScrollBar)().SingleOrDefault()
        ' Column 12 of the class row is the base size used throughout; a base of 20 gives the date
        ' column a width of 80.
        DgvAttendanceLog.Columns(1).Width = main.DtClassesInt.Rows(main.SelectedClass)(12) * 4
        ' Total width of the row headers, the three columns and the vertical scrollbar, so the
        ' scrollbar does not cover the last column.
        Dim logy As Integer = DgvAttendanceLog.RowHeadersWidth + DgvAttendanceLog.Columns(0).Width + DgvAttendanceLog.Columns(1).Width + DgvAttendanceLog.Columns(2).Width + vs.Width
        Dim logch As Integer = DgvAttendanceLog.ColumnHeadersHeight
        For i As Integer = 0 To DgvAttendanceLog.Rows.Count - 1
            logch += DgvAttendanceLog.Rows(i).Height
        Next
        If logch > (Me.ClientSize.Height * 0.8) Then logch = Me.ClientSize.Height * 0.8
        ' The grid gets an extra fifth of the base size in width beyond logy, and its height is
        ' fixed at 70 percent of main's form height.
        DgvAttendanceLog.Size = New Size(logy + main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.2, main.formh * 0.7)
        Me.Size = New Size(DgvAttendanceLog.Width + vs.Width + 5, main.formh * 0.8)
        ' Centres this form over main's form; with formX 100, formw 800 and a width of 400, the
        ' left edge is 100 + 400 - 200 = 300.
        Me.Location = New Point(main.formX + (main.formw / 2) - (Me.Width / 2), main.formy + (main.formh / 2) - (Me.Height / 2))
        ' Column 1 holds DateTime values, so this sort is chronological, newest first.
        DgvAttendanceLog.Sort(DgvAttendanceLog.Columns(1), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub SortDatesDescendingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SortDatesDescendingToolStripMenuItem.Click

    End Sub
    Private Sub FillBoxes()
        Dim mydate As Date
        Dim dtg As DateTime

        ' Clearing first keeps a repeated fill from duplicating rows.
        DgvAttendanceLog.Rows.Clear()
        For i = 0 To main.DtAttendanceLogs(main.SelectedClass).Rows.Count - 1

            ' Converting the stored value means the grid sorts and shows it as a date rather than
            ' as text.
            mydate = Convert.ToDateTime(main.DtAttendanceLogs(main.SelectedClass).Rows(i)(1))

            dtg = mydate

            DgvAttendanceLog.Rows.Add(New Object() {main.DtAttendanceLogs(main.SelectedClass).Rows(i)(0), (dtg), main.DtAttendanceLogs(main.SelectedClass).Rows(i)(2)})
            ' The grid row keeps its table row, which Save writes back to whatever the sort.
            DgvAttendanceLog.Rows(DgvAttendanceLog.Rows.Count - 1).Tag = i

        Next

    End Sub
    Private Sub RelativeSizing()

        ' Assigning the Double product to an Integer rounds to even, so a base of 25 gives f2 = 12
        ' (from 12.5) and f1 = f3 = 15.
        Dim f1 As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim f2 As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5
        Dim f3 As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim f4 As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.2

        MnuAttendanceLog.Font = New Font("Microsoft Sans Serif", f3, FontStyle.Bold)
        ' Places the grid directly below the menu, whose height depends on the font just set.
        DgvAttendanceLog.Location = New Point(0, MnuAttendanceLog.Location.Y + MnuAttendanceLog.Height)

        DgvAttendanceLog.ColumnHeadersDefaultCellStyle.Font = New Font("Microsoft Sans Serif", f1, FontStyle.Bold)
        DgvAttendanceLog.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter

        DgvAttendanceLog.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", f2, FontStyle.Regular)

        DgvAttendanceLog.AlternatingRowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", f2, FontStyle.Regular)

        DgvAttendanceLog.RowHeadersWidth = main.DtClassesInt.Rows(main.SelectedClass)(12)

    End Sub
    Private Sub ClearAll()

        ' Button2 (No) is the default, so pressing Enter does not clear anything.
        Dim ans As DialogResult = MessageBox.Show("Are you sure you want to permanently clear this data?", _
                                                  "Clear all data", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2)
        If ans = DialogResult.Yes Then

            ' Clearing the table and the grid together leaves Save with no rows to write back.
            main.DtAttendanceLogs(main.SelectedClass).Rows.Clear()
            DgvAttendanceLog.Rows.Clear()

        End If

    End Sub
    Private Sub Save()

        'add events to dt
        For i As Integer = 0 To DgvAttendanceLog.Rows.Count - 1
            For c As Integer = 0 To DgvAttendanceLog.Columns.Count - 1
                ' Moving the current cell through every cell ends any edit in progress, so the
                ' value read next includes it.
                DgvAttendanceLog.CurrentCell = DgvAttendanceLog(c, i)
                ' Tag is the table row index set in FillBoxes, and grid column c is written to
                ' table column c, so the grid and table columns must stay in the same order.
                main.DtAttendanceLogs(main.SelectedClass).Rows(DgvAttendanceLog.Rows(i).Tag)(c) = DgvAttendanceLog.Rows(i).Cells(c).Value
            Next
        Next

    End Sub
    Public Sub Export()
        outputRTF = ""
        outputRTF = "{\rtf1\ansi"

        Dim min As String = ""
        Dim mout As String = ""
        Dim room As String = ""

        Dim sb As New System.Text.StringBuilder()
        ' RTF tab stops in twips at 1, 2.5, 4 and 5 inches; the tab characters below line up on
        ' them.
        sb.Append("\tx1440\tx3600\tx5760\tx7200")

        sb.Append(" \b Attendance Log for " + main.DtClassesStr.Rows(main.SelectedClass)(1) + " \b0 ")
        sb.Append("\line \line \b Student" + vbTab + "Time Out" + vbTab + "Time In" + vbTab + "Reason" + vbTab + "Info \b0")

        For i As Integer = 0 To main.DtAttendanceLogs(main.SelectedClass).Rows.Count - 1
            min = main.DtAttendanceLogs(main.SelectedClass).Rows(i)(0)
            mout = main.DtAttendanceLogs(main.SelectedClass).Rows(i)(1)
            room = main.DtAttendanceLogs(main.SelectedClass).Rows(i)(2)

            ' Each entry goes on a new line, with the first value in bold and the next two
            ' separated by tabs.
            sb.Append("\line \b " + min + " \b0" + vbTab + mout + vbTab + room)
        Next

        outputRTF += sb.ToString()

        outputRTF += "}"

        ' Setting Rtf parses the built text into the control; SaveMyFile then saves that control's
        ' content, so this order is needed.
        RtbExport.Rtf = outputRTF.ToString
        SaveMyFile()

    End Sub
    Public Sub ExportCsv()

        Dim ts As System.IO.StreamWriter

        Dim rowstring As String = ""

        Dim myfile As String = main.DtClassesStr.Rows(main.SelectedClass)(0) + " Attendance Log"

        Dim sv As New SaveFileDialog With {
            .InitialDirectory = main.CD & "\logfiles",
            .FileName = myfile,
            .DefaultExt = "csv"
        }

        If sv.ShowDialog = Windows.Forms.DialogResult.OK And sv.FileName.Length > 0 Then
            Dim fil As String = sv.FileName
            main.IsFileOpen(fil)
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
            Else

                ' Deleting first means the append-mode writer below starts an empty file instead
                ' of adding to an old one.
                If My.Computer.FileSystem.FileExists(fil) Then

                    My.Computer.FileSystem.DeleteFile(fil)

                End If

                ts = My.Computer.FileSystem.OpenTextFileWriter(fil, True)

                'column headers
                For i As Integer = 0 To DgvAttendanceLog.Columns.Count - 1
                    If i = DgvAttendanceLog.Columns.Count - 1 Then
                        rowstring += DgvAttendanceLog.Columns(i).HeaderText
                    Else
                        rowstring += DgvAttendanceLog.Columns(i).HeaderText + ","
                    End If
                Next
                ts.WriteLine(rowstring)
                rowstring = ""
                For i As Integer = 0 To main.DtAttendanceLogs(main.SelectedClass).Rows.Count - 1

                    For c As Integer = 0 To main.DtAttendanceLogs(main.SelectedClass).Columns.Count - 1
                        If c = main.DtAttendanceLogs(main.SelectedClass).Columns.Count - 1 Then
                            rowstring += CsvField(main.DtAttendanceLogs(main.SelectedClass).Rows(i)(c))
                        Else
                            rowstring += CsvField(main.DtAttendanceLogs(main.SelectedClass).Rows(i)(c)) + ","
                        End If
                    Next

                    ts.WriteLine(rowstring)
                    rowstring = ""

                Next

                ts.Close()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Quotes a field only when it holds a comma, quote, CR or LF, doubling any inner quotes: a,"b"
    ''' becomes "a,""b""". DBNull becomes an empty field.
    ''' </summary>
    Friend Shared Function CsvField(value As Object) As String
        Dim s As String = If(IsDBNull(value), "", CStr(value))
        If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

    Sub SaveMyFile()

        Dim myfile As String = main.DtClassesStr.Rows(main.SelectedClass)(0) + "Attendance Log"

        Dim sv As New SaveFileDialog With {
            .InitialDirectory = main.CD & "\logfiles",
            .FileName = myfile,
            .DefaultExt = "rtf",
            .Filter = "RTF Files|*.rtf"
        }

        If sv.ShowDialog = Windows.Forms.DialogResult.OK And sv.FileName.Length > 0 Then

            main.IsFileOpen(sv.FileName)
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
            Else

                ' Writes the RTF that Export just loaded into RtbExport.
                RtbExport.SaveFile(sv.FileName)

            End If

        End If

    End Sub

    Private Sub AttendanceLog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing by any route copies grid edits into the table; after Save and Close, this runs
        ' Save a second time and rewrites the same values.
        Save()

    End Sub
    Private Sub TmiExportRtf_Click(sender As Object, e As EventArgs) Handles TmiExportRtf.Click
        Export()

    End Sub

    Private Sub TmiExportCSV_Click(sender As Object, e As EventArgs) Handles TmiExportCSV.Click

        ExportCsv()

    End Sub
    Private Sub TmiClearAll_Click(sender As Object, e As EventArgs) Handles TmiClearAll.Click
        ClearAll()

    End Sub

    Private Sub TmiSave_Click(sender As Object, e As EventArgs) Handles TmiSave.Click
        Save()

    End Sub

    Private Sub TmiSaveClose_Click(sender As Object, e As EventArgs) Handles TmiSaveClose.Click
        Save()
        Me.Close()

    End Sub

End Class
