<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AttendanceLog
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DgvAttendanceLog = New System.Windows.Forms.DataGridView()
        Me.MnuAttendanceLog = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiExportRtf = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiExportCSV = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiSaveClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.RtbExport = New System.Windows.Forms.RichTextBox()
        Me.SortDatesDescendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Student = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dates = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgvAttendanceLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MnuAttendanceLog.SuspendLayout()
        Me.SuspendLayout()
        '
        'DgvAttendanceLog
        '
        Me.DgvAttendanceLog.AllowUserToAddRows = False
        Me.DgvAttendanceLog.AllowUserToOrderColumns = True
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DgvAttendanceLog.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DgvAttendanceLog.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DgvAttendanceLog.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvAttendanceLog.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DgvAttendanceLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvAttendanceLog.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Student, Me.Dates, Me.Status})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvAttendanceLog.DefaultCellStyle = DataGridViewCellStyle13
        Me.DgvAttendanceLog.Location = New System.Drawing.Point(0, 30)
        Me.DgvAttendanceLog.Margin = New System.Windows.Forms.Padding(2)
        Me.DgvAttendanceLog.Name = "DgvAttendanceLog"
        Me.DgvAttendanceLog.RowHeadersWidth = 51
        Me.DgvAttendanceLog.RowTemplate.Height = 24
        Me.DgvAttendanceLog.Size = New System.Drawing.Size(342, 675)
        Me.DgvAttendanceLog.TabIndex = 8
        '
        'MnuAttendanceLog
        '
        Me.MnuAttendanceLog.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MnuAttendanceLog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MnuAttendanceLog.Location = New System.Drawing.Point(0, 0)
        Me.MnuAttendanceLog.Name = "MnuAttendanceLog"
        Me.MnuAttendanceLog.Size = New System.Drawing.Size(342, 28)
        Me.MnuAttendanceLog.TabIndex = 9
        Me.MnuAttendanceLog.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiExportRtf, Me.TmiExportCSV, Me.TmiClearAll, Me.TmiSave, Me.TmiSaveClose, Me.SortDatesDescendingToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(46, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'TmiExportRtf
        '
        Me.TmiExportRtf.Name = "TmiExportRtf"
        Me.TmiExportRtf.Size = New System.Drawing.Size(237, 26)
        Me.TmiExportRtf.Text = "Export RTF"
        '
        'TmiExportCSV
        '
        Me.TmiExportCSV.Name = "TmiExportCSV"
        Me.TmiExportCSV.Size = New System.Drawing.Size(237, 26)
        Me.TmiExportCSV.Text = "Export CSV"
        '
        'TmiClearAll
        '
        Me.TmiClearAll.Name = "TmiClearAll"
        Me.TmiClearAll.Size = New System.Drawing.Size(237, 26)
        Me.TmiClearAll.Text = "Clear All"
        '
        'TmiSave
        '
        Me.TmiSave.Name = "TmiSave"
        Me.TmiSave.Size = New System.Drawing.Size(237, 26)
        Me.TmiSave.Text = "Save"
        '
        'TmiSaveClose
        '
        Me.TmiSaveClose.Name = "TmiSaveClose"
        Me.TmiSaveClose.Size = New System.Drawing.Size(237, 26)
        Me.TmiSaveClose.Text = "Save/Close"
        '
        'RtbExport
        '
        Me.RtbExport.Location = New System.Drawing.Point(123, 407)
        Me.RtbExport.Margin = New System.Windows.Forms.Padding(2)
        Me.RtbExport.Name = "RtbExport"
        Me.RtbExport.Size = New System.Drawing.Size(98, 70)
        Me.RtbExport.TabIndex = 10
        Me.RtbExport.Text = ""
        Me.RtbExport.Visible = False
        '
        'SortDatesDescendingToolStripMenuItem
        '
        Me.SortDatesDescendingToolStripMenuItem.Name = "SortDatesDescendingToolStripMenuItem"
        Me.SortDatesDescendingToolStripMenuItem.Size = New System.Drawing.Size(237, 26)
        Me.SortDatesDescendingToolStripMenuItem.Text = "sort dates descending"
        '
        'Student
        '
        Me.Student.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Student.HeaderText = "Student"
        Me.Student.MinimumWidth = 150
        Me.Student.Name = "Student"
        Me.Student.Width = 150
        '
        'Dates
        '
        Me.Dates.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Dates.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dates.HeaderText = "Dates"
        Me.Dates.MinimumWidth = 6
        Me.Dates.Name = "Dates"
        Me.Dates.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dates.Width = 83
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.Status.DefaultCellStyle = DataGridViewCellStyle15
        Me.Status.HeaderText = "Status"
        Me.Status.MinimumWidth = 6
        Me.Status.Name = "Status"
        Me.Status.Width = 86
        '
        'AttendanceLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 743)
        Me.Controls.Add(Me.DgvAttendanceLog)
        Me.Controls.Add(Me.MnuAttendanceLog)
        Me.Controls.Add(Me.RtbExport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AttendanceLog"
        Me.Text = "AttendanceLog"
        CType(Me.DgvAttendanceLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MnuAttendanceLog.ResumeLayout(False)
        Me.MnuAttendanceLog.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents DgvAttendanceLog As DataGridView
    Friend WithEvents MnuAttendanceLog As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TmiExportRtf As ToolStripMenuItem
    Friend WithEvents TmiExportCSV As ToolStripMenuItem
    Friend WithEvents TmiClearAll As ToolStripMenuItem
    Friend WithEvents TmiSave As ToolStripMenuItem
    Friend WithEvents TmiSaveClose As ToolStripMenuItem
    Friend WithEvents RtbExport As RichTextBox
    Friend WithEvents SortDatesDescendingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Student As DataGridViewTextBoxColumn
    Friend WithEvents Dates As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
End Class
