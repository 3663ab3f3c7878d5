Option Compare Text
Imports System.Environment

Public Class ClassNormsRTF

    Private Sub ClassNormsRTF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Column 17 of the selected class row holds the file name, which is joined to main.CD
        ' below.
        Dim sFile As String = CStr(main.DtClassesStr.Rows(main.SelectedClass).ItemArray(17))
        main.IsFileOpen(main.CD & sFile)
        ' IsFileOpen reports via thisFileInUse; Option Compare Text makes the "yes" check
        ' case-insensitive.
        If main.thisFileInUse = "yes" Then MsgBox(sFile & " is currently open.  Please close first") : Return
        ' Returns before LoadFile when the file is missing.
        If Not IO.File.Exists(main.CD & sFile) Then MsgBox("Create an RTF file called " & sFile & Environment.NewLine & " and store it in " & main.CD) : Return
        RtbClassNorms.LoadFile(main.CD & sFile)
        ' Also opens the file in its default external application after loading it.
        Process.Start(main.CD & sFile)
    End Sub


End Class
