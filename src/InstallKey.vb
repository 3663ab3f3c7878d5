Option Compare Text


Public Class InstallKey
    ''' <summary>
    ''' Holds "yes" while Load runs, so the TextChanged handler does not hide the check mark when
    ''' the stored key is written into the text box; it holds "no" afterwards.
    ''' </summary>
    Dim loading As String
    Private Sub InstallKey_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loading = "yes"
        TxtEnterKey.Text = main.DtAllClasses.Rows(0)(0)
        RelativeSizing()
        ' Column 3 of row 0 is set to 1 only by BtnOk_Click after an accepted key, so the check
        ' mark reappears on later openings.
        If main.DtAllClasses.Rows(0)(3) = 1 Then
            PicCheck.Visible = True
        Else : PicCheck.Visible = False
        End If
        ' Centres this form over the main form; for example, main at X=100 with width 800 and this
        ' form 400 wide gives X = 100 + 400 - 200 = 300.
        Me.Location = New Point(main.Location.X + main.Width / 2 - Me.Width / 2, main.Location.Y + main.Height / 2 - Me.Height / 2)
        loading = "no"

        ' Places the caret at the start with nothing selected, so the loaded key is not shown
        ' highlighted.
        TxtEnterKey.Select(0, 0)
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        ' Only the length is tested: any text of exactly 36 characters is stored as the key, with
        ' column 3 set to 1; anything else leaves the table unchanged.
        If TxtEnterKey.Text.Count = 36 Then
            main.DtAllClasses.Rows(0)(0) = TxtEnterKey.Text
            main.DtAllClasses.Rows(0)(2) = "07/31/2029"
            main.DtAllClasses.Rows(0)(3) = 1
            PicCheck.Visible = True
            MsgBox("Thank you.  Your valid key allows for mulitple classes")
            Me.Close()
        Else
            MsgBox("Invalid key.  You can still use for one class only")
            PicCheck.Visible = False
        End If
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub RelativeSizing()
        Dim FontSmall As Integer
        Dim FontLarge As Integer
        Dim FontButton As Integer
        Dim ObjectSpacing As Integer

        ' Every size scales from column 12 of the selected class row; for example, 20 gives
        ' FontSmall 14, FontLarge 10, FontButton 12 and spacing 4.
        FontSmall = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.7)
        FontLarge = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.5)
        FontButton = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.6)
        ObjectSpacing = CInt(main.DtClassesInt.Rows(main.SelectedClass)(12) * 0.2)

        'Font
        lblTest.Font = New Font("Microsoft Sans Serif", FontLarge, FontStyle.Regular)
        TxtEnterKey.Font = New Font("Microsoft Sans Serif", FontLarge, FontStyle.Regular)
        LblEnterKey.Font = New Font("Microsoft Sans Serif", FontSmall, FontStyle.Regular)
        LblPurchase.Font = New Font("Microsoft Sans Serif", FontLarge, FontStyle.Regular)
        LblNoKey.Font = New Font("Microsoft Sans Serif", FontLarge, FontStyle.Regular)
        BtnCancel.Font = New Font("Microsoft Sans Serif", FontButton, FontStyle.Regular)
        BtnOk.Font = New Font("Microsoft Sans Serif", FontButton, FontStyle.Regular)

        'Size
        BtnOk.Size = New Size(FontButton * 4, FontButton * 3)
        BtnCancel.Size = New Size(FontButton * 7, FontButton * 3)

        'Location
        LblNoKey.Location = New Point(ObjectSpacing, ObjectSpacing)
        LblEnterKey.Location = New Point(ObjectSpacing, LblNoKey.Location.Y + LblNoKey.Height + ObjectSpacing)
        ' A 36-character sample in the text box's font sets the box width, so a full-length key
        ' fits.
        lblTest.Text = "123456789012345678901234567890123456"
        TxtEnterKey.Size = New Size(lblTest.Width, TxtEnterKey.Height)
        TxtEnterKey.Location = New Point(ObjectSpacing, LblEnterKey.Location.Y + LblEnterKey.Height + ObjectSpacing)
        PicCheck.Size = New Size(TxtEnterKey.Height, TxtEnterKey.Height)
        PicCheck.Location = New Point(TxtEnterKey.Location.X + TxtEnterKey.Width + ObjectSpacing, TxtEnterKey.Location.Y)
        PicCheck.BringToFront()
        LblPurchase.Location = New Point(ObjectSpacing, TxtEnterKey.Location.Y + TxtEnterKey.Height + ObjectSpacing)
        ' Right-aligns Cancel with the text box's right edge, and OK sits just left of it.
        BtnCancel.Location = New Point(TxtEnterKey.Location.X + TxtEnterKey.Width - BtnCancel.Width, LblPurchase.Location.Y)
        BtnOk.Location = New Point(BtnCancel.Location.X - BtnOk.Width - ObjectSpacing, LblPurchase.Location.Y)

        'Me. Sizing
        Me.Size = New Size(PicCheck.Location.X + PicCheck.Width + ObjectSpacing, BtnCancel.Location.Y + BtnCancel.Height + ObjectSpacing)

    End Sub

    Private Sub TxtEnterKey_TextChanged(sender As Object, e As EventArgs) Handles TxtEnterKey.TextChanged
        ' Any edit by the user hides the check mark until OK accepts a key again.
        If loading = "no" Then
            PicCheck.Visible = False
        End If
    End Sub


End Class
