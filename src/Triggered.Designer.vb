<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Triggered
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Triggered))
        Me.TxtConsequence8 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence4 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence7 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence3 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence6 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence2 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence5 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence1 = New System.Windows.Forms.TextBox()
        Me.BtnRandom = New System.Windows.Forms.Button()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.TmrRandom = New System.Windows.Forms.Timer(Me.components)
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PanConsequences = New System.Windows.Forms.Panel()
        Me.PanConsequences.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtConsequence8
        '
        Me.TxtConsequence8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence8.Location = New System.Drawing.Point(441, 143)
        Me.TxtConsequence8.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence8.Name = "TxtConsequence8"
        Me.TxtConsequence8.ReadOnly = True
        Me.TxtConsequence8.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence8.TabIndex = 0
        Me.TxtConsequence8.TabStop = False
        '
        'TxtConsequence4
        '
        Me.TxtConsequence4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence4.Location = New System.Drawing.Point(7, 143)
        Me.TxtConsequence4.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence4.Name = "TxtConsequence4"
        Me.TxtConsequence4.ReadOnly = True
        Me.TxtConsequence4.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence4.TabIndex = 0
        Me.TxtConsequence4.TabStop = False
        '
        'TxtConsequence7
        '
        Me.TxtConsequence7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence7.Location = New System.Drawing.Point(441, 99)
        Me.TxtConsequence7.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence7.Name = "TxtConsequence7"
        Me.TxtConsequence7.ReadOnly = True
        Me.TxtConsequence7.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence7.TabIndex = 0
        Me.TxtConsequence7.TabStop = False
        '
        'TxtConsequence3
        '
        Me.TxtConsequence3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence3.Location = New System.Drawing.Point(7, 99)
        Me.TxtConsequence3.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence3.Name = "TxtConsequence3"
        Me.TxtConsequence3.ReadOnly = True
        Me.TxtConsequence3.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence3.TabIndex = 0
        Me.TxtConsequence3.TabStop = False
        '
        'TxtConsequence6
        '
        Me.TxtConsequence6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence6.Location = New System.Drawing.Point(441, 55)
        Me.TxtConsequence6.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence6.Name = "TxtConsequence6"
        Me.TxtConsequence6.ReadOnly = True
        Me.TxtConsequence6.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence6.TabIndex = 0
        Me.TxtConsequence6.TabStop = False
        '
        'TxtConsequence2
        '
        Me.TxtConsequence2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence2.Location = New System.Drawing.Point(8, 55)
        Me.TxtConsequence2.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence2.Name = "TxtConsequence2"
        Me.TxtConsequence2.ReadOnly = True
        Me.TxtConsequence2.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence2.TabIndex = 0
        Me.TxtConsequence2.TabStop = False
        '
        'TxtConsequence5
        '
        Me.TxtConsequence5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence5.Location = New System.Drawing.Point(441, 11)
        Me.TxtConsequence5.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence5.Name = "TxtConsequence5"
        Me.TxtConsequence5.ReadOnly = True
        Me.TxtConsequence5.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence5.TabIndex = 0
        Me.TxtConsequence5.TabStop = False
        '
        'TxtConsequence1
        '
        Me.TxtConsequence1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtConsequence1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence1.Location = New System.Drawing.Point(9, 11)
        Me.TxtConsequence1.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtConsequence1.Name = "TxtConsequence1"
        Me.TxtConsequence1.ReadOnly = True
        Me.TxtConsequence1.Size = New System.Drawing.Size(422, 38)
        Me.TxtConsequence1.TabIndex = 0
        Me.TxtConsequence1.TabStop = False
        '
        'BtnRandom
        '
        Me.BtnRandom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRandom.Location = New System.Drawing.Point(113, 403)
        Me.BtnRandom.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnRandom.Name = "BtnRandom"
        Me.BtnRandom.Size = New System.Drawing.Size(170, 41)
        Me.BtnRandom.TabIndex = 1
        Me.BtnRandom.Text = "Random"
        Me.BtnRandom.UseVisualStyleBackColor = True
        '
        'BtnOk
        '
        Me.BtnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Location = New System.Drawing.Point(480, 405)
        Me.BtnOk.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(170, 41)
        Me.BtnOk.TabIndex = 2
        Me.BtnOk.Text = "Save/close"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'TmrRandom
        '
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(655, 405)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(170, 41)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.BackColor = System.Drawing.SystemColors.Info
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(24, 25)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(838, 72)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = " is experiencing difficulty with class norms. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select an appropriate correctiv" &
    "e action from the options below."
        '
        'PanConsequences
        '
        Me.PanConsequences.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanConsequences.Controls.Add(Me.TxtConsequence8)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence1)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence4)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence5)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence7)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence2)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence3)
        Me.PanConsequences.Controls.Add(Me.TxtConsequence6)
        Me.PanConsequences.Location = New System.Drawing.Point(12, 110)
        Me.PanConsequences.Name = "PanConsequences"
        Me.PanConsequences.Size = New System.Drawing.Size(877, 205)
        Me.PanConsequences.TabIndex = 181
        '
        'Triggered
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(909, 454)
        Me.Controls.Add(Me.PanConsequences)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnRandom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Triggered"
        Me.Text = "Difficulty With Expectations"
        Me.PanConsequences.ResumeLayout(False)
        Me.PanConsequences.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtConsequence8 As TextBox
    Friend WithEvents TxtConsequence4 As TextBox
    Friend WithEvents TxtConsequence7 As TextBox
    Friend WithEvents TxtConsequence3 As TextBox
    Friend WithEvents TxtConsequence6 As TextBox
    Friend WithEvents TxtConsequence2 As TextBox
    Friend WithEvents TxtConsequence5 As TextBox
    Friend WithEvents TxtConsequence1 As TextBox
    Friend WithEvents BtnRandom As Button
    Friend WithEvents BtnOk As Button
    Friend WithEvents TmrRandom As Timer
    Friend WithEvents BtnCancel As Button
    Friend WithEvents LblTitle As Label
    Friend WithEvents PanConsequences As Panel
End Class
