''' <summary>
''' A dialog for editing the eight layout names of the selected class. On load, it copies columns 23
''' to 30 of that class's row in main.DtClassesStr into the text boxes, scales fonts and positions
''' from the class's column-12 value, and centres itself over main. OK writes the boxes back to the
''' same columns, then rebuilds the layout menus and saves the class.
''' </summary>
Public Class RenameLayouts
    Public Labels As Label()
    Public Boxes As TextBox()
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Public Sub New()
        InitializeComponent()
        ' Labels and Boxes are index-aligned: index x pairs a label with its box and with column x
        ' + 23.
        Labels = {lblA, lblB, lblC, lblD, lblE, lblF, lblG, lblH}
        Boxes = {txtA, txtB, txtC, txtD, txtE, txtF, txtG, txtH}
    End Sub
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        For x As Integer = 0 To 7
            ' Writing all eight names before PopulateLayoutMenus and SaveClass means both calls
            ' see the new names.
            main.DtClassesStr.Rows(main.SelectedClass)(x + 23) = Boxes(x).Text
        Next
        main.PopulateLayoutMenus()
        main.SaveClass()
        Me.Close()
    End Sub

    Private Sub RenameLayouts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        For x As Integer = 0 To 7
            Boxes(x).Text = main.DtClassesStr.Rows(main.SelectedClass)(x + 23)
        Next
        RelativeSizing()
        Me.Location = New Point(main.Location.X + main.Width / 2 - Me.Width / 2, main.Location.Y + main.Height / 2 - Me.Height / 2)
    End Sub
    Private Sub RelativeSizing()
        ' Every size is a fraction of column 12. For example, 20 gives a title font of 16, fonts
        ' and button unit of 12, and a gap of 6.
        Dim SizeBig As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.8
        Dim SizeSmall As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim btnSize As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim BoxSize As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6
        Dim Gap As Integer = main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.3
        lblTitle.Font = New Font("Microsoft Sans Serif", SizeBig, FontStyle.Bold) 'Font
        Dim maxWidth As Integer = 0
        For x As Integer = 0 To 7
            Labels(x).Font = New Font("Microsoft Sans Serif", BoxSize, FontStyle.Bold)
            ' The boxes start one gap to the right of the widest label.
            If Labels(x).Width > maxWidth Then maxWidth = Labels(x).Width
            Boxes(x).Font = New Font("Microsoft Sans Serif", SizeSmall, FontStyle.Regular)
        Next

        'Placement
        lblTitle.Location = New Point(Gap, Gap)
        Labels(0).Location = New Point(Gap, lblTitle.Location.Y + lblTitle.Height + Gap)
        Boxes(0).Location = New Point(maxWidth + Gap * 2, Labels(0).Location.Y)
        ' With a button unit of 12, each box is 120 wide.
        Boxes(0).Size = New Size(btnSize * 10, Boxes(0).Height)
        For x As Integer = 1 To 7
            ' Each row steps down by the previous box's height plus a gap.
            Labels(x).Location = New Point(Gap, Labels(x - 1).Location.Y + Boxes(x - 1).Height + Gap)
            Boxes(x).Location = New Point(Boxes(x - 1).Location.X, Labels(x).Location.Y)
            Boxes(x).Size = Boxes(0).Size
        Next
        btnCancel.Size = New Size(btnSize * 6, btnSize * 3)
        ' Cancel's right edge lines up with the right edge of the box column.
        btnCancel.Location = New Point(Boxes(7).Location.X + Boxes(7).Width - btnCancel.Width, Boxes(7).Location.Y + Boxes(7).Height + Gap)
        btnOK.Size = btnCancel.Size
        btnOK.Location = New Point(Gap, btnCancel.Location.Y)
        ' The title is centred horizontally only after the first row has been placed below its
        ' height.
        lblTitle.Location = New Point((Me.Width - lblTitle.Width) / 2, Gap)

    End Sub

End Class
