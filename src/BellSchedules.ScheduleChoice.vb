' Reacts to a schedule pick by calling ValidateTimes, storing the new index in the selected
' class's row, then calling FillBoxes.
Option Compare Text
Option Explicit On
Imports System.Data.OleDb
Partial Public Class BellSchedules
    Inherits System.Windows.Forms.Form

    Private Sub CbSchedules_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSchedules.SelectedIndexChanged
        If loaded = "yes" Then
            ValidateTimes()
            z = cbSchedules.SelectedIndex
            ' Column 36 of the selected class's row holds the chosen schedule index.
            My.Forms.main.DtClassesInt.Rows(My.Forms.main.SelectedClass)(36) = z
            FillBoxes()
        End If
    End Sub
End Class
