' Lets the user edit the birthday and a check flag of each occupied student slot in the selected
' class, then writes the edits back to the tables that main holds. On load the form is centred
' over main's window and FillDgv copies the students into the grid. RelativeSizing then scales the
' buttons, fonts and grid from the class's item 12, and the form finally sizes itself around the
' grid. Save checks every row with WrongDate before writing anything, and Ok closes the form only
' when no correction was needed. Option Compare Text makes the "empty" and "√" comparisons ignore
' case.
Option Compare Text

Public Class EnterBirthdays
    Public Property StandardTab As Boolean

    Dim slash As String
    Dim slashed As String
    Dim unslash As String
    Dim correctionNeeded As String

    Private Sub EnterBirthdays_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The margin is 40% of item 12, rounded to an Integer, so 30 gives 12 pixels.
        Dim d4p As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4
        Location = New Point(main.formX + main.formw / 2 - Width / 2, main.formy + main.formh / 2 - Height / 2)
        FillDgv()
        RelativeSizing()
        ' This runs after RelativeSizing so the grid's final size is known, and it leaves one
        ' margin past the grid's right and bottom edges.
        Size = New Size(dgvEnterBDays.Location.X + dgvEnterBDays.Width + d4p, dgvEnterBDays.Location.Y + dgvEnterBDays.Height + d4p)
    End Sub

    Public Sub FillDgv()
        dgvEnterBDays.Rows.Clear()
        ' Item 27 is the number of slots to scan. Column 2 keeps the slot index c, so Save can
        ' find the right table row even where skipped "empty" slots leave gaps.
        For c As Integer = 0 To main.DtClassesInt.Rows(main.SelectedClass).Item(27) - 1
            If main.DtStudStr(main.SelectedClass).Rows(c).Item(1) <> "empty" Then
                slash = main.DtStudStr(main.SelectedClass).Rows(c).Item(4)
                ' Dates are stored with "." and shown with "/", so "03.14" appears as "03/14".
                slashed = slash.Replace(".", "/")
                If main.DtStudStr(main.SelectedClass).Rows(c).Item(3) = "√" Then
                    dgvEnterBDays.Rows.Add(New String() {main.DtStudStr(main.SelectedClass).Rows(c).Item(1), slashed, c, True})
                Else
                    dgvEnterBDays.Rows.Add(New String() {main.DtStudStr(main.SelectedClass).Rows(c).Item(1), slashed, c, False})
                End If
            End If
        Next
    End Sub

    Private Sub RelativeSizing()
        ' With item 12 = 30, d5p is 15, so each button is 105 by 45 and the buttons sit 12 pixels
        ' apart.
        Dim d5p As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim d4p As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.4

        BtnCancel.Font = New Font("Microsoft Sans Serif", d5p, FontStyle.Bold)
        BtnCancel.Location = New Point(d4p, d4p)
        BtnCancel.Size = New Size(d5p * 7, d5p * 3)
        BtnSave.Font = New Font("Microsoft Sans Serif", d5p, FontStyle.Bold)
        BtnSave.Location = New Point(BtnCancel.Location.X + BtnCancel.Width + d4p, BtnCancel.Location.Y)
        BtnSave.Size = BtnCancel.Size
        BtnOk.Font = New Font("Microsoft Sans Serif", d5p, FontStyle.Bold)
        BtnOk.Location = New Point(BtnSave.Location.X + BtnSave.Width + d4p, BtnCancel.Location.Y)
        BtnOk.Size = BtnCancel.Size

        dgvEnterBDays.Location = New Point(d4p, BtnCancel.Location.Y + BtnCancel.Height + d4p)
        Dim Cp5 As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim rowsPix As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        dgvEnterBDays.ColumnHeadersDefaultCellStyle.Font = New Font("Microsoft Sans Serif", Cp5, FontStyle.Bold)
        dgvEnterBDays.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", rowsPix, FontStyle.Regular)
        ' The grid height is the header height plus every row height, capped at 75% of main's
        ' height.
        Dim dgvVHeight As Integer = dgvEnterBDays.ColumnHeadersHeight
        For n = 0 To dgvEnterBDays.Rows.Count - 1
            dgvVHeight += dgvEnterBDays.Rows(n).Height
        Next
        ' Column 2, the hidden slot index, is left out of the width.
        Dim dgvgwidth = dgvEnterBDays.Columns(0).Width + dgvEnterBDays.Columns(1).Width + dgvEnterBDays.Columns(3).Width + 10
        If dgvVHeight > main.formh * 0.75 Then
            dgvVHeight = main.formh * 0.75
        End If
        dgvEnterBDays.Size = New Size(dgvgwidth + d4p, dgvVHeight + d4p)

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Cancel never calls Save, so grid edits are dropped, but tables already written by the
        ' Save button keep their changes.
        main.BDOpen = 0
        Close()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Save()
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Save()
        ' Save sets this to "yes" when a date fails, and then the class is not saved and the form
        ' stays open.
        If correctionNeeded = "no" Then
            main.DisplayBottomStuff()
            main.SaveClass()
            main.BDOpen = 0
            If main.fullFlash = "no" And main.warmupsOn = "no" And main.TextAreaOn = "no" Then
                main.PictureSetter()
            End If
            Close()
        End If
    End Sub

    ''' <summary>
    ''' The birthday rule (the student profile uses it too): mm/dd, 99 for none. A date that breaks
    ''' it is told to the user and gives True.
    ''' </summary>
    Public Shared Function WrongDate(slashed As String, name As String) As Boolean
        ' "3/14" becomes "3.14", which is numeric but has length 4, so it gets the format message.
        ' "13/01" fails the range test.
        Dim dotted As String = slashed.Replace("/", ".")
        If IsNumeric(dotted) Then
            If dotted.Length = 5 And dotted(2) = "." Then
                Dim month As String = dotted(0) & dotted(1)
                Dim day As String = dotted(3) & dotted(4)
                Dim monthInt As Int16 = Convert.ToInt16(month)
                Dim dayInt As Int16 = Convert.ToInt16(day)
                ' And binds tighter than Or, so month 99 passes with any day, for example "99/45".
                ' The day is checked only against 1–31, so "02/30" passes.
                If monthInt < 13 And monthInt > 0 And dayInt < 32 And dayInt > 0 Or monthInt = 99 Then
                Else
                    MsgBox("Enter a valid date for " & name)
                    Return True
                End If
            Else
                MsgBox("Please use correct date format")
                Return True
            End If
        Else
            MsgBox("Please use correct date format")
            Return True
        End If
        Return False
    End Function

    Private Sub Save()
        ' When item 11 is not above zero, nothing is checked or written.
        If main.DtClassesInt.Rows(main.SelectedClass).Item(11) > 0 Then
            correctionNeeded = "no"
            ' All rows are checked before any write, so one bad date leaves every table row
            ' unchanged.
            For r = 0 To dgvEnterBDays.Rows.Count - 1
                If WrongDate(dgvEnterBDays.Rows(r).Cells(1).Value, dgvEnterBDays.Rows(r).Cells(0).Value) Then
                    correctionNeeded = "yes"
                    Exit Sub
                End If
            Next

            ' For each slot s, the grid row whose column 2 equals s is looked up. Slots with no
            ' grid row keep their stored values.
            For s As Integer = 0 To main.DtClassesInt.Rows(main.SelectedClass).Item(27) - 1
                For sr = 0 To dgvEnterBDays.Rows.Count - 1
                    If dgvEnterBDays.Rows(sr).Cells(2).Value = s Then
                        unslash = dgvEnterBDays.Rows(sr).Cells(1).Value
                        If unslash.Contains("\") Then
                            unslash = unslash.Replace("\", ".")
                            main.DtStudStr(main.SelectedClass).Rows(s).Item(4) = unslash
                        End If
                        If unslash.Contains("/") Then
                            unslash = unslash.Replace("/", ".")
                            main.DtStudStr(main.SelectedClass).Rows(s).Item(4) = unslash
                        End If
                        ' A date typed with the stored "." needs no replacing, but is written too.
                        main.DtStudStr(main.SelectedClass).Rows(s).Item(4) = unslash
                        ' The flag is stored as "√" or an empty string, the same values FillDgv
                        ' reads back.
                        If dgvEnterBDays.Rows(sr).Cells(3).Value = True Then
                            main.DtStudStr(main.SelectedClass).Rows(s).Item(3) = "√"
                        Else
                            main.DtStudStr(main.SelectedClass).Rows(s).Item(3) = ""
                        End If
                        ' Setting sr to the row count ends the inner search once the match is
                        ' written.
                        sr = dgvEnterBDays.Rows.Count
                    End If
                Next
            Next

        End If
    End Sub

End Class
