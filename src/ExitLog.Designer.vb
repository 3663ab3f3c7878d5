<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExitLog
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
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExitLog))
        Me.DgvExitLog = New System.Windows.Forms.DataGridView()
        Me.Student = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dates = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timeout = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeIn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reason = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PromptedInfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RtbExport = New System.Windows.Forms.RichTextBox()
        Me.MnuExitLog = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiExportRtf = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiExportCSV = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiSaveClose = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DgvExitLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MnuExitLog.SuspendLayout()
        Me.SuspendLayout()
        '
        'DgvExitLog
        '
        Me.DgvExitLog.AllowUserToAddRows = False
        Me.DgvExitLog.AllowUserToDeleteRows = False
        Me.DgvExitLog.AllowUserToOrderColumns = True
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DgvExitLog.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DgvExitLog.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DgvExitLog.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvExitLog.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvExitLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvExitLog.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Student, Me.Dates, Me.Timeout, Me.TimeIn, Me.TotalTime, Me.Reason, Me.PromptedInfo})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvExitLog.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgvExitLog.Location = New System.Drawing.Point(-1, 30)
        Me.DgvExitLog.Margin = New System.Windows.Forms.Padding(2)
        Me.DgvExitLog.Name = "DgvExitLog"
        Me.DgvExitLog.RowHeadersVisible = False
        Me.DgvExitLog.RowHeadersWidth = 51
        Me.DgvExitLog.RowTemplate.Height = 24
        Me.DgvExitLog.Size = New System.Drawing.Size(1026, 675)
        Me.DgvExitLog.TabIndex = 1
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
        Me.Dates.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.Dates.DefaultCellStyle = DataGridViewCellStyle3
        Me.Dates.HeaderText = "Date"
        Me.Dates.MinimumWidth = 6
        Me.Dates.Name = "Dates"
        Me.Dates.Width = 74
        '
        'Timeout
        '
        Me.Timeout.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.Timeout.DefaultCellStyle = DataGridViewCellStyle4
        Me.Timeout.HeaderText = "Time_Out"
        Me.Timeout.MinimumWidth = 6
        Me.Timeout.Name = "Timeout"
        Me.Timeout.Width = 111
        '
        'TimeIn
        '
        Me.TimeIn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.TimeIn.DefaultCellStyle = DataGridViewCellStyle5
        Me.TimeIn.HeaderText = "Time_In"
        Me.TimeIn.MinimumWidth = 6
        Me.TimeIn.Name = "TimeIn"
        Me.TimeIn.Width = 97
        '
        'TotalTime
        '
        Me.TotalTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.TotalTime.DefaultCellStyle = DataGridViewCellStyle7
        Me.TotalTime.HeaderText = "Total_Time"
        Me.TotalTime.MinimumWidth = 6
        Me.TotalTime.Name = "TotalTime"
        Me.TotalTime.Width = 121
        '
        'Reason
        '
        Me.Reason.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Reason.HeaderText = "Reason"
        Me.Reason.MinimumWidth = 6
        Me.Reason.Name = "Reason"
        Me.Reason.Width = 95
        '
        'PromptedInfo
        '
        Me.PromptedInfo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.PromptedInfo.HeaderText = "Prompted_Information"
        Me.PromptedInfo.MinimumWidth = 6
        Me.PromptedInfo.Name = "PromptedInfo"
        Me.PromptedInfo.Width = 202
        '
        'RtbExport
        '
        Me.RtbExport.Location = New System.Drawing.Point(431, 680)
        Me.RtbExport.Margin = New System.Windows.Forms.Padding(2)
        Me.RtbExport.Name = "RtbExport"
        Me.RtbExport.Size = New System.Drawing.Size(98, 70)
        Me.RtbExport.TabIndex = 4
        Me.RtbExport.Text = ""
        Me.RtbExport.Visible = False
        '
        'MnuExitLog
        '
        Me.MnuExitLog.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MnuExitLog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MnuExitLog.Location = New System.Drawing.Point(0, 0)
        Me.MnuExitLog.Name = "MnuExitLog"
        Me.MnuExitLog.Size = New System.Drawing.Size(1025, 28)
        Me.MnuExitLog.TabIndex = 7
        Me.MnuExitLog.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiExportRtf, Me.TmiExportCSV, Me.TmiClearAll, Me.TmiSave, Me.TmiSaveClose})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(46, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'TmiExportRtf
        '
        Me.TmiExportRtf.Name = "TmiExportRtf"
        Me.TmiExportRtf.Size = New System.Drawing.Size(224, 26)
        Me.TmiExportRtf.Text = "Export RTF"
        '
        'TmiExportCSV
        '
        Me.TmiExportCSV.Name = "TmiExportCSV"
        Me.TmiExportCSV.Size = New System.Drawing.Size(224, 26)
        Me.TmiExportCSV.Text = "Export CSV"
        '
        'TmiClearAll
        '
        Me.TmiClearAll.Name = "TmiClearAll"
        Me.TmiClearAll.Size = New System.Drawing.Size(224, 26)
        Me.TmiClearAll.Text = "Clear All"
        '
        'TmiSave
        '
        Me.TmiSave.Name = "TmiSave"
        Me.TmiSave.Size = New System.Drawing.Size(224, 26)
        Me.TmiSave.Text = "Save"
        '
        'TmiSaveClose
        '
        Me.TmiSaveClose.Name = "TmiSaveClose"
        Me.TmiSaveClose.Size = New System.Drawing.Size(224, 26)
        Me.TmiSaveClose.Text = "Save/Close"
        '
        'ExitLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1025, 777)
        Me.Controls.Add(Me.DgvExitLog)
        Me.Controls.Add(Me.RtbExport)
        Me.Controls.Add(Me.MnuExitLog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MnuExitLog
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "ExitLog"
        Me.Text = "Exit Log"
        CType(Me.DgvExitLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MnuExitLog.ResumeLayout(False)
        Me.MnuExitLog.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DgvExitLog As System.Windows.Forms.DataGridView
    Friend WithEvents RtbExport As System.Windows.Forms.RichTextBox
    Friend WithEvents Student As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dates As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timeout As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeIn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Reason As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PromptedInfo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MnuExitLog As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmiExportRtf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmiExportCSV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmiClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmiSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmiSaveClose As System.Windows.Forms.ToolStripMenuItem
End Class
