' Lets the user give the main form either a background image from the Backgrounds folder under
' main.CD or a named colour, and records the choice in the selected class's row of main's tables.
' Load reads the stored image name (string column 32), colour name (string column 31) and mode
' flag (integer column 86), scales the controls from integer column 12 and fills the colour list.
' Picking a file, a colour or toggling the checkbox previews on main at once and writes to the
' row. OK rebuilds main's background from the stored values and saves the mode flag. Cancel only
' closes, so anything already written stays. Option Compare Text makes the string comparisons here
' case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Reflection

Public Class BgImagesColors
    Private Sub BgImagesColors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()

        ' Centres this form over main, e.g. main at X 100 and 800 wide with this form 400 wide
        ' gives X = 100 + 400 - 200 = 300.
        Me.Location = New Point(main.Location.X + main.Width / 2 - Me.Width / 2, main.Location.Y + main.Height / 2 - Me.Height / 2)

        Dim FullBgName As String = main.DtClassesStr.Rows(main.SelectedClass).Item(32)
        ' Shows the name relative to the Backgrounds folder; a name already stored relative passes
        ' through unchanged.
        TxtBgFile.Text = FullBgName.Replace(main.CD & "\Backgrounds\", "")


        TxtCurrent.Text = main.DtClassesStr.Rows(main.SelectedClass).Item(31)
        ' the mode saved by OK: 1 colour, 0 image
        CbColor.Checked = (main.DtClassesInt.Rows(main.SelectedClass).Item(86) = 1)
        BindWebColors()
        ' Leaves the list without a selection; the stored colour is shown in TxtCurrent instead.
        CmbWebColor.Text = ""

    End Sub
    Private Sub RelativeSizing()

        ' All sizes scale from column 12 and are rounded to Integer with banker's rounding, e.g.
        ' 20 gives fonts of 10 and padding of 4, while 25 gives 12.5, which rounds to 12.
        Dim LabelFont As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim Spacing As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim ButtonFont As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.5
        Dim padding As Integer = main.DtClassesInt.Rows(main.SelectedClass).Item(12) * 0.2
        LblSelectColor.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        TxtBgFile.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        CbColor.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        LblCurrent.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        LblSelectColor.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        TxtCurrent.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        CmbWebColor.Font = New Font("Microsoft Sans Serif", LabelFont, FontStyle.Regular)
        BtnCancel.Font = New Font("Microsoft Sans Serif", ButtonFont, FontStyle.Regular)
        BtnOk.Font = New Font("Microsoft Sans Serif", ButtonFont, FontStyle.Regular)

        ' Each control is placed from the position and size of the one above it, so these
        ' statements must run in this order.
        lblBgFile.Location = New Point(padding, padding)
        TxtBgFile.Location = New Point(padding, lblBgFile.Location.Y + lblBgFile.Height + padding)
        TxtBgFile.Size = New Size(lblBgFile.Width * 2, TxtBgFile.Height)
        picBrowseBgPics.Location = New Point(TxtBgFile.Location.X + TxtBgFile.Width + padding, TxtBgFile.Location.Y)
        picBrowseBgPics.Size = New Size(TxtBgFile.Height, TxtBgFile.Height)
        CbColor.Location = New Point(padding, TxtBgFile.Location.Y + TxtBgFile.Height + padding * 3)


        LblCurrent.Location = New Point(padding, CbColor.Location.Y + CbColor.Height + padding)

        TxtCurrent.Location = New Point(LblCurrent.Location.X + LblCurrent.Width + padding, LblCurrent.Location.Y)
        TxtCurrent.Size = New Size(CbColor.Width, TxtCurrent.Height)

        CmbWebColor.Size = TxtCurrent.Size
        CmbWebColor.Location = New Point(TxtCurrent.Location.X, TxtCurrent.Location.Y + TxtCurrent.Height + padding)
        ' Puts the label just left of the combo box, on the same row.
        LblSelectColor.Location = New Point(CmbWebColor.Location.X - LblSelectColor.Width - padding, CmbWebColor.Location.Y)

        BtnOk.Location = New Point(padding, LblSelectColor.Location.Y + LblSelectColor.Height + padding * 2)
        BtnOk.Size = New Size(LblCurrent.Width, ButtonFont * 3)
        BtnCancel.Size = BtnOk.Size
        ' Right-aligns Cancel with the right edge of TxtCurrent.
        BtnCancel.Location = New Point(TxtCurrent.Location.X + TxtCurrent.Width - BtnCancel.Width, BtnOk.Location.Y)

    End Sub

    Private Sub picBrowseBgPics_Click(sender As Object, e As EventArgs) Handles picBrowseBgPics.Click
        PicBackgroundImage()
    End Sub
    Private Sub PicBackgroundImage()
        Dim FilePath As String
        Dim PathBgFile As String = Path.Combine(main.CD, "Backgrounds")
        Dim BgFileOpenDialog As New OpenFileDialog() With {
            .InitialDirectory = PathBgFile,
            .FileName = "",
            .DefaultExt = "",
            .Filter = "All Files|*.*"
        }

        If BgFileOpenDialog.ShowDialog() = DialogResult.OK Then
            FilePath = BgFileOpenDialog.FileName

            ' For a file inside Backgrounds only the part below that folder is kept, which is how
            ' OK and CheckedChanged rebuild the full path.
            TxtBgFile.Text = FilePath.Replace(PathBgFile & Path.DirectorySeparatorChar, "")
            main.BackgroundImage = Image.FromFile(FilePath)
            main.DtClassesStr.Rows(main.SelectedClass).Item(32) = FilePath.Replace(PathBgFile & Path.DirectorySeparatorChar, "")
            ' Choosing an image switches the stored mode to image; unchecking the box then fires
            ' CheckedChanged, which loads the image again from column 32.
            main.DtClassesInt.Rows(main.SelectedClass).Item(86) = 0
            CbColor.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Owner drawing lets each entry show a colour swatch. The entries are the names of every
    ''' property on Color whose type is Color, i.e. its static named colours.
    ''' </summary>
    Private Sub BindWebColors()
        CmbWebColor.DrawMode = DrawMode.OwnerDrawFixed
        CmbWebColor.ItemHeight = 20
        Dim k = GetType(Color)
        Dim propInfoList As PropertyInfo() = k.GetProperties()
        For Each c As PropertyInfo In propInfoList

            If c.PropertyType Is GetType(Color) Then
                CmbWebColor.Items.Add(c.Name)
            End If
        Next
    End Sub

    Private Sub cmbWebColor_DrawItem(sender As Object, e As DrawItemEventArgs) Handles CmbWebColor.DrawItem
        ' Index -1 arrives when there is no item to draw, e.g. for the empty edit area.
        If e.Index = -1 Then
            Return
        End If
        ' Turns the item name back into a colour for a 30-pixel swatch, which is outlined in black
        ' with the fill inset by one pixel; the text starts at x 35.
        Dim b As Brush = New SolidBrush(Color.FromName(CmbWebColor.Items(e.Index)))
        Using p As New Pen(Brushes.Black)
            e.Graphics.DrawRectangle(p, e.Bounds.Left + 2, e.Bounds.Top + 2, 30, e.Bounds.Height - 5)
        End Using
        e.Graphics.FillRectangle(b, e.Bounds.Left + 3, e.Bounds.Top + 3, 29, e.Bounds.Height - 6)
        b.Dispose()
        e.Graphics.DrawString(CmbWebColor.Items(e.Index), CmbWebColor.Font, Brushes.Black, 35, e.Bounds.Top + 2)
    End Sub


    Private Sub CmbWebColors_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbWebColor.SelectedIndexChanged
        Dim MyCombo As ComboBox = CType(sender, ComboBox)
        ' Applies and stores the colour even when the box is unchecked; OK uses column 31 only in
        ' colour mode.
        main.BackColor = Color.FromName(MyCombo.Items(MyCombo.SelectedIndex))
        main.DtClassesStr.Rows(main.SelectedClass).Item(31) = MyCombo.Items(MyCombo.SelectedIndex)

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        ' OK works from the stored row values rather than from what is shown in the controls.
        If CbColor.Checked = True Then
            main.BackColor = Color.FromName(main.DtClassesStr.Rows(main.SelectedClass).Item(31))
            main.BackgroundImage = Nothing
        Else
            ' Either "Nothing" or an empty name means no image.
            If (main.DtClassesStr.Rows(main.SelectedClass).Item(32) = "Nothing") Or (main.DtClassesStr.Rows(main.SelectedClass).Item(32) = "") Then
                main.BackgroundImage = Nothing
            Else
                Try
                    ' The stored name is relative to Backgrounds, so the folder is prepended here.
                    Dim fileName As String = Path.Combine(main.CD, "Backgrounds") & Path.DirectorySeparatorChar & main.DtClassesStr.Rows(main.SelectedClass).Item(32)
                    If File.Exists(fileName) Then
                        main.BackgroundImage = Image.FromFile(fileName)
                    Else
                        main.BackgroundImage = Nothing
                        MsgBox("Background image not found" & Environment.NewLine &
                       "it must be in the backgrounds folder")
                    End If

                Catch ex As Exception
                    MsgBox("Background image could not be loaded" & Environment.NewLine & ex.Message)
                End Try
            End If
        End If

        ' The flag is saved last, and Load reads it back to set the checkbox.
        If CbColor.Checked = True Then
            main.DtClassesInt.Rows(main.SelectedClass).Item(86) = 1
        Else
            main.DtClassesInt.Rows(main.SelectedClass).Item(86) = 0
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each toggle previews the chosen mode on main; if the image fails to load, the message is
    ''' shown and main's current background image stays as it was.
    ''' </summary>
    Private Sub CbColor_CheckedChanged(sender As Object, e As EventArgs) Handles CbColor.CheckedChanged
        If CbColor.Checked = True Then
            main.BackgroundImage = Nothing
            main.BackColor = Color.FromName(main.DtClassesStr.Rows(main.SelectedClass).Item(31))
        Else
            Try
                main.BackgroundImage = Image.FromFile(Path.Combine(main.CD, "Backgrounds") & Path.DirectorySeparatorChar & main.DtClassesStr.Rows(main.SelectedClass).Item(32))
            Catch ex As Exception
                MsgBox("Background image not found" & Environment.NewLine &
                       "it must be in the backgrounds folder")
            End Try
        End If
    End Sub



End Class
