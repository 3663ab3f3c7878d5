<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InstallKey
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InstallKey))
        Me.LblEnterKey = New System.Windows.Forms.Label()
        Me.TxtEnterKey = New System.Windows.Forms.TextBox()
        Me.LblPurchase = New System.Windows.Forms.LinkLabel()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LblNoKey = New System.Windows.Forms.Label()
        Me.lblTest = New System.Windows.Forms.Label()
        Me.PicCheck = New System.Windows.Forms.PictureBox()
        CType(Me.PicCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblEnterKey
        '
        Me.LblEnterKey.AutoSize = True
        Me.LblEnterKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnterKey.Location = New System.Drawing.Point(28, 104)
        Me.LblEnterKey.Name = "LblEnterKey"
        Me.LblEnterKey.Size = New System.Drawing.Size(253, 36)
        Me.LblEnterKey.TabIndex = 0
        Me.LblEnterKey.Text = "Enter a Valid Key:"
        '
        'TxtEnterKey
        '
        Me.TxtEnterKey.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEnterKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEnterKey.Location = New System.Drawing.Point(24, 153)
        Me.TxtEnterKey.Name = "TxtEnterKey"
        Me.TxtEnterKey.Size = New System.Drawing.Size(528, 29)
        Me.TxtEnterKey.TabIndex = 1
        '
        'LblPurchase
        '
        Me.LblPurchase.AutoSize = True
        Me.LblPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPurchase.Location = New System.Drawing.Point(18, 206)
        Me.LblPurchase.Name = "LblPurchase"
        Me.LblPurchase.Size = New System.Drawing.Size(208, 36)
        Me.LblPurchase.TabIndex = 2
        Me.LblPurchase.TabStop = True
        Me.LblPurchase.Text = "Purchase here"
        '
        'BtnOk
        '
        Me.BtnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Location = New System.Drawing.Point(290, 210)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(91, 42)
        Me.BtnOk.TabIndex = 3
        Me.BtnOk.Text = "Ok"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(409, 210)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(137, 42)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LblNoKey
        '
        Me.LblNoKey.AutoSize = True
        Me.LblNoKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNoKey.Location = New System.Drawing.Point(28, 18)
        Me.LblNoKey.Name = "LblNoKey"
        Me.LblNoKey.Size = New System.Drawing.Size(484, 72)
        Me.LblNoKey.TabIndex = 0
        Me.LblNoKey.Text = "Without a valid key, all features are " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "available for one class only."
        '
        'lblTest
        '
        Me.lblTest.AutoSize = True
        Me.lblTest.Location = New System.Drawing.Point(711, 34)
        Me.lblTest.Name = "lblTest"
        Me.lblTest.Size = New System.Drawing.Size(38, 17)
        Me.lblTest.TabIndex = 4
        Me.lblTest.Text = "label"
        Me.lblTest.Visible = False
        '
        'PicCheck
        '
        Me.PicCheck.ErrorImage = Nothing
        Me.PicCheck.Image = My.Resources.Resources.Check
        Me.PicCheck.Location = New System.Drawing.Point(558, 152)
        Me.PicCheck.Name = "PicCheck"
        Me.PicCheck.Size = New System.Drawing.Size(43, 37)
        Me.PicCheck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCheck.TabIndex = 5
        Me.PicCheck.TabStop = False
        '
        'InstallKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(794, 273)
        Me.Controls.Add(Me.PicCheck)
        Me.Controls.Add(Me.lblTest)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.LblPurchase)
        Me.Controls.Add(Me.TxtEnterKey)
        Me.Controls.Add(Me.LblNoKey)
        Me.Controls.Add(Me.LblEnterKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InstallKey"
        Me.Text = "InstallKey"
        CType(Me.PicCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblEnterKey As Label
    Friend WithEvents TxtEnterKey As TextBox
    Friend WithEvents LblPurchase As LinkLabel
    Friend WithEvents BtnOk As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents LblNoKey As Label
    Friend WithEvents lblTest As Label
    Friend WithEvents PicCheck As PictureBox
End Class
