<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BgImagesColors
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BgImagesColors))
        Me.picBrowseBgPics = New System.Windows.Forms.PictureBox()
        Me.TxtBgFile = New System.Windows.Forms.TextBox()
        Me.lblBgFile = New System.Windows.Forms.Label()
        Me.CmbWebColor = New System.Windows.Forms.ComboBox()
        Me.LblSelectColor = New System.Windows.Forms.Label()
        Me.CbColor = New System.Windows.Forms.CheckBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.LblCurrent = New System.Windows.Forms.Label()
        Me.TxtCurrent = New System.Windows.Forms.TextBox()
        CType(Me.picBrowseBgPics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBrowseBgPics
        '
        Me.picBrowseBgPics.Image = CType(resources.GetObject("picBrowseBgPics.Image"), System.Drawing.Image)
        Me.picBrowseBgPics.Location = New System.Drawing.Point(320, 47)
        Me.picBrowseBgPics.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.picBrowseBgPics.Name = "picBrowseBgPics"
        Me.picBrowseBgPics.Size = New System.Drawing.Size(39, 37)
        Me.picBrowseBgPics.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBrowseBgPics.TabIndex = 64
        Me.picBrowseBgPics.TabStop = False
        '
        'TxtBgFile
        '
        Me.TxtBgFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBgFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBgFile.Location = New System.Drawing.Point(15, 49)
        Me.TxtBgFile.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBgFile.Name = "TxtBgFile"
        Me.TxtBgFile.ReadOnly = True
        Me.TxtBgFile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtBgFile.Size = New System.Drawing.Size(294, 30)
        Me.TxtBgFile.TabIndex = 63
        Me.TxtBgFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBgFile
        '
        Me.lblBgFile.AutoSize = True
        Me.lblBgFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBgFile.Location = New System.Drawing.Point(111, 22)
        Me.lblBgFile.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.lblBgFile.Name = "lblBgFile"
        Me.lblBgFile.Size = New System.Drawing.Size(126, 25)
        Me.lblBgFile.TabIndex = 62
        Me.lblBgFile.Text = "Select Image"
        '
        'CmbWebColor
        '
        Me.CmbWebColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbWebColor.FormattingEnabled = True
        Me.CmbWebColor.Location = New System.Drawing.Point(168, 203)
        Me.CmbWebColor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmbWebColor.Name = "CmbWebColor"
        Me.CmbWebColor.Size = New System.Drawing.Size(189, 33)
        Me.CmbWebColor.TabIndex = 65
        '
        'LblSelectColor
        '
        Me.LblSelectColor.AutoSize = True
        Me.LblSelectColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelectColor.Location = New System.Drawing.Point(31, 203)
        Me.LblSelectColor.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.LblSelectColor.Name = "LblSelectColor"
        Me.LblSelectColor.Size = New System.Drawing.Size(119, 25)
        Me.LblSelectColor.TabIndex = 62
        Me.LblSelectColor.Text = "Select Color"
        '
        'CbColor
        '
        Me.CbColor.AutoSize = True
        Me.CbColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbColor.Location = New System.Drawing.Point(91, 118)
        Me.CbColor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CbColor.Name = "CbColor"
        Me.CbColor.Size = New System.Drawing.Size(200, 29)
        Me.CbColor.TabIndex = 66
        Me.CbColor.Text = "Use a color instead"
        Me.CbColor.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(252, 256)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(113, 53)
        Me.BtnCancel.TabIndex = 67
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnOk
        '
        Me.BtnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Location = New System.Drawing.Point(15, 256)
        Me.BtnOk.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(149, 53)
        Me.BtnOk.TabIndex = 67
        Me.BtnOk.Text = "Save/Close"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'LblCurrent
        '
        Me.LblCurrent.AutoSize = True
        Me.LblCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCurrent.Location = New System.Drawing.Point(20, 162)
        Me.LblCurrent.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.LblCurrent.Name = "LblCurrent"
        Me.LblCurrent.Size = New System.Drawing.Size(129, 25)
        Me.LblCurrent.TabIndex = 62
        Me.LblCurrent.Text = "Current Color"
        '
        'TxtCurrent
        '
        Me.TxtCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCurrent.Location = New System.Drawing.Point(168, 155)
        Me.TxtCurrent.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtCurrent.Name = "TxtCurrent"
        Me.TxtCurrent.ReadOnly = True
        Me.TxtCurrent.Size = New System.Drawing.Size(190, 30)
        Me.TxtCurrent.TabIndex = 68
        '
        'BgImagesColors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(371, 322)
        Me.Controls.Add(Me.TxtCurrent)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.CbColor)
        Me.Controls.Add(Me.CmbWebColor)
        Me.Controls.Add(Me.picBrowseBgPics)
        Me.Controls.Add(Me.TxtBgFile)
        Me.Controls.Add(Me.LblCurrent)
        Me.Controls.Add(Me.LblSelectColor)
        Me.Controls.Add(Me.lblBgFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "BgImagesColors"
        Me.Text = "Backgrounds"
        CType(Me.picBrowseBgPics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picBrowseBgPics As PictureBox
    Friend WithEvents TxtBgFile As TextBox
    Friend WithEvents lblBgFile As Label
    Friend WithEvents CmbWebColor As ComboBox
    Friend WithEvents LblSelectColor As Label
    Friend WithEvents CbColor As CheckBox
    Friend WithEvents BtnCancel As Button
    Friend WithEvents BtnOk As Button
    Friend WithEvents LblCurrent As Label
    Friend WithEvents TxtCurrent As TextBox
End Class
