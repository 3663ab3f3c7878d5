<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Adjustments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Adjustments))
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnIncrease = New System.Windows.Forms.Button()
        Me.btnDecrease = New System.Windows.Forms.Button()
        Me.CbApplyAll = New System.Windows.Forms.CheckBox()
        Me.LblBorderSize = New System.Windows.Forms.Label()
        Me.LblPicRatio = New System.Windows.Forms.Label()
        Me.NudBorder = New System.Windows.Forms.NumericUpDown()
        Me.NudRatio = New System.Windows.Forms.NumericUpDown()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LblTestWidth = New System.Windows.Forms.Label()
        Me.PanPictures = New System.Windows.Forms.Panel()
        Me.LblSnapGrid = New System.Windows.Forms.Label()
        Me.NudToleranceY = New System.Windows.Forms.NumericUpDown()
        Me.NudToleranceX = New System.Windows.Forms.NumericUpDown()
        Me.LblVertical = New System.Windows.Forms.Label()
        Me.LblHorizontal = New System.Windows.Forms.Label()
        Me.LblTitle = New System.Windows.Forms.Label()
        CType(Me.NudBorder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudRatio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanPictures.SuspendLayout()
        CType(Me.NudToleranceY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudToleranceX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Location = New System.Drawing.Point(203, 331)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(72, 66)
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnIncrease
        '
        Me.btnIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncrease.Location = New System.Drawing.Point(2, 4)
        Me.btnIncrease.Margin = New System.Windows.Forms.Padding(4)
        Me.btnIncrease.Name = "btnIncrease"
        Me.btnIncrease.Size = New System.Drawing.Size(140, 70)
        Me.btnIncrease.TabIndex = 5
        Me.btnIncrease.Text = "Picture Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+10%"
        Me.btnIncrease.UseVisualStyleBackColor = True
        '
        'btnDecrease
        '
        Me.btnDecrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecrease.Location = New System.Drawing.Point(204, 4)
        Me.btnDecrease.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDecrease.Name = "btnDecrease"
        Me.btnDecrease.Size = New System.Drawing.Size(140, 70)
        Me.btnDecrease.TabIndex = 6
        Me.btnDecrease.Text = "Picture size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-10%"
        Me.btnDecrease.UseVisualStyleBackColor = True
        '
        'CbApplyAll
        '
        Me.CbApplyAll.AutoSize = True
        Me.CbApplyAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbApplyAll.Location = New System.Drawing.Point(20, 338)
        Me.CbApplyAll.Margin = New System.Windows.Forms.Padding(2)
        Me.CbApplyAll.Name = "CbApplyAll"
        Me.CbApplyAll.Size = New System.Drawing.Size(132, 54)
        Me.CbApplyAll.TabIndex = 9
        Me.CbApplyAll.Text = "Apply to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Classes"
        Me.CbApplyAll.UseVisualStyleBackColor = True
        '
        'LblBorderSize
        '
        Me.LblBorderSize.AutoSize = True
        Me.LblBorderSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBorderSize.Location = New System.Drawing.Point(2, 93)
        Me.LblBorderSize.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblBorderSize.Name = "LblBorderSize"
        Me.LblBorderSize.Size = New System.Drawing.Size(163, 25)
        Me.LblBorderSize.TabIndex = 2
        Me.LblBorderSize.Text = "Border size factor"
        '
        'LblPicRatio
        '
        Me.LblPicRatio.AutoSize = True
        Me.LblPicRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPicRatio.Location = New System.Drawing.Point(2, 127)
        Me.LblPicRatio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPicRatio.Name = "LblPicRatio"
        Me.LblPicRatio.Size = New System.Drawing.Size(199, 50)
        Me.LblPicRatio.TabIndex = 9
        Me.LblPicRatio.Text = "Picture Ratio %" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(width as % of height)"
        '
        'NudBorder
        '
        Me.NudBorder.DecimalPlaces = 2
        Me.NudBorder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudBorder.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NudBorder.Location = New System.Drawing.Point(233, 93)
        Me.NudBorder.Margin = New System.Windows.Forms.Padding(2)
        Me.NudBorder.Maximum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NudBorder.Name = "NudBorder"
        Me.NudBorder.Size = New System.Drawing.Size(70, 30)
        Me.NudBorder.TabIndex = 7
        Me.NudBorder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudRatio
        '
        Me.NudRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudRatio.Location = New System.Drawing.Point(230, 135)
        Me.NudRatio.Margin = New System.Windows.Forms.Padding(4)
        Me.NudRatio.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NudRatio.Name = "NudRatio"
        Me.NudRatio.Size = New System.Drawing.Size(72, 30)
        Me.NudRatio.TabIndex = 8
        Me.NudRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(283, 332)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(85, 66)
        Me.BtnCancel.TabIndex = 11
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LblTestWidth
        '
        Me.LblTestWidth.AutoSize = True
        Me.LblTestWidth.Location = New System.Drawing.Point(73, 420)
        Me.LblTestWidth.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTestWidth.Name = "LblTestWidth"
        Me.LblTestWidth.Size = New System.Drawing.Size(51, 17)
        Me.LblTestWidth.TabIndex = 8
        Me.LblTestWidth.Text = "Label1"
        Me.LblTestWidth.Visible = False
        '
        'PanPictures
        '
        Me.PanPictures.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanPictures.Controls.Add(Me.LblSnapGrid)
        Me.PanPictures.Controls.Add(Me.NudToleranceY)
        Me.PanPictures.Controls.Add(Me.NudToleranceX)
        Me.PanPictures.Controls.Add(Me.LblVertical)
        Me.PanPictures.Controls.Add(Me.LblHorizontal)
        Me.PanPictures.Controls.Add(Me.NudRatio)
        Me.PanPictures.Controls.Add(Me.btnDecrease)
        Me.PanPictures.Controls.Add(Me.NudBorder)
        Me.PanPictures.Controls.Add(Me.LblBorderSize)
        Me.PanPictures.Controls.Add(Me.LblPicRatio)
        Me.PanPictures.Controls.Add(Me.btnIncrease)
        Me.PanPictures.Location = New System.Drawing.Point(8, 45)
        Me.PanPictures.Name = "PanPictures"
        Me.PanPictures.Size = New System.Drawing.Size(363, 288)
        Me.PanPictures.TabIndex = 14
        '
        'LblSnapGrid
        '
        Me.LblSnapGrid.AutoSize = True
        Me.LblSnapGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSnapGrid.Location = New System.Drawing.Point(11, 196)
        Me.LblSnapGrid.Name = "LblSnapGrid"
        Me.LblSnapGrid.Size = New System.Drawing.Size(105, 25)
        Me.LblSnapGrid.TabIndex = 12
        Me.LblSnapGrid.Text = "Snap Grid "
        '
        'NudToleranceY
        '
        Me.NudToleranceY.CausesValidation = False
        Me.NudToleranceY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudToleranceY.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NudToleranceY.Location = New System.Drawing.Point(236, 255)
        Me.NudToleranceY.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NudToleranceY.Name = "NudToleranceY"
        Me.NudToleranceY.Size = New System.Drawing.Size(66, 30)
        Me.NudToleranceY.TabIndex = 11
        Me.NudToleranceY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudToleranceX
        '
        Me.NudToleranceX.CausesValidation = False
        Me.NudToleranceX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudToleranceX.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NudToleranceX.Location = New System.Drawing.Point(238, 221)
        Me.NudToleranceX.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NudToleranceX.Name = "NudToleranceX"
        Me.NudToleranceX.Size = New System.Drawing.Size(66, 30)
        Me.NudToleranceX.TabIndex = 11
        Me.NudToleranceX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblVertical
        '
        Me.LblVertical.AutoSize = True
        Me.LblVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVertical.Location = New System.Drawing.Point(34, 257)
        Me.LblVertical.Name = "LblVertical"
        Me.LblVertical.Size = New System.Drawing.Size(170, 25)
        Me.LblVertical.TabIndex = 10
        Me.LblVertical.Text = "Vertical Tolerance"
        '
        'LblHorizontal
        '
        Me.LblHorizontal.AutoSize = True
        Me.LblHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHorizontal.Location = New System.Drawing.Point(36, 223)
        Me.LblHorizontal.Name = "LblHorizontal"
        Me.LblHorizontal.Size = New System.Drawing.Size(192, 25)
        Me.LblHorizontal.TabIndex = 10
        Me.LblHorizontal.Text = "Horizontal Tolerance"
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(12, 1)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(360, 44)
        Me.LblTitle.TabIndex = 15
        Me.LblTitle.Text = "Picture Adjustments"
        '
        'Adjustments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(383, 403)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.PanPictures)
        Me.Controls.Add(Me.LblTestWidth)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.CbApplyAll)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Adjustments"
        Me.Text = "Adjustments"
        CType(Me.NudBorder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudRatio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanPictures.ResumeLayout(False)
        Me.PanPictures.PerformLayout()
        CType(Me.NudToleranceY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudToleranceX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As Button
    Friend WithEvents btnIncrease As Button
    Friend WithEvents btnDecrease As Button
    Friend WithEvents CbApplyAll As CheckBox
    Friend WithEvents LblBorderSize As Label
    Friend WithEvents LblPicRatio As Label
    Friend WithEvents NudBorder As NumericUpDown
    Friend WithEvents BtnCancel As Button
    Friend WithEvents NudRatio As NumericUpDown
    Friend WithEvents LblTestWidth As Label
    Friend WithEvents PanPictures As Panel
    Friend WithEvents NudToleranceX As NumericUpDown
    Friend WithEvents LblHorizontal As Label
    Friend WithEvents LblTitle As Label
    Friend WithEvents LblSnapGrid As Label
    Friend WithEvents NudToleranceY As NumericUpDown
    Friend WithEvents LblVertical As Label
End Class
