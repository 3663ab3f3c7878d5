<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SetBuilder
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetBuilder))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.rtbImport = New System.Windows.Forms.RichTextBox()
        Me.cmsCutCopyPaste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tmiCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmiCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmiPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.lblLesson = New System.Windows.Forms.Label()
        Me.BtnCourseFile = New System.Windows.Forms.Button()
        Me.LblDifficulty = New System.Windows.Forms.Label()
        Me.lblCourse = New System.Windows.Forms.Label()
        Me.cmbLesson = New System.Windows.Forms.ComboBox()
        Me.cmbUnit = New System.Windows.Forms.ComboBox()
        Me.txtCourse = New System.Windows.Forms.TextBox()
        Me.dgvImport = New System.Windows.Forms.DataGridView()
        Me.CmsSelected = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TmiCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom = New System.Windows.Forms.Label()
        Me.cmbCustom = New System.Windows.Forms.ComboBox()
        Me.rbEasy = New System.Windows.Forms.RadioButton()
        Me.rbMedium = New System.Windows.Forms.RadioButton()
        Me.rbHard = New System.Windows.Forms.RadioButton()
        Me.rbDifficult = New System.Windows.Forms.RadioButton()
        Me.picBrowseSet = New System.Windows.Forms.PictureBox()
        Me.TxtSetFile = New System.Windows.Forms.TextBox()
        Me.lblSetFile = New System.Windows.Forms.Label()
        Me.ofdQnAFolder = New System.Windows.Forms.OpenFileDialog()
        Me.lblImport = New System.Windows.Forms.Label()
        Me.btnAddRow = New System.Windows.Forms.Button()
        Me.btnMoveUp = New System.Windows.Forms.Button()
        Me.btnMoveDown = New System.Windows.Forms.Button()
        Me.TTSetBuilder = New System.Windows.Forms.ToolTip(Me.components)
        Me.fbdQnaPath = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnRenumber = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cbUseNowFlash = New System.Windows.Forms.CheckBox()
        Me.btnDeleteChecked = New System.Windows.Forms.Button()
        Me.CbUseNowPractice = New System.Windows.Forms.CheckBox()
        Me.CbAddToCourse = New System.Windows.Forms.CheckBox()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.BtnSaveAs = New System.Windows.Forms.Button()
        Me.BtnClearUp = New System.Windows.Forms.Button()
        Me.CbRemove = New System.Windows.Forms.CheckBox()
        Me.BtnFill = New System.Windows.Forms.Button()
        Me.LblSubTitle = New System.Windows.Forms.Label()
        Me.PanSet = New System.Windows.Forms.Panel()
        Me.PanDifficulty = New System.Windows.Forms.Panel()
        Me.PanNames = New System.Windows.Forms.Panel()
        Me.PanImport = New System.Windows.Forms.Panel()
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lesson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Custom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Difficult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sequence = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BtnUncheck = New System.Windows.Forms.Button()
        Me.cmsCutCopyPaste.SuspendLayout()
        CType(Me.dgvImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CmsSelected.SuspendLayout()
        CType(Me.picBrowseSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanSet.SuspendLayout()
        Me.PanDifficulty.SuspendLayout()
        Me.PanNames.SuspendLayout()
        Me.PanImport.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtbImport
        '
        Me.rtbImport.AcceptsTab = True
        Me.rtbImport.ContextMenuStrip = Me.cmsCutCopyPaste
        Me.rtbImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbImport.Location = New System.Drawing.Point(2, 165)
        Me.rtbImport.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.rtbImport.Name = "rtbImport"
        Me.rtbImport.Size = New System.Drawing.Size(1010, 200)
        Me.rtbImport.TabIndex = 11
        Me.rtbImport.TabStop = False
        Me.rtbImport.Text = ""
        '
        'cmsCutCopyPaste
        '
        Me.cmsCutCopyPaste.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsCutCopyPaste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiCut, Me.tmiCopy, Me.tmiPaste})
        Me.cmsCutCopyPaste.Name = "cmsCutCopyPaste"
        Me.cmsCutCopyPaste.Size = New System.Drawing.Size(173, 76)
        '
        'tmiCut
        '
        Me.tmiCut.Name = "tmiCut"
        Me.tmiCut.Size = New System.Drawing.Size(172, 24)
        Me.tmiCut.Text = "Cut (Cntrl-X)"
        '
        'tmiCopy
        '
        Me.tmiCopy.Name = "tmiCopy"
        Me.tmiCopy.Size = New System.Drawing.Size(172, 24)
        Me.tmiCopy.Text = "Copy (Cntrl-C)"
        '
        'tmiPaste
        '
        Me.tmiPaste.Name = "tmiPaste"
        Me.tmiPaste.Size = New System.Drawing.Size(172, 24)
        Me.tmiPaste.Text = "Paste (Cntrl-V)"
        '
        'btnImport
        '
        Me.btnImport.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnImport.BackColor = System.Drawing.SystemColors.Info
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Location = New System.Drawing.Point(220, -2)
        Me.btnImport.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(114, 40)
        Me.btnImport.TabIndex = 16
        Me.btnImport.TabStop = False
        Me.btnImport.Text = "Import ↓"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(219, 365)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(94, 40)
        Me.btnClear.TabIndex = 14
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "Clear ↓"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblUnit
        '
        Me.lblUnit.AutoSize = True
        Me.lblUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnit.Location = New System.Drawing.Point(35, 44)
        Me.lblUnit.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(103, 25)
        Me.lblUnit.TabIndex = 0
        Me.lblUnit.Text = "Unit Name"
        '
        'lblLesson
        '
        Me.lblLesson.AutoSize = True
        Me.lblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLesson.Location = New System.Drawing.Point(62, 84)
        Me.lblLesson.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLesson.Name = "lblLesson"
        Me.lblLesson.Size = New System.Drawing.Size(76, 25)
        Me.lblLesson.TabIndex = 0
        Me.lblLesson.Text = "Lesson"
        '
        'BtnCourseFile
        '
        Me.BtnCourseFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCourseFile.Location = New System.Drawing.Point(285, 109)
        Me.BtnCourseFile.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.BtnCourseFile.Name = "BtnCourseFile"
        Me.BtnCourseFile.Size = New System.Drawing.Size(202, 48)
        Me.BtnCourseFile.TabIndex = 0
        Me.BtnCourseFile.Text = "Open Course Set file"
        Me.BtnCourseFile.UseVisualStyleBackColor = True
        '
        'LblDifficulty
        '
        Me.LblDifficulty.AutoSize = True
        Me.LblDifficulty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDifficulty.Location = New System.Drawing.Point(6, 14)
        Me.LblDifficulty.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblDifficulty.Name = "LblDifficulty"
        Me.LblDifficulty.Size = New System.Drawing.Size(91, 20)
        Me.LblDifficulty.TabIndex = 0
        Me.LblDifficulty.Text = "Difficulty:"
        '
        'lblCourse
        '
        Me.lblCourse.AutoSize = True
        Me.lblCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCourse.Location = New System.Drawing.Point(5, 0)
        Me.lblCourse.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblCourse.Name = "lblCourse"
        Me.lblCourse.Size = New System.Drawing.Size(133, 25)
        Me.lblCourse.TabIndex = 0
        Me.lblCourse.Text = "Course Name"
        '
        'cmbLesson
        '
        Me.cmbLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLesson.FormattingEnabled = True
        Me.cmbLesson.Location = New System.Drawing.Point(140, 80)
        Me.cmbLesson.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.cmbLesson.Name = "cmbLesson"
        Me.cmbLesson.Size = New System.Drawing.Size(250, 33)
        Me.cmbLesson.Sorted = True
        Me.cmbLesson.TabIndex = 2
        '
        'cmbUnit
        '
        Me.cmbUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUnit.FormattingEnabled = True
        Me.cmbUnit.Location = New System.Drawing.Point(140, 40)
        Me.cmbUnit.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.cmbUnit.Name = "cmbUnit"
        Me.cmbUnit.Size = New System.Drawing.Size(250, 33)
        Me.cmbUnit.Sorted = True
        Me.cmbUnit.TabIndex = 1
        '
        'txtCourse
        '
        Me.txtCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourse.Location = New System.Drawing.Point(140, 2)
        Me.txtCourse.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtCourse.Name = "txtCourse"
        Me.txtCourse.ReadOnly = True
        Me.txtCourse.Size = New System.Drawing.Size(250, 30)
        Me.txtCourse.TabIndex = 0
        Me.txtCourse.TabStop = False
        '
        'dgvImport
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvImport.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvImport.ColumnHeadersHeight = 29
        Me.dgvImport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvImport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Unit, Me.Lesson, Me.Custom, Me.Difficult, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Sequence, Me.cbSelect})
        Me.dgvImport.ContextMenuStrip = Me.CmsSelected
        Me.dgvImport.Location = New System.Drawing.Point(2, 409)
        Me.dgvImport.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.dgvImport.Name = "dgvImport"
        Me.dgvImport.RowHeadersWidth = 51
        Me.dgvImport.RowTemplate.Height = 24
        Me.dgvImport.Size = New System.Drawing.Size(1128, 200)
        Me.dgvImport.TabIndex = 20
        '
        'CmsSelected
        '
        Me.CmsSelected.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsSelected.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiCheck, Me.TmiDelete})
        Me.CmsSelected.Name = "CmsSelected"
        Me.CmsSelected.Size = New System.Drawing.Size(123, 52)
        '
        'TmiCheck
        '
        Me.TmiCheck.Name = "TmiCheck"
        Me.TmiCheck.Size = New System.Drawing.Size(122, 24)
        Me.TmiCheck.Text = "Check"
        '
        'TmiDelete
        '
        Me.TmiDelete.Name = "TmiDelete"
        Me.TmiDelete.Size = New System.Drawing.Size(122, 24)
        Me.TmiDelete.Text = "Delete"
        '
        'lblCustom
        '
        Me.lblCustom.AutoSize = True
        Me.lblCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom.Location = New System.Drawing.Point(34, 124)
        Me.lblCustom.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblCustom.Name = "lblCustom"
        Me.lblCustom.Size = New System.Drawing.Size(104, 25)
        Me.lblCustom.TabIndex = 0
        Me.lblCustom.Text = "Custom ID"
        '
        'cmbCustom
        '
        Me.cmbCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustom.FormattingEnabled = True
        Me.cmbCustom.Location = New System.Drawing.Point(140, 120)
        Me.cmbCustom.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.cmbCustom.Name = "cmbCustom"
        Me.cmbCustom.Size = New System.Drawing.Size(250, 33)
        Me.cmbCustom.Sorted = True
        Me.cmbCustom.TabIndex = 3
        '
        'rbEasy
        '
        Me.rbEasy.AutoSize = True
        Me.rbEasy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEasy.Location = New System.Drawing.Point(26, 39)
        Me.rbEasy.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.rbEasy.Name = "rbEasy"
        Me.rbEasy.Size = New System.Drawing.Size(71, 24)
        Me.rbEasy.TabIndex = 4
        Me.rbEasy.TabStop = True
        Me.rbEasy.Text = "Easy"
        Me.rbEasy.UseVisualStyleBackColor = True
        '
        'rbMedium
        '
        Me.rbMedium.AutoSize = True
        Me.rbMedium.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMedium.Location = New System.Drawing.Point(26, 69)
        Me.rbMedium.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.rbMedium.Name = "rbMedium"
        Me.rbMedium.Size = New System.Drawing.Size(95, 24)
        Me.rbMedium.TabIndex = 5
        Me.rbMedium.TabStop = True
        Me.rbMedium.Text = "Medium"
        Me.rbMedium.UseVisualStyleBackColor = True
        '
        'rbHard
        '
        Me.rbHard.AutoSize = True
        Me.rbHard.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHard.Location = New System.Drawing.Point(26, 99)
        Me.rbHard.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.rbHard.Name = "rbHard"
        Me.rbHard.Size = New System.Drawing.Size(71, 24)
        Me.rbHard.TabIndex = 6
        Me.rbHard.TabStop = True
        Me.rbHard.Text = "Hard"
        Me.rbHard.UseVisualStyleBackColor = True
        '
        'rbDifficult
        '
        Me.rbDifficult.AutoSize = True
        Me.rbDifficult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDifficult.Location = New System.Drawing.Point(26, 129)
        Me.rbDifficult.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.rbDifficult.Name = "rbDifficult"
        Me.rbDifficult.Size = New System.Drawing.Size(97, 24)
        Me.rbDifficult.TabIndex = 7
        Me.rbDifficult.TabStop = True
        Me.rbDifficult.Text = "Difficult"
        Me.rbDifficult.UseVisualStyleBackColor = True
        '
        'picBrowseSet
        '
        Me.picBrowseSet.Image = CType(resources.GetObject("picBrowseSet.Image"), System.Drawing.Image)
        Me.picBrowseSet.Location = New System.Drawing.Point(446, 62)
        Me.picBrowseSet.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.picBrowseSet.Name = "picBrowseSet"
        Me.picBrowseSet.Size = New System.Drawing.Size(36, 38)
        Me.picBrowseSet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBrowseSet.TabIndex = 61
        Me.picBrowseSet.TabStop = False
        '
        'TxtSetFile
        '
        Me.TxtSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSetFile.Location = New System.Drawing.Point(144, 65)
        Me.TxtSetFile.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtSetFile.Name = "TxtSetFile"
        Me.TxtSetFile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtSetFile.Size = New System.Drawing.Size(296, 30)
        Me.TxtSetFile.TabIndex = 8
        Me.TxtSetFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSetFile
        '
        Me.lblSetFile.AutoSize = True
        Me.lblSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetFile.Location = New System.Drawing.Point(8, 66)
        Me.lblSetFile.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lblSetFile.Name = "lblSetFile"
        Me.lblSetFile.Size = New System.Drawing.Size(138, 25)
        Me.lblSetFile.TabIndex = 0
        Me.lblSetFile.Text = "Set to add/edit"
        '
        'lblImport
        '
        Me.lblImport.AutoSize = True
        Me.lblImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImport.Location = New System.Drawing.Point(10, 102)
        Me.lblImport.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblImport.Name = "lblImport"
        Me.lblImport.Size = New System.Drawing.Size(273, 50)
        Me.lblImport.TabIndex = 65
        Me.lblImport.Text = "To import, paste tab-delimited " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text here ↓, then click ""Import"""
        '
        'btnAddRow
        '
        Me.btnAddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddRow.Location = New System.Drawing.Point(649, 362)
        Me.btnAddRow.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnAddRow.Name = "btnAddRow"
        Me.btnAddRow.Size = New System.Drawing.Size(122, 40)
        Me.btnAddRow.TabIndex = 17
        Me.btnAddRow.Text = "Add Row ↓"
        Me.btnAddRow.UseVisualStyleBackColor = True
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnMoveUp.Location = New System.Drawing.Point(1150, 462)
        Me.btnMoveUp.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(30, 72)
        Me.btnMoveUp.TabIndex = 27
        Me.btnMoveUp.Text = Global.Microsoft.VisualBasic.ChrW(&HF0E9)
        Me.TTSetBuilder.SetToolTip(Me.btnMoveUp, "Move Selected Up")
        Me.btnMoveUp.UseVisualStyleBackColor = True
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnMoveDown.Location = New System.Drawing.Point(1150, 538)
        Me.btnMoveDown.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(30, 72)
        Me.btnMoveDown.TabIndex = 28
        Me.btnMoveDown.Text = Global.Microsoft.VisualBasic.ChrW(&HF0EA)
        Me.TTSetBuilder.SetToolTip(Me.btnMoveDown, "Move Selected Down")
        Me.btnMoveDown.UseVisualStyleBackColor = True
        '
        'btnRenumber
        '
        Me.btnRenumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRenumber.Location = New System.Drawing.Point(771, 362)
        Me.btnRenumber.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnRenumber.Name = "btnRenumber"
        Me.btnRenumber.Size = New System.Drawing.Size(126, 40)
        Me.btnRenumber.TabIndex = 18
        Me.btnRenumber.Text = "Renumber ↓"
        Me.btnRenumber.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(674, 618)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(98, 45)
        Me.BtnSave.TabIndex = 24
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(916, 618)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 45)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbUseNowFlash
        '
        Me.cbUseNowFlash.AutoSize = True
        Me.cbUseNowFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUseNowFlash.Location = New System.Drawing.Point(2, 614)
        Me.cbUseNowFlash.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbUseNowFlash.Name = "cbUseNowFlash"
        Me.cbUseNowFlash.Size = New System.Drawing.Size(196, 54)
        Me.cbUseNowFlash.TabIndex = 21
        Me.cbUseNowFlash.Text = "Use this for current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flash XML file"
        Me.cbUseNowFlash.UseVisualStyleBackColor = True
        '
        'btnDeleteChecked
        '
        Me.btnDeleteChecked.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteChecked.Location = New System.Drawing.Point(898, 362)
        Me.btnDeleteChecked.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnDeleteChecked.Name = "btnDeleteChecked"
        Me.btnDeleteChecked.Size = New System.Drawing.Size(112, 40)
        Me.btnDeleteChecked.TabIndex = 19
        Me.btnDeleteChecked.Text = "Delete √"
        Me.btnDeleteChecked.UseVisualStyleBackColor = True
        '
        'CbUseNowPractice
        '
        Me.CbUseNowPractice.AutoSize = True
        Me.CbUseNowPractice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbUseNowPractice.Location = New System.Drawing.Point(244, 615)
        Me.CbUseNowPractice.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CbUseNowPractice.Name = "CbUseNowPractice"
        Me.CbUseNowPractice.Size = New System.Drawing.Size(196, 54)
        Me.CbUseNowPractice.TabIndex = 22
        Me.CbUseNowPractice.Text = "Use this for current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Practice Xml file"
        Me.CbUseNowPractice.UseVisualStyleBackColor = True
        '
        'CbAddToCourse
        '
        Me.CbAddToCourse.AutoSize = True
        Me.CbAddToCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAddToCourse.Location = New System.Drawing.Point(464, 618)
        Me.CbAddToCourse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CbAddToCourse.Name = "CbAddToCourse"
        Me.CbAddToCourse.Size = New System.Drawing.Size(169, 54)
        Me.CbAddToCourse.TabIndex = 23
        Me.CbAddToCourse.Text = "Add this to the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "course XML file"
        Me.CbAddToCourse.UseVisualStyleBackColor = True
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(6, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(481, 29)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "Create Edit Question/Answer Set Files"
        '
        'BtnSaveAs
        '
        Me.BtnSaveAs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveAs.Location = New System.Drawing.Point(784, 618)
        Me.BtnSaveAs.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.BtnSaveAs.Name = "BtnSaveAs"
        Me.BtnSaveAs.Size = New System.Drawing.Size(134, 45)
        Me.BtnSaveAs.TabIndex = 25
        Me.BtnSaveAs.Text = "Save As...."
        Me.BtnSaveAs.UseVisualStyleBackColor = True
        '
        'BtnClearUp
        '
        Me.BtnClearUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearUp.Location = New System.Drawing.Point(129, 362)
        Me.BtnClearUp.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnClearUp.Name = "BtnClearUp"
        Me.BtnClearUp.Size = New System.Drawing.Size(104, 40)
        Me.BtnClearUp.TabIndex = 13
        Me.BtnClearUp.Text = "Clear 🡑"
        Me.BtnClearUp.UseVisualStyleBackColor = True
        '
        'CbRemove
        '
        Me.CbRemove.AutoSize = True
        Me.CbRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbRemove.Location = New System.Drawing.Point(12, 2)
        Me.CbRemove.Margin = New System.Windows.Forms.Padding(2)
        Me.CbRemove.Name = "CbRemove"
        Me.CbRemove.Size = New System.Drawing.Size(150, 29)
        Me.CbRemove.TabIndex = 15
        Me.CbRemove.Text = "Remove links"
        Me.CbRemove.UseVisualStyleBackColor = True
        '
        'BtnFill
        '
        Me.BtnFill.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFill.Location = New System.Drawing.Point(2, 362)
        Me.BtnFill.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnFill.Name = "BtnFill"
        Me.BtnFill.Size = New System.Drawing.Size(135, 44)
        Me.BtnFill.TabIndex = 12
        Me.BtnFill.Text = "Fill Cols 1-4 ↓"
        Me.BtnFill.UseVisualStyleBackColor = True
        '
        'LblSubTitle
        '
        Me.LblSubTitle.AutoSize = True
        Me.LblSubTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSubTitle.Location = New System.Drawing.Point(32, 41)
        Me.LblSubTitle.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.LblSubTitle.Name = "LblSubTitle"
        Me.LblSubTitle.Size = New System.Drawing.Size(29, 20)
        Me.LblSubTitle.TabIndex = 0
        Me.LblSubTitle.Text = "    "
        '
        'PanSet
        '
        Me.PanSet.BackColor = System.Drawing.SystemColors.Info
        Me.PanSet.Controls.Add(Me.lblImport)
        Me.PanSet.Controls.Add(Me.LblTitle)
        Me.PanSet.Controls.Add(Me.picBrowseSet)
        Me.PanSet.Controls.Add(Me.BtnCourseFile)
        Me.PanSet.Controls.Add(Me.TxtSetFile)
        Me.PanSet.Controls.Add(Me.lblSetFile)
        Me.PanSet.Controls.Add(Me.LblSubTitle)
        Me.PanSet.Location = New System.Drawing.Point(542, 8)
        Me.PanSet.Margin = New System.Windows.Forms.Padding(2)
        Me.PanSet.Name = "PanSet"
        Me.PanSet.Size = New System.Drawing.Size(498, 159)
        Me.PanSet.TabIndex = 79
        '
        'PanDifficulty
        '
        Me.PanDifficulty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanDifficulty.Controls.Add(Me.rbHard)
        Me.PanDifficulty.Controls.Add(Me.rbEasy)
        Me.PanDifficulty.Controls.Add(Me.rbMedium)
        Me.PanDifficulty.Controls.Add(Me.LblDifficulty)
        Me.PanDifficulty.Controls.Add(Me.rbDifficult)
        Me.PanDifficulty.Location = New System.Drawing.Point(402, 8)
        Me.PanDifficulty.Margin = New System.Windows.Forms.Padding(2)
        Me.PanDifficulty.Name = "PanDifficulty"
        Me.PanDifficulty.Size = New System.Drawing.Size(135, 158)
        Me.PanDifficulty.TabIndex = 80
        '
        'PanNames
        '
        Me.PanNames.BackColor = System.Drawing.SystemColors.Info
        Me.PanNames.Controls.Add(Me.txtCourse)
        Me.PanNames.Controls.Add(Me.lblCourse)
        Me.PanNames.Controls.Add(Me.cmbUnit)
        Me.PanNames.Controls.Add(Me.lblUnit)
        Me.PanNames.Controls.Add(Me.cmbCustom)
        Me.PanNames.Controls.Add(Me.lblLesson)
        Me.PanNames.Controls.Add(Me.cmbLesson)
        Me.PanNames.Controls.Add(Me.lblCustom)
        Me.PanNames.Location = New System.Drawing.Point(2, 8)
        Me.PanNames.Margin = New System.Windows.Forms.Padding(2)
        Me.PanNames.Name = "PanNames"
        Me.PanNames.Size = New System.Drawing.Size(392, 159)
        Me.PanNames.TabIndex = 81
        '
        'PanImport
        '
        Me.PanImport.BackColor = System.Drawing.SystemColors.Info
        Me.PanImport.Controls.Add(Me.CbRemove)
        Me.PanImport.Controls.Add(Me.btnImport)
        Me.PanImport.Location = New System.Drawing.Point(321, 365)
        Me.PanImport.Margin = New System.Windows.Forms.Padding(2)
        Me.PanImport.Name = "PanImport"
        Me.PanImport.Size = New System.Drawing.Size(345, 42)
        Me.PanImport.TabIndex = 82
        '
        'Unit
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle2
        Me.Unit.HeaderText = "Unit"
        Me.Unit.MinimumWidth = 2
        Me.Unit.Name = "Unit"
        Me.Unit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Unit.Width = 75
        '
        'Lesson
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lesson.DefaultCellStyle = DataGridViewCellStyle3
        Me.Lesson.HeaderText = "Lesson"
        Me.Lesson.MinimumWidth = 2
        Me.Lesson.Name = "Lesson"
        Me.Lesson.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lesson.Width = 105
        '
        'Custom
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom.DefaultCellStyle = DataGridViewCellStyle4
        Me.Custom.HeaderText = "Custom"
        Me.Custom.MinimumWidth = 2
        Me.Custom.Name = "Custom"
        Me.Custom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Custom.Width = 109
        '
        'Difficult
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difficult.DefaultCellStyle = DataGridViewCellStyle5
        Me.Difficult.HeaderText = "Diff"
        Me.Difficult.MinimumWidth = 2
        Me.Difficult.Name = "Difficult"
        Me.Difficult.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Difficult.Width = 69
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "Question"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 2
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 300
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.HeaderText = "Answer"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 2
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'Sequence
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sequence.DefaultCellStyle = DataGridViewCellStyle8
        Me.Sequence.HeaderText = "#"
        Me.Sequence.MinimumWidth = 2
        Me.Sequence.Name = "Sequence"
        Me.Sequence.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Sequence.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Sequence.Width = 52
        '
        'cbSelect
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.NullValue = False
        Me.cbSelect.DefaultCellStyle = DataGridViewCellStyle9
        Me.cbSelect.HeaderText = "√"
        Me.cbSelect.MinimumWidth = 2
        Me.cbSelect.Name = "cbSelect"
        Me.cbSelect.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cbSelect.Width = 52
        '
        'BtnUncheck
        '
        Me.BtnUncheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUncheck.Location = New System.Drawing.Point(1022, 363)
        Me.BtnUncheck.Name = "BtnUncheck"
        Me.BtnUncheck.Size = New System.Drawing.Size(158, 38)
        Me.BtnUncheck.TabIndex = 83
        Me.BtnUncheck.Text = "Uncheck All"
        Me.BtnUncheck.UseVisualStyleBackColor = True
        '
        'SetBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1222, 674)
        Me.Controls.Add(Me.BtnUncheck)
        Me.Controls.Add(Me.PanImport)
        Me.Controls.Add(Me.PanNames)
        Me.Controls.Add(Me.PanDifficulty)
        Me.Controls.Add(Me.PanSet)
        Me.Controls.Add(Me.BtnFill)
        Me.Controls.Add(Me.BtnClearUp)
        Me.Controls.Add(Me.btnDeleteChecked)
        Me.Controls.Add(Me.CbUseNowPractice)
        Me.Controls.Add(Me.CbAddToCourse)
        Me.Controls.Add(Me.cbUseNowFlash)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.BtnSaveAs)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.btnRenumber)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.btnAddRow)
        Me.Controls.Add(Me.dgvImport)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.rtbImport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.MaximizeBox = False
        Me.Name = "SetBuilder"
        Me.Text = "SetBuilder"
        Me.cmsCutCopyPaste.ResumeLayout(False)
        CType(Me.dgvImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmsSelected.ResumeLayout(False)
        CType(Me.picBrowseSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanSet.ResumeLayout(False)
        Me.PanSet.PerformLayout()
        Me.PanDifficulty.ResumeLayout(False)
        Me.PanDifficulty.PerformLayout()
        Me.PanNames.ResumeLayout(False)
        Me.PanNames.PerformLayout()
        Me.PanImport.ResumeLayout(False)
        Me.PanImport.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rtbImport As Windows.Forms.RichTextBox
    Friend WithEvents btnImport As Windows.Forms.Button
    Friend WithEvents btnClear As Windows.Forms.Button
    Friend WithEvents lblUnit As Windows.Forms.Label
    Friend WithEvents lblLesson As Windows.Forms.Label
    Friend WithEvents BtnCourseFile As Windows.Forms.Button
    Friend WithEvents LblDifficulty As Windows.Forms.Label
    Friend WithEvents lblCourse As Windows.Forms.Label
    Friend WithEvents cmbLesson As Windows.Forms.ComboBox
    Friend WithEvents cmbUnit As Windows.Forms.ComboBox
    Friend WithEvents txtCourse As Windows.Forms.TextBox
    Friend WithEvents dgvImport As Windows.Forms.DataGridView
    Friend WithEvents lblCustom As Windows.Forms.Label
    Friend WithEvents cmbCustom As Windows.Forms.ComboBox
    Friend WithEvents rbEasy As Windows.Forms.RadioButton
    Friend WithEvents rbMedium As Windows.Forms.RadioButton
    Friend WithEvents rbHard As Windows.Forms.RadioButton
    Friend WithEvents rbDifficult As Windows.Forms.RadioButton
    Friend WithEvents cmsCutCopyPaste As Windows.Forms.ContextMenuStrip
    Friend WithEvents tmiCut As Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiCopy As Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiPaste As Windows.Forms.ToolStripMenuItem
    Friend WithEvents picBrowseSet As Windows.Forms.PictureBox
    Friend WithEvents TxtSetFile As Windows.Forms.TextBox
    Friend WithEvents lblSetFile As Windows.Forms.Label
    Friend WithEvents ofdQnAFolder As Windows.Forms.OpenFileDialog
    Friend WithEvents lblImport As Windows.Forms.Label
    Friend WithEvents btnAddRow As Windows.Forms.Button
    Friend WithEvents btnMoveUp As Windows.Forms.Button
    Friend WithEvents TTSetBuilder As Windows.Forms.ToolTip
    Friend WithEvents btnMoveDown As Windows.Forms.Button
    Friend WithEvents fbdQnaPath As Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnRenumber As Windows.Forms.Button
    Friend WithEvents BtnSave As Windows.Forms.Button
    Friend WithEvents btnCancel As Windows.Forms.Button
    Friend WithEvents cbUseNowFlash As Windows.Forms.CheckBox
    Friend WithEvents btnDeleteChecked As Windows.Forms.Button
    Friend WithEvents CbUseNowPractice As Windows.Forms.CheckBox
    Friend WithEvents CbAddToCourse As Windows.Forms.CheckBox
    Friend WithEvents LblTitle As Windows.Forms.Label
    Friend WithEvents BtnSaveAs As Windows.Forms.Button
    Friend WithEvents BtnClearUp As Windows.Forms.Button
    Friend WithEvents CbRemove As Windows.Forms.CheckBox
    Friend WithEvents BtnFill As Windows.Forms.Button
    Friend WithEvents CmsSelected As Windows.Forms.ContextMenuStrip
    Friend WithEvents TmiCheck As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmiDelete As Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblSubTitle As Windows.Forms.Label
    Friend WithEvents PanSet As Windows.Forms.Panel
    Friend WithEvents PanDifficulty As Windows.Forms.Panel
    Friend WithEvents PanNames As Windows.Forms.Panel
    Friend WithEvents PanImport As Windows.Forms.Panel
    Friend WithEvents Unit As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lesson As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Difficult As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sequence As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbSelect As Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BtnUncheck As Windows.Forms.Button
End Class
