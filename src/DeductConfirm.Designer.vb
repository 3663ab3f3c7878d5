<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DeductConfirm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeductConfirm))
        Me.LblExplain = New System.Windows.Forms.Label()
        Me.BtnYes = New System.Windows.Forms.Button()
        Me.BtnNo = New System.Windows.Forms.Button()
        Me.CbAll = New System.Windows.Forms.CheckBox()
        Me.PicCalendar = New System.Windows.Forms.PictureBox()
        Me.LblTitle = New System.Windows.Forms.Label()
        CType(Me.PicCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblExplain
        '
        Me.LblExplain.AutoSize = True
        Me.LblExplain.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExplain.Location = New System.Drawing.Point(303, 45)
        Me.LblExplain.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblExplain.Name = "LblExplain"
        Me.LblExplain.Size = New System.Drawing.Size(743, 155)
        Me.LblExplain.TabIndex = 0
        Me.LblExplain.Text = resources.GetString("LblExplain.Text")
        '
        'BtnYes
        '
        Me.BtnYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnYes.Location = New System.Drawing.Point(310, 230)
        Me.BtnYes.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnYes.Name = "BtnYes"
        Me.BtnYes.Size = New System.Drawing.Size(112, 66)
        Me.BtnYes.TabIndex = 0
        Me.BtnYes.Text = "Yes"
        Me.BtnYes.UseVisualStyleBackColor = True
        '
        'BtnNo
        '
        Me.BtnNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNo.Location = New System.Drawing.Point(426, 230)
        Me.BtnNo.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnNo.Name = "BtnNo"
        Me.BtnNo.Size = New System.Drawing.Size(112, 66)
        Me.BtnNo.TabIndex = 1
        Me.BtnNo.Text = "No"
        Me.BtnNo.UseVisualStyleBackColor = True
        '
        'CbAll
        '
        Me.CbAll.AutoSize = True
        Me.CbAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAll.Location = New System.Drawing.Point(573, 233)
        Me.CbAll.Margin = New System.Windows.Forms.Padding(2)
        Me.CbAll.Name = "CbAll"
        Me.CbAll.Size = New System.Drawing.Size(392, 29)
        Me.CbAll.TabIndex = 2
        Me.CbAll.Text = "Do this for all classes today automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CbAll.UseVisualStyleBackColor = True
        '
        'PicCalendar
        '
        Me.PicCalendar.Image = My.Resources.Resources.CalendarCrossOff
        Me.PicCalendar.Location = New System.Drawing.Point(-2, -2)
        Me.PicCalendar.Name = "PicCalendar"
        Me.PicCalendar.Size = New System.Drawing.Size(300, 300)
        Me.PicCalendar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCalendar.TabIndex = 3
        Me.PicCalendar.TabStop = False
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.SystemColors.Highlight
        Me.LblTitle.Location = New System.Drawing.Point(304, -2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(389, 36)
        Me.LblTitle.TabIndex = 4
        Me.LblTitle.Text = "Today is a new weekday.  "
        '
        'DeductConfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1046, 307)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.PicCalendar)
        Me.Controls.Add(Me.CbAll)
        Me.Controls.Add(Me.BtnNo)
        Me.Controls.Add(Me.BtnYes)
        Me.Controls.Add(Me.LblExplain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "DeductConfirm"
        Me.Text = "Confirmation"
        Me.TopMost = True
        CType(Me.PicCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblExplain As System.Windows.Forms.Label
    Friend WithEvents BtnYes As System.Windows.Forms.Button
    Friend WithEvents BtnNo As System.Windows.Forms.Button
    Friend WithEvents CbAll As System.Windows.Forms.CheckBox
    Friend WithEvents PicCalendar As System.Windows.Forms.PictureBox
    Friend WithEvents LblTitle As System.Windows.Forms.Label
End Class
