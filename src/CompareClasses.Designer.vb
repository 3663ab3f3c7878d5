<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CompareClasses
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompareClasses))
        Me.DgvCompare = New System.Windows.Forms.DataGridView()
        Me.Norms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Class7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.BtnTotals = New System.Windows.Forms.Button()
        Me.BtnAverages = New System.Windows.Forms.Button()
        CType(Me.DgvCompare, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgvCompare
        '
        Me.DgvCompare.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DgvCompare.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvCompare.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvCompare.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvCompare.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Norms, Me.Class0, Me.Class1, Me.Class2, Me.Class3, Me.Class4, Me.Class5, Me.Class6, Me.Class7})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvCompare.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgvCompare.Location = New System.Drawing.Point(6, 36)
        Me.DgvCompare.Name = "DgvCompare"
        Me.DgvCompare.RowHeadersVisible = False
        Me.DgvCompare.RowHeadersWidth = 50
        Me.DgvCompare.RowTemplate.Height = 24
        Me.DgvCompare.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DgvCompare.Size = New System.Drawing.Size(921, 600)
        Me.DgvCompare.TabIndex = 2
        '
        'Norms
        '
        Me.Norms.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Norms.DefaultCellStyle = DataGridViewCellStyle3
        Me.Norms.HeaderText = "Norms"
        Me.Norms.MinimumWidth = 100
        Me.Norms.Name = "Norms"
        '
        'Class0
        '
        Me.Class0.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class0.DefaultCellStyle = DataGridViewCellStyle4
        Me.Class0.HeaderText = "Class0"
        Me.Class0.MinimumWidth = 100
        Me.Class0.Name = "Class0"
        Me.Class0.Width = 102
        '
        'Class1
        '
        Me.Class1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class1.DefaultCellStyle = DataGridViewCellStyle5
        Me.Class1.HeaderText = "Class1"
        Me.Class1.MinimumWidth = 100
        Me.Class1.Name = "Class1"
        Me.Class1.Width = 102
        '
        'Class2
        '
        Me.Class2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Class2.HeaderText = "Class2"
        Me.Class2.MinimumWidth = 100
        Me.Class2.Name = "Class2"
        Me.Class2.Width = 102
        '
        'Class3
        '
        Me.Class3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Class3.HeaderText = "Class3"
        Me.Class3.MinimumWidth = 100
        Me.Class3.Name = "Class3"
        Me.Class3.Width = 102
        '
        'Class4
        '
        Me.Class4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class4.DefaultCellStyle = DataGridViewCellStyle8
        Me.Class4.HeaderText = "Class4"
        Me.Class4.MinimumWidth = 100
        Me.Class4.Name = "Class4"
        Me.Class4.Width = 102
        '
        'Class5
        '
        Me.Class5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class5.DefaultCellStyle = DataGridViewCellStyle9
        Me.Class5.HeaderText = "Class5"
        Me.Class5.MinimumWidth = 100
        Me.Class5.Name = "Class5"
        Me.Class5.Width = 102
        '
        'Class6
        '
        Me.Class6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class6.DefaultCellStyle = DataGridViewCellStyle10
        Me.Class6.HeaderText = "Class6"
        Me.Class6.MinimumWidth = 100
        Me.Class6.Name = "Class6"
        Me.Class6.Width = 102
        '
        'Class7
        '
        Me.Class7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Class7.DefaultCellStyle = DataGridViewCellStyle11
        Me.Class7.HeaderText = "Class7"
        Me.Class7.MinimumWidth = 100
        Me.Class7.Name = "Class7"
        Me.Class7.Width = 102
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Location = New System.Drawing.Point(12, 8)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(297, 25)
        Me.LblTitle.TabIndex = 3
        Me.LblTitle.Text = "Compare Class Totals/Averages"
        '
        'BtnTotals
        '
        Me.BtnTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTotals.Location = New System.Drawing.Point(535, 2)
        Me.BtnTotals.Name = "BtnTotals"
        Me.BtnTotals.Size = New System.Drawing.Size(154, 37)
        Me.BtnTotals.TabIndex = 4
        Me.BtnTotals.Text = "View Totals"
        Me.BtnTotals.UseVisualStyleBackColor = True
        '
        'BtnAverages
        '
        Me.BtnAverages.Location = New System.Drawing.Point(712, 2)
        Me.BtnAverages.Name = "BtnAverages"
        Me.BtnAverages.Size = New System.Drawing.Size(215, 37)
        Me.BtnAverages.TabIndex = 4
        Me.BtnAverages.Text = "View Averages"
        Me.BtnAverages.UseVisualStyleBackColor = True
        '
        'CompareClasses
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(939, 648)
        Me.Controls.Add(Me.BtnAverages)
        Me.Controls.Add(Me.BtnTotals)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.DgvCompare)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "CompareClasses"
        Me.Text = "CompareClasses"
        CType(Me.DgvCompare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DgvCompare As Windows.Forms.DataGridView
    Friend WithEvents Norms As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class0 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class3 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class4 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class5 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class6 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Class7 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblTitle As Windows.Forms.Label
    Friend WithEvents BtnTotals As Windows.Forms.Button
    Friend WithEvents BtnAverages As Windows.Forms.Button
End Class
