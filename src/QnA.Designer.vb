<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QnA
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QnA))
        Me.DgvQnA = New System.Windows.Forms.DataGridView()
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lesson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Custom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Difficulty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Question = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Answer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CmsSelected = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TmiCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmiDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmbUnit = New System.Windows.Forms.ComboBox()
        Me.CmbLesson = New System.Windows.Forms.ComboBox()
        Me.CmbCustom = New System.Windows.Forms.ComboBox()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.LblLesson = New System.Windows.Forms.Label()
        Me.lblCustom = New System.Windows.Forms.Label()
        Me.CmbDifficulty = New System.Windows.Forms.ComboBox()
        Me.lblDifficulty = New System.Windows.Forms.Label()
        Me.BtnShowAll = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnDeleteChecked = New System.Windows.Forms.Button()
        Me.PicBrowseAdd = New System.Windows.Forms.PictureBox()
        Me.txtQnaFile = New System.Windows.Forms.TextBox()
        Me.LblSetFile = New System.Windows.Forms.Label()
        Me.BtnSaveSelected = New System.Windows.Forms.Button()
        Me.BtnCheckAll = New System.Windows.Forms.Button()
        Me.BtnUncheckAll = New System.Windows.Forms.Button()
        Me.BtnRenumber = New System.Windows.Forms.Button()
        Me.LblWith = New System.Windows.Forms.Label()
        Me.TxtRepAll = New System.Windows.Forms.TextBox()
        Me.LblReplace = New System.Windows.Forms.Label()
        Me.BtnReplace = New System.Windows.Forms.Button()
        Me.RbDifficulty = New System.Windows.Forms.RadioButton()
        Me.RbCustom = New System.Windows.Forms.RadioButton()
        Me.RbLesson = New System.Windows.Forms.RadioButton()
        Me.RbUnit = New System.Windows.Forms.RadioButton()
        Me.BtnSaveQnA = New System.Windows.Forms.Button()
        Me.txtAddedFile = New System.Windows.Forms.TextBox()
        Me.LblSetToAdd = New System.Windows.Forms.Label()
        Me.PanFile = New System.Windows.Forms.Panel()
        Me.PanReplace = New System.Windows.Forms.Panel()
        Me.PanSelect = New System.Windows.Forms.Panel()
        CType(Me.DgvQnA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CmsSelected.SuspendLayout()
        CType(Me.PicBrowseAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanFile.SuspendLayout()
        Me.PanReplace.SuspendLayout()
        Me.PanSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'DgvQnA
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvQnA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvQnA.ColumnHeadersHeight = 29
        Me.DgvQnA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DgvQnA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Unit, Me.Lesson, Me.Custom, Me.Difficulty, Me.Question, Me.Answer, Me.Order, Me.cbSelect})
        Me.DgvQnA.ContextMenuStrip = Me.CmsSelected
        Me.DgvQnA.Location = New System.Drawing.Point(3, 149)
        Me.DgvQnA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DgvQnA.Name = "DgvQnA"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvQnA.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgvQnA.RowHeadersWidth = 51
        Me.DgvQnA.RowTemplate.Height = 24
        Me.DgvQnA.Size = New System.Drawing.Size(995, 511)
        Me.DgvQnA.TabIndex = 0
        '
        'Unit
        '
        Me.Unit.HeaderText = "Unit"
        Me.Unit.MinimumWidth = 2
        Me.Unit.Name = "Unit"
        Me.Unit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Unit.Width = 72
        '
        'Lesson
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lesson.DefaultCellStyle = DataGridViewCellStyle3
        Me.Lesson.HeaderText = "Lesson"
        Me.Lesson.MinimumWidth = 2
        Me.Lesson.Name = "Lesson"
        Me.Lesson.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lesson.Width = 99
        '
        'Custom
        '
        Me.Custom.HeaderText = "Custom"
        Me.Custom.MinimumWidth = 2
        Me.Custom.Name = "Custom"
        Me.Custom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Custom.Width = 102
        '
        'Difficulty
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Difficulty.DefaultCellStyle = DataGridViewCellStyle4
        Me.Difficulty.HeaderText = "Diff"
        Me.Difficulty.MinimumWidth = 2
        Me.Difficulty.Name = "Difficulty"
        Me.Difficulty.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Difficulty.ToolTipText = "Difficulty"
        Me.Difficulty.Width = 69
        '
        'Question
        '
        Me.Question.HeaderText = "Question"
        Me.Question.MinimumWidth = 2
        Me.Question.Name = "Question"
        Me.Question.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Question.Width = 125
        '
        'Answer
        '
        Me.Answer.HeaderText = "Answer"
        Me.Answer.MinimumWidth = 2
        Me.Answer.Name = "Answer"
        Me.Answer.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Answer.Width = 125
        '
        'Order
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Order.DefaultCellStyle = DataGridViewCellStyle5
        Me.Order.HeaderText = " # "
        Me.Order.MinimumWidth = 2
        Me.Order.Name = "Order"
        Me.Order.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Order.ToolTipText = "Order #"
        Me.Order.Width = 56
        '
        'cbSelect
        '
        Me.cbSelect.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.cbSelect.HeaderText = "√"
        Me.cbSelect.MinimumWidth = 2
        Me.cbSelect.Name = "cbSelect"
        Me.cbSelect.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cbSelect.ToolTipText = "Select"
        Me.cbSelect.Width = 25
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
        'CmbUnit
        '
        Me.CmbUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbUnit.FormattingEnabled = True
        Me.CmbUnit.Items.AddRange(New Object() {"Show All"})
        Me.CmbUnit.Location = New System.Drawing.Point(77, 12)
        Me.CmbUnit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbUnit.Name = "CmbUnit"
        Me.CmbUnit.Size = New System.Drawing.Size(170, 28)
        Me.CmbUnit.TabIndex = 1
        '
        'CmbLesson
        '
        Me.CmbLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbLesson.FormattingEnabled = True
        Me.CmbLesson.Location = New System.Drawing.Point(77, 47)
        Me.CmbLesson.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbLesson.Name = "CmbLesson"
        Me.CmbLesson.Size = New System.Drawing.Size(170, 28)
        Me.CmbLesson.TabIndex = 2
        '
        'CmbCustom
        '
        Me.CmbCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCustom.FormattingEnabled = True
        Me.CmbCustom.Location = New System.Drawing.Point(77, 82)
        Me.CmbCustom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbCustom.Name = "CmbCustom"
        Me.CmbCustom.Size = New System.Drawing.Size(170, 28)
        Me.CmbCustom.TabIndex = 3
        '
        'lblUnit
        '
        Me.lblUnit.AutoSize = True
        Me.lblUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnit.Location = New System.Drawing.Point(25, 16)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(39, 20)
        Me.lblUnit.TabIndex = 0
        Me.lblUnit.Text = "Unit"
        '
        'LblLesson
        '
        Me.LblLesson.AutoSize = True
        Me.LblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLesson.Location = New System.Drawing.Point(-1, 50)
        Me.LblLesson.Name = "LblLesson"
        Me.LblLesson.Size = New System.Drawing.Size(64, 20)
        Me.LblLesson.TabIndex = 0
        Me.LblLesson.Text = "Lesson"
        '
        'lblCustom
        '
        Me.lblCustom.AutoSize = True
        Me.lblCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom.Location = New System.Drawing.Point(-5, 86)
        Me.lblCustom.Name = "lblCustom"
        Me.lblCustom.Size = New System.Drawing.Size(67, 20)
        Me.lblCustom.TabIndex = 0
        Me.lblCustom.Text = "Custom"
        '
        'CmbDifficulty
        '
        Me.CmbDifficulty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDifficulty.FormattingEnabled = True
        Me.CmbDifficulty.Location = New System.Drawing.Point(77, 117)
        Me.CmbDifficulty.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbDifficulty.Name = "CmbDifficulty"
        Me.CmbDifficulty.Size = New System.Drawing.Size(170, 28)
        Me.CmbDifficulty.TabIndex = 4
        '
        'lblDifficulty
        '
        Me.lblDifficulty.AutoSize = True
        Me.lblDifficulty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDifficulty.Location = New System.Drawing.Point(-4, 121)
        Me.lblDifficulty.Name = "lblDifficulty"
        Me.lblDifficulty.Size = New System.Drawing.Size(75, 20)
        Me.lblDifficulty.TabIndex = 0
        Me.lblDifficulty.Text = "Difficulty"
        '
        'BtnShowAll
        '
        Me.BtnShowAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnShowAll.Location = New System.Drawing.Point(13, 77)
        Me.BtnShowAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnShowAll.Name = "BtnShowAll"
        Me.BtnShowAll.Size = New System.Drawing.Size(151, 34)
        Me.BtnShowAll.TabIndex = 7
        Me.BtnShowAll.Text = "Show All"
        Me.BtnShowAll.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(819, 661)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(174, 33)
        Me.BtnCancel.TabIndex = 7
        Me.BtnCancel.Text = "Cancel/Close"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnDeleteChecked
        '
        Me.BtnDeleteChecked.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteChecked.Location = New System.Drawing.Point(330, 77)
        Me.BtnDeleteChecked.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnDeleteChecked.Name = "BtnDeleteChecked"
        Me.BtnDeleteChecked.Size = New System.Drawing.Size(121, 32)
        Me.BtnDeleteChecked.TabIndex = 11
        Me.BtnDeleteChecked.Text = "Delete √"
        Me.BtnDeleteChecked.UseVisualStyleBackColor = True
        '
        'PicBrowseAdd
        '
        Me.PicBrowseAdd.Image = CType(resources.GetObject("PicBrowseAdd.Image"), System.Drawing.Image)
        Me.PicBrowseAdd.Location = New System.Drawing.Point(412, 40)
        Me.PicBrowseAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicBrowseAdd.Name = "PicBrowseAdd"
        Me.PicBrowseAdd.Size = New System.Drawing.Size(29, 30)
        Me.PicBrowseAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrowseAdd.TabIndex = 73
        Me.PicBrowseAdd.TabStop = False
        '
        'txtQnaFile
        '
        Me.txtQnaFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQnaFile.Location = New System.Drawing.Point(114, 7)
        Me.txtQnaFile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtQnaFile.Name = "txtQnaFile"
        Me.txtQnaFile.ReadOnly = True
        Me.txtQnaFile.Size = New System.Drawing.Size(292, 26)
        Me.txtQnaFile.TabIndex = 5
        '
        'LblSetFile
        '
        Me.LblSetFile.AutoSize = True
        Me.LblSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSetFile.Location = New System.Drawing.Point(5, 11)
        Me.LblSetFile.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblSetFile.Name = "LblSetFile"
        Me.LblSetFile.Size = New System.Drawing.Size(95, 20)
        Me.LblSetFile.TabIndex = 0
        Me.LblSetFile.Text = "Course File"
        '
        'BtnSaveSelected
        '
        Me.BtnSaveSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveSelected.Location = New System.Drawing.Point(561, 661)
        Me.BtnSaveSelected.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSaveSelected.Name = "BtnSaveSelected"
        Me.BtnSaveSelected.Size = New System.Drawing.Size(231, 32)
        Me.BtnSaveSelected.TabIndex = 77
        Me.BtnSaveSelected.Text = "Save √ as separate file"
        Me.BtnSaveSelected.UseVisualStyleBackColor = True
        '
        'BtnCheckAll
        '
        Me.BtnCheckAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCheckAll.Location = New System.Drawing.Point(196, 77)
        Me.BtnCheckAll.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCheckAll.Name = "BtnCheckAll"
        Me.BtnCheckAll.Size = New System.Drawing.Size(130, 32)
        Me.BtnCheckAll.TabIndex = 9
        Me.BtnCheckAll.Text = "√ Check All"
        Me.BtnCheckAll.UseVisualStyleBackColor = True
        '
        'BtnUncheckAll
        '
        Me.BtnUncheckAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUncheckAll.Location = New System.Drawing.Point(196, 110)
        Me.BtnUncheckAll.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnUncheckAll.Name = "BtnUncheckAll"
        Me.BtnUncheckAll.Size = New System.Drawing.Size(130, 32)
        Me.BtnUncheckAll.TabIndex = 10
        Me.BtnUncheckAll.Text = "Uncheck All"
        Me.BtnUncheckAll.UseVisualStyleBackColor = True
        '
        'BtnRenumber
        '
        Me.BtnRenumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRenumber.Location = New System.Drawing.Point(329, 111)
        Me.BtnRenumber.Name = "BtnRenumber"
        Me.BtnRenumber.Size = New System.Drawing.Size(122, 33)
        Me.BtnRenumber.TabIndex = 78
        Me.BtnRenumber.Text = "Renumber"
        Me.BtnRenumber.UseVisualStyleBackColor = True
        '
        'LblWith
        '
        Me.LblWith.AutoSize = True
        Me.LblWith.Location = New System.Drawing.Point(118, 43)
        Me.LblWith.Name = "LblWith"
        Me.LblWith.Size = New System.Drawing.Size(105, 17)
        Me.LblWith.TabIndex = 86
        Me.LblWith.Text = "←            with ↓"
        '
        'TxtRepAll
        '
        Me.TxtRepAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRepAll.Location = New System.Drawing.Point(146, 78)
        Me.TxtRepAll.Name = "TxtRepAll"
        Me.TxtRepAll.Size = New System.Drawing.Size(121, 27)
        Me.TxtRepAll.TabIndex = 83
        '
        'LblReplace
        '
        Me.LblReplace.AutoSize = True
        Me.LblReplace.Location = New System.Drawing.Point(118, 14)
        Me.LblReplace.Name = "LblReplace"
        Me.LblReplace.Size = New System.Drawing.Size(123, 17)
        Me.LblReplace.TabIndex = 85
        Me.LblReplace.Text = "Replace all text in:"
        '
        'BtnReplace
        '
        Me.BtnReplace.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReplace.Location = New System.Drawing.Point(146, 110)
        Me.BtnReplace.Name = "BtnReplace"
        Me.BtnReplace.Size = New System.Drawing.Size(121, 35)
        Me.BtnReplace.TabIndex = 84
        Me.BtnReplace.Text = "Replace All"
        Me.BtnReplace.UseVisualStyleBackColor = True
        '
        'RbDifficulty
        '
        Me.RbDifficulty.AutoSize = True
        Me.RbDifficulty.Location = New System.Drawing.Point(6, 111)
        Me.RbDifficulty.Name = "RbDifficulty"
        Me.RbDifficulty.Size = New System.Drawing.Size(82, 21)
        Me.RbDifficulty.TabIndex = 82
        Me.RbDifficulty.TabStop = True
        Me.RbDifficulty.Text = "Difficulty"
        Me.RbDifficulty.UseVisualStyleBackColor = True
        '
        'RbCustom
        '
        Me.RbCustom.AutoSize = True
        Me.RbCustom.Location = New System.Drawing.Point(4, 77)
        Me.RbCustom.Name = "RbCustom"
        Me.RbCustom.Size = New System.Drawing.Size(76, 21)
        Me.RbCustom.TabIndex = 82
        Me.RbCustom.TabStop = True
        Me.RbCustom.Text = "Custom"
        Me.RbCustom.UseVisualStyleBackColor = True
        '
        'RbLesson
        '
        Me.RbLesson.AutoSize = True
        Me.RbLesson.Location = New System.Drawing.Point(4, 44)
        Me.RbLesson.Name = "RbLesson"
        Me.RbLesson.Size = New System.Drawing.Size(75, 21)
        Me.RbLesson.TabIndex = 82
        Me.RbLesson.TabStop = True
        Me.RbLesson.Text = "Lesson"
        Me.RbLesson.UseVisualStyleBackColor = True
        '
        'RbUnit
        '
        Me.RbUnit.AutoSize = True
        Me.RbUnit.Location = New System.Drawing.Point(6, 14)
        Me.RbUnit.Name = "RbUnit"
        Me.RbUnit.Size = New System.Drawing.Size(54, 21)
        Me.RbUnit.TabIndex = 82
        Me.RbUnit.TabStop = True
        Me.RbUnit.Text = "Unit"
        Me.RbUnit.UseVisualStyleBackColor = True
        '
        'BtnSaveQnA
        '
        Me.BtnSaveQnA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveQnA.Location = New System.Drawing.Point(13, 112)
        Me.BtnSaveQnA.Name = "BtnSaveQnA"
        Me.BtnSaveQnA.Size = New System.Drawing.Size(151, 33)
        Me.BtnSaveQnA.TabIndex = 81
        Me.BtnSaveQnA.Text = "Save Changes"
        Me.BtnSaveQnA.UseVisualStyleBackColor = True
        '
        'txtAddedFile
        '
        Me.txtAddedFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddedFile.Location = New System.Drawing.Point(114, 42)
        Me.txtAddedFile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAddedFile.Name = "txtAddedFile"
        Me.txtAddedFile.Size = New System.Drawing.Size(292, 26)
        Me.txtAddedFile.TabIndex = 6
        '
        'LblSetToAdd
        '
        Me.LblSetToAdd.AutoSize = True
        Me.LblSetToAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSetToAdd.Location = New System.Drawing.Point(9, 46)
        Me.LblSetToAdd.Name = "LblSetToAdd"
        Me.LblSetToAdd.Size = New System.Drawing.Size(87, 20)
        Me.LblSetToAdd.TabIndex = 0
        Me.LblSetToAdd.Text = "Set to Add"
        '
        'PanFile
        '
        Me.PanFile.BackColor = System.Drawing.SystemColors.Info
        Me.PanFile.Controls.Add(Me.BtnSaveQnA)
        Me.PanFile.Controls.Add(Me.LblSetFile)
        Me.PanFile.Controls.Add(Me.BtnRenumber)
        Me.PanFile.Controls.Add(Me.BtnDeleteChecked)
        Me.PanFile.Controls.Add(Me.BtnUncheckAll)
        Me.PanFile.Controls.Add(Me.txtQnaFile)
        Me.PanFile.Controls.Add(Me.BtnCheckAll)
        Me.PanFile.Controls.Add(Me.PicBrowseAdd)
        Me.PanFile.Controls.Add(Me.LblSetToAdd)
        Me.PanFile.Controls.Add(Me.BtnShowAll)
        Me.PanFile.Controls.Add(Me.txtAddedFile)
        Me.PanFile.Location = New System.Drawing.Point(533, 0)
        Me.PanFile.Name = "PanFile"
        Me.PanFile.Size = New System.Drawing.Size(452, 152)
        Me.PanFile.TabIndex = 84
        '
        'PanReplace
        '
        Me.PanReplace.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanReplace.Controls.Add(Me.LblWith)
        Me.PanReplace.Controls.Add(Me.LblReplace)
        Me.PanReplace.Controls.Add(Me.TxtRepAll)
        Me.PanReplace.Controls.Add(Me.RbUnit)
        Me.PanReplace.Controls.Add(Me.RbLesson)
        Me.PanReplace.Controls.Add(Me.BtnReplace)
        Me.PanReplace.Controls.Add(Me.RbCustom)
        Me.PanReplace.Controls.Add(Me.RbDifficulty)
        Me.PanReplace.Location = New System.Drawing.Point(251, 0)
        Me.PanReplace.Name = "PanReplace"
        Me.PanReplace.Size = New System.Drawing.Size(280, 152)
        Me.PanReplace.TabIndex = 84
        '
        'PanSelect
        '
        Me.PanSelect.BackColor = System.Drawing.SystemColors.Info
        Me.PanSelect.Controls.Add(Me.lblDifficulty)
        Me.PanSelect.Controls.Add(Me.CmbLesson)
        Me.PanSelect.Controls.Add(Me.lblCustom)
        Me.PanSelect.Controls.Add(Me.CmbUnit)
        Me.PanSelect.Controls.Add(Me.LblLesson)
        Me.PanSelect.Controls.Add(Me.CmbCustom)
        Me.PanSelect.Controls.Add(Me.lblUnit)
        Me.PanSelect.Controls.Add(Me.CmbDifficulty)
        Me.PanSelect.Location = New System.Drawing.Point(3, 0)
        Me.PanSelect.Name = "PanSelect"
        Me.PanSelect.Size = New System.Drawing.Size(247, 152)
        Me.PanSelect.TabIndex = 84
        '
        'QnA
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1006, 698)
        Me.Controls.Add(Me.PanSelect)
        Me.Controls.Add(Me.PanReplace)
        Me.Controls.Add(Me.PanFile)
        Me.Controls.Add(Me.BtnSaveSelected)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.DgvQnA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "QnA"
        Me.Text = "Course Q and A File"
        CType(Me.DgvQnA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmsSelected.ResumeLayout(False)
        CType(Me.PicBrowseAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanFile.ResumeLayout(False)
        Me.PanFile.PerformLayout()
        Me.PanReplace.ResumeLayout(False)
        Me.PanReplace.PerformLayout()
        Me.PanSelect.ResumeLayout(False)
        Me.PanSelect.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DgvQnA As DataGridView
    Friend WithEvents CmbUnit As ComboBox
    Friend WithEvents CmbLesson As ComboBox
    Friend WithEvents CmbCustom As ComboBox
    Friend WithEvents lblUnit As Label
    Friend WithEvents LblLesson As Label
    Friend WithEvents lblCustom As Label
    Friend WithEvents CmbDifficulty As ComboBox
    Friend WithEvents lblDifficulty As Label
    Friend WithEvents BtnShowAll As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents BtnDeleteChecked As Button
    Friend WithEvents PicBrowseAdd As PictureBox
    Friend WithEvents txtQnaFile As TextBox
    Friend WithEvents LblSetFile As Label
    Friend WithEvents BtnSaveSelected As Button
    Friend WithEvents BtnCheckAll As Button
    Friend WithEvents BtnUncheckAll As Button
    Friend WithEvents BtnRenumber As Button
    Friend WithEvents BtnReplace As Button
    Friend WithEvents TxtRepAll As TextBox
    Friend WithEvents RbDifficulty As RadioButton
    Friend WithEvents RbCustom As RadioButton
    Friend WithEvents RbLesson As RadioButton
    Friend WithEvents RbUnit As RadioButton
    Friend WithEvents LblReplace As Label
    Friend WithEvents BtnSaveQnA As Button
    Friend WithEvents txtAddedFile As TextBox
    Friend WithEvents LblSetToAdd As Label
    Friend WithEvents LblWith As Label
    Friend WithEvents CmsSelected As ContextMenuStrip
    Friend WithEvents TmiCheck As ToolStripMenuItem
    Friend WithEvents TmiDelete As ToolStripMenuItem
    Friend WithEvents Unit As DataGridViewTextBoxColumn
    Friend WithEvents Lesson As DataGridViewTextBoxColumn
    Friend WithEvents Custom As DataGridViewTextBoxColumn
    Friend WithEvents Difficulty As DataGridViewTextBoxColumn
    Friend WithEvents Question As DataGridViewTextBoxColumn
    Friend WithEvents Answer As DataGridViewTextBoxColumn
    Friend WithEvents Order As DataGridViewTextBoxColumn
    Friend WithEvents cbSelect As DataGridViewCheckBoxColumn
    Friend WithEvents PanFile As Panel
    Friend WithEvents PanReplace As Panel
    Friend WithEvents PanSelect As Panel
End Class
