' Shows one class's exit-log table (main.DtExitLogs at main.SelectedClass) in a grid, saves grid
' edits back to that table, and exports the table as RTF or CSV. On load, FillBoxes drops rows
' with an empty first field and copies the rest into the grid, newest last row first, tagging each
' grid row with its table index. Save uses those tags to write every cell back by position, so
' grid columns must match table columns in order. Both exports read the table, not the grid, so
' unsaved grid edits reach a file only after Save has run.
Option Compare Text
Imports System.Text
Public Class ExitLog
    ''' <summary>
    ''' Holds the RTF text built by Export, reset at the start of each call.
    ''' </summary>
    Dim outputRTF As String = ""

    Private Sub ExitLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillBoxes()
        RelativeSizing()
        Dim Hei As Integer = DgvExitLog.ColumnHeadersHeight
        For i As Integer = 0 To DgvExitLog.Rows.Count - 1
            Hei += DgvExitLog.Rows(i).Height
        Next
        Dim Wid As Integer = 0
        For i As Integer = 0 To DgvExitLog.Columns.Count - 1
            Wid += DgvExitLog.Columns(i).Width
        Next
        Dim scroll As VScrollBar = DgvExitLog.Controls.OfType(Of VScrollBar).SingleOrDefault()
        If Hei > Me.ClientSize.Height * 0.8 Then
            Hei = Me.ClientSize.Height * 0.8
        End If
        ' The grid is as wide as its columns plus the scrollbar and a margin, and its height is a
        ' fixed share of the main form's height.
        DgvExitLog.Size = New Size(Wid + scroll.Width + 5, main.formh * 0.7)
        Me.Size = New Size(DgvExitLog.Width + scroll.Width + 5, main.formh * 0.8)

        ' Centres this form over the main form using the main form's stored position and size.
        Me.Location = New Point(main.formX + main.formw / 2 - Me.Width / 2, main.formy + main.formh / 2 - Me.Height / 2)

    End Sub

    Private Sub FillBoxes()
        ' Runs backwards so deleting a row does not shift the indices of rows not yet checked.
        For i As Integer = main.DtExitLogs(main.SelectedClass).Rows.Count - 1 To 0 Step -1
            If main.DtExitLogs(main.SelectedClass).Rows(i).Item(0) = "" Then
                main.DtExitLogs(main.SelectedClass).Rows(i).Delete()
            End If
        Next i
        DgvExitLog.Rows.Clear()
        ' Walking the table from its last row to its first puts the most recent entries at the top
        ' of the grid.
        For i As Integer = main.DtExitLogs(main.SelectedClass).Rows.Count - 1 To 0 Step -1
            DgvExitLog.Rows.Add(main.DtExitLogs(main.SelectedClass).Rows(i).Item(0), main.DtExitLogs(main.SelectedClass).Rows(i).Item(1), main.DtExitLogs(main.SelectedClass).Rows(i).Item(2), main.DtExitLogs(main.SelectedClass).Rows(i).Item(3), main.DtExitLogs(main.SelectedClass).Rows(i).Item(4), main.DtExitLogs(main.SelectedClass).Rows(i).Item(5), main.DtExitLogs(main.SelectedClass).Rows(i).Item(6))
            ' The grid row keeps its table row, which Save writes back to.
            DgvExitLog.Rows(DgvExitLog.Rows.Count - 1).Tag = i
        Next i
    End Sub
    Private Sub RelativeSizing()
        ' Every font size comes from column 12 of the selected class's row. For a value of 15, the
        ' header and menu get 9 and the rows get 8, because 7.5 is rounded to the even integer
        ' when stored as Integer.
        Dim Hdr As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim Wrw As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim Fixed As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.6
        Dim Menu As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2
        MnuExitLog.Font = New System.Drawing.Font("Microsoft Sans Serif", Fixed, System.Drawing.FontStyle.Bold)
        DgvExitLog.Location = New Point(0, MnuExitLog.Location.Y + MnuExitLog.Height)
        DgvExitLog.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", Hdr, System.Drawing.FontStyle.Bold)
        DgvExitLog.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter
        DgvExitLog.RowsDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", Wrw, System.Drawing.FontStyle.Regular)
        DgvExitLog.AlternatingRowsDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", Wrw, System.Drawing.FontStyle.Regular)

    End Sub
    Private Sub ClearAll()
        ' Button2 is No, so pressing Enter cancels rather than erasing the data.
        If MessageBox.Show("Are you sure you want to permanently clear this data?", "Clear all data", MessageBoxButtons.YesNoCancel,
        MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' Clears the table and the grid together so that no grid row keeps a Tag pointing at a
            ' table row that no longer exists.
            main.DtExitLogs(main.SelectedClass).Rows.Clear()
            DgvExitLog.Rows.Clear()
        End If
    End Sub
    Private Sub Save()
        For r As Integer = 0 To DgvExitLog.Rows.Count - 1
            For c As Integer = 0 To DgvExitLog.Columns.Count - 1
                ' Moving the current cell ends any edit in progress, so the value read next
                ' reflects what the user typed.
                DgvExitLog.CurrentCell = DgvExitLog(c, r)
                ' The Tag set in FillBoxes picks the table row, and column c of the grid is
                ' written to column c of that row.
                main.DtExitLogs(main.SelectedClass).Rows(DgvExitLog.Rows(r).Tag)(c) = DgvExitLog.Rows(r).Cells(c).Value
            Next c
        Next r
    End Sub
    Sub Export()
        ' Rows with an empty student name are dropped from the table before export, as on load.
        For i As Integer = main.DtExitLogs(main.SelectedClass).Rows.Count - 1 To 0 Step -1
            If main.DtExitLogs(main.SelectedClass).Rows(i).ItemArray(0) = "" Then
                main.DtExitLogs(main.SelectedClass).Rows(i).Delete()
            End If
        Next i
        Dim studentName, logDate, outTime, inTime, reasonText, infoText As String

        outputRTF = ""
        ' Opens an RTF document, and the closing brace is appended after the body.
        outputRTF = "{\rtf1\ansi"
        Dim HeadB As New StringBuilder
        ' Sets tab stops at 1, 2.5, 4 and 5 inches (1440 twips per inch), so the tab-separated
        ' fields line up as columns.
        HeadB.Append("\tx1440\tx3600\tx5760\tx7200")
        HeadB.Append(" \b Exit Log for " + main.DtClassesStr.Rows(main.SelectedClass).Item(1) + " \b0 ")
        HeadB.Append("\line \line \b Student" & vbTab & "Time Out" & vbTab & "Time In" & vbTab & "Reason" & vbTab & "Info \b0")
        ' Rows are written in table order, oldest first, which is the reverse of the grid.
        For i As Integer = 0 To main.DtExitLogs(main.SelectedClass).Rows.Count - 1 'each row
            studentName = main.DtExitLogs(main.SelectedClass).Rows(i).Item(0)
            logDate = main.DtExitLogs(main.SelectedClass).Rows(i).Item(1)
            outTime = main.DtExitLogs(main.SelectedClass).Rows(i).Item(2)
            inTime = main.DtExitLogs(main.SelectedClass).Rows(i).Item(3)
            reasonText = main.DtExitLogs(main.SelectedClass).Rows(i).Item(4)
            infoText = main.DtExitLogs(main.SelectedClass).Rows(i).Item(5)
            ' Only the student name is bold. \b0 switches bold off before the tab-separated times,
            ' reason and info.
            HeadB.Append("\line \b " + studentName + " \b0" & vbTab & outTime & vbTab & inTime & vbTab & reasonText & vbTab & infoText)
        Next i

        outputRTF &= HeadB.ToString
        outputRTF &= "}"
        RtbExport.Rtf = outputRTF.ToString
        ' Loads the RTF into the export box first, because SaveMyFile writes that box's contents
        ' to disk.
        SaveMyFile()
    End Sub
    Sub ExportCsv()
        For i As Integer = main.DtExitLogs(main.SelectedClass).Rows.Count - 1 To 0 Step -1
            If main.DtExitLogs(main.SelectedClass).Rows(i).ItemArray(0) = "" Then
                main.DtExitLogs(main.SelectedClass).Rows(i).Delete()
            End If
        Next i
        Dim outstring As String = ""
        Dim Default_Name As String = ""
        ' The default file name here has a space before "Exit Log", while SaveMyFile's has none.
        Default_Name = main.DtClassesStr.Rows(main.SelectedClass).Item(0) + " Exit Log"
        Dim saveFileDialog1 As New SaveFileDialog With {
            .InitialDirectory = main.CD & "\logfiles",
            .FileName = Default_Name,
            .DefaultExt = "csv"
        }
        ' And evaluates both sides, so the file-name length is read even when the dialog is
        ' cancelled.
        If saveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK And saveFileDialog1.FileName.Length > 0 Then
            Dim fName As String = saveFileDialog1.FileName
            Dim objReader As IO.StreamWriter
            main.IsFileOpen(fName)
            ' main.IsFileOpen is expected to set main.thisFileInUse, which is read straight
            ' afterwards.
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
            Else
                If My.Computer.FileSystem.FileExists(fName) Then
                    ' Deleting first means the append-mode writer below starts from an empty file.
                    My.Computer.FileSystem.DeleteFile(fName)
                End If
                objReader = My.Computer.FileSystem.OpenTextFileWriter(fName, True)
                ' The header line comes from the grid's column captions, joined by commas without
                ' a trailing comma.
                For i As Integer = 0 To DgvExitLog.Columns.Count - 1
                    If i = DgvExitLog.Columns.Count - 1 Then
                        outstring = outstring + DgvExitLog.Columns(i).HeaderText
                    Else
                        outstring = outstring + DgvExitLog.Columns(i).HeaderText + ","
                    End If
                Next
                objReader.WriteLine(outstring)
                outstring = ""
                ' Data rows come from the table, each field passed through AttendanceLog.CsvField,
                ' so the table's column order must match the grid headers.
                For i As Integer = 0 To main.DtExitLogs(main.SelectedClass).Rows.Count - 1
                    For j As Integer = 0 To main.DtExitLogs(main.SelectedClass).Columns.Count - 1
                        If j = main.DtExitLogs(main.SelectedClass).Columns.Count - 1 Then
                            outstring += AttendanceLog.CsvField(main.DtExitLogs(main.SelectedClass).Rows.Item(i).Item(j))
                        Else
                            outstring += AttendanceLog.CsvField(main.DtExitLogs(main.SelectedClass).Rows.Item(i).Item(j)) + ","
                        End If
                    Next
                    objReader.WriteLine(outstring)
                    outstring = ""
                Next
                objReader.Close()
            End If
        End If


    End Sub
    Public Sub SaveMyFile()
        Dim Default_Name As String = ""
        Default_Name = main.DtClassesStr.Rows(main.SelectedClass).Item(0) + "Exit Log"
        Dim saveFileDialog1 As New SaveFileDialog With {
            .InitialDirectory = main.CD & "\logfiles",
            .FileName = Default_Name,
            .DefaultExt = "rtf",
            .Filter = "RTF Files|*.rtf"
        }

        ' Cancelling the dialog leaves the RTF in the export box, and nothing is written.
        If saveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK And saveFileDialog1.FileName.Length > 0 Then
            main.IsFileOpen(saveFileDialog1.FileName)
            If main.thisFileInUse = "yes" Then
                MsgBox("This file is in use in another program")
            Else
                'invokes IsFileOpen to check for whether file is open elsewhere, aborts if it is 
                RtbExport.SaveFile(saveFileDialog1.FileName)
            End If
        End If


    End Sub
    Private Sub ExitLog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing the form by any route copies the grid back to the table.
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
        ' Closing also raises FormClosed, which runs Save again. The second pass writes the same
        ' values.
        Save()
        Me.Close()
    End Sub
End Class
