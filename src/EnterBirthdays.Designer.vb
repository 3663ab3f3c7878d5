<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnterBirthdays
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnterBirthdays))
        Me.dgvEnterBDays = New System.Windows.Forms.DataGridView()
        Me.StudentName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirthDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Celebrated = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.BtnOk = New System.Windows.Forms.Button()
        CType(Me.dgvEnterBDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvEnterBDays
        '
        Me.dgvEnterBDays.AllowUserToAddRows = False
        Me.dgvEnterBDays.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvEnterBDays.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEnterBDays.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvEnterBDays.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEnterBDays.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StudentName, Me.BirthDay, Me.Reference, Me.Celebrated})
        Me.dgvEnterBDays.Location = New System.Drawing.Point(11, 112)
        Me.dgvEnterBDays.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvEnterBDays.Name = "dgvEnterBDays"
        Me.dgvEnterBDays.RowHeadersVisible = False
        Me.dgvEnterBDays.RowHeadersWidth = 51
        Me.dgvEnterBDays.RowTemplate.Height = 24
        Me.dgvEnterBDays.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvEnterBDays.Size = New System.Drawing.Size(471, 710)
        Me.dgvEnterBDays.TabIndex = 1
        '
        'StudentName
        '
        Me.StudentName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentName.DefaultCellStyle = DataGridViewCellStyle2
        Me.StudentName.HeaderText = "Student Name"
        Me.StudentName.MinimumWidth = 100
        Me.StudentName.Name = "StudentName"
        Me.StudentName.ReadOnly = True
        Me.StudentName.Width = 117
        '
        'BirthDay
        '
        Me.BirthDay.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BirthDay.DefaultCellStyle = DataGridViewCellStyle3
        Me.BirthDay.HeaderText = "Birth Day (mm/dd)"
        Me.BirthDay.MaxInputLength = 5
        Me.BirthDay.MinimumWidth = 100
        Me.BirthDay.Name = "BirthDay"
        Me.BirthDay.Width = 138
        '
        'Reference
        '
        Me.Reference.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Reference.HeaderText = ""
        Me.Reference.MinimumWidth = 6
        Me.Reference.Name = "Reference"
        Me.Reference.ReadOnly = True
        Me.Reference.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Reference.Visible = False
        Me.Reference.Width = 125
        '
        'Celebrated
        '
        Me.Celebrated.HeaderText = "Celebrated"
        Me.Celebrated.MinimumWidth = 6
        Me.Celebrated.Name = "Celebrated"
        Me.Celebrated.Width = 83
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(11, 12)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(111, 57)
        Me.BtnCancel.TabIndex = 2
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(128, 12)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(111, 57)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'BtnOk
        '
        Me.BtnOk.Location = New System.Drawing.Point(245, 12)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(111, 57)
        Me.BtnOk.TabIndex = 2
        Me.BtnOk.Text = "Ok"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'EnterBirthdays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(603, 765)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.dgvEnterBDays)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "EnterBirthdays"
        Me.Text = "EnterBirthdays"
        CType(Me.dgvEnterBDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvEnterBDays As DataGridView
    Friend WithEvents BtnCancel As Button
    Friend WithEvents BtnSave As Button
    Friend WithEvents BtnOk As Button
    Friend WithEvents StudentName As DataGridViewTextBoxColumn
    Friend WithEvents BirthDay As DataGridViewTextBoxColumn
    Friend WithEvents Reference As DataGridViewTextBoxColumn
    Friend WithEvents Celebrated As DataGridViewCheckBoxColumn
End Class
