<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BreakConfirm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BreakConfirm))
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.LblBreakSeconds = New System.Windows.Forms.Label()
        Me.LblBreakMinutes = New System.Windows.Forms.Label()
        Me.NudBreakSeconds = New System.Windows.Forms.NumericUpDown()
        Me.NudBreakMinutes = New System.Windows.Forms.NumericUpDown()
        Me.BtnYes = New System.Windows.Forms.Button()
        Me.BtnNo = New System.Windows.Forms.Button()
        Me.TmrBreakConfirm = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NudBreakSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudBreakMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(20, 9)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(227, 72)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "Should we take " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  a break now?"
        '
        'LblBreakSeconds
        '
        Me.LblBreakSeconds.AutoSize = True
        Me.LblBreakSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBreakSeconds.Location = New System.Drawing.Point(30, 136)
        Me.LblBreakSeconds.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblBreakSeconds.Name = "LblBreakSeconds"
        Me.LblBreakSeconds.Size = New System.Drawing.Size(108, 29)
        Me.LblBreakSeconds.TabIndex = 9
        Me.LblBreakSeconds.Text = "Seconds"
        '
        'LblBreakMinutes
        '
        Me.LblBreakMinutes.AutoSize = True
        Me.LblBreakMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBreakMinutes.Location = New System.Drawing.Point(30, 102)
        Me.LblBreakMinutes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblBreakMinutes.Name = "LblBreakMinutes"
        Me.LblBreakMinutes.Size = New System.Drawing.Size(97, 29)
        Me.LblBreakMinutes.TabIndex = 10
        Me.LblBreakMinutes.Text = "Minutes"
        '
        'NudBreakSeconds
        '
        Me.NudBreakSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudBreakSeconds.Location = New System.Drawing.Point(141, 135)
        Me.NudBreakSeconds.Margin = New System.Windows.Forms.Padding(4)
        Me.NudBreakSeconds.Name = "NudBreakSeconds"
        Me.NudBreakSeconds.Size = New System.Drawing.Size(94, 34)
        Me.NudBreakSeconds.TabIndex = 12
        Me.NudBreakSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudBreakMinutes
        '
        Me.NudBreakMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudBreakMinutes.Location = New System.Drawing.Point(141, 99)
        Me.NudBreakMinutes.Margin = New System.Windows.Forms.Padding(4)
        Me.NudBreakMinutes.Name = "NudBreakMinutes"
        Me.NudBreakMinutes.Size = New System.Drawing.Size(94, 34)
        Me.NudBreakMinutes.TabIndex = 11
        Me.NudBreakMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnYes
        '
        Me.BtnYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnYes.Location = New System.Drawing.Point(30, 192)
        Me.BtnYes.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnYes.Name = "BtnYes"
        Me.BtnYes.Size = New System.Drawing.Size(86, 41)
        Me.BtnYes.TabIndex = 13
        Me.BtnYes.Text = "Yes"
        Me.BtnYes.UseVisualStyleBackColor = True
        '
        'BtnNo
        '
        Me.BtnNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNo.Location = New System.Drawing.Point(149, 192)
        Me.BtnNo.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnNo.Name = "BtnNo"
        Me.BtnNo.Size = New System.Drawing.Size(86, 41)
        Me.BtnNo.TabIndex = 13
        Me.BtnNo.Text = "No"
        Me.BtnNo.UseVisualStyleBackColor = True
        '
        'TmrBreakConfirm
        '
        Me.TmrBreakConfirm.Interval = 1000
        '
        'BreakConfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(270, 258)
        Me.Controls.Add(Me.BtnNo)
        Me.Controls.Add(Me.BtnYes)
        Me.Controls.Add(Me.LblBreakSeconds)
        Me.Controls.Add(Me.LblBreakMinutes)
        Me.Controls.Add(Me.NudBreakSeconds)
        Me.Controls.Add(Me.NudBreakMinutes)
        Me.Controls.Add(Me.LblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "BreakConfirm"
        Me.Text = "Confirm Break"
        CType(Me.NudBreakSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudBreakMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitle As Label
    Friend WithEvents LblBreakSeconds As Label
    Friend WithEvents LblBreakMinutes As Label
    Friend WithEvents NudBreakSeconds As NumericUpDown
    Friend WithEvents NudBreakMinutes As NumericUpDown
    Friend WithEvents BtnYes As Button
    Friend WithEvents BtnNo As Button
    Friend WithEvents TmrBreakConfirm As Timer
End Class
