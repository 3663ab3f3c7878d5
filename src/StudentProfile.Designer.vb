Partial Class StudentProfile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StudentProfile))
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.lblPoints = New System.Windows.Forms.Label()
        Me.lblBDay = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtBDay = New System.Windows.Forms.TextBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.cbCellPhone = New System.Windows.Forms.CheckBox()
        Me.cbAssigned = New System.Windows.Forms.CheckBox()
        Me.lblFormat = New System.Windows.Forms.Label()
        Me.ttStudProfile = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtNotSitBy = New System.Windows.Forms.TextBox()
        Me.picStudentProfile = New System.Windows.Forms.PictureBox()
        Me.TxtTotalExit = New System.Windows.Forms.TextBox()
        Me.TxtTotalLate = New System.Windows.Forms.TextBox()
        Me.PicExit = New System.Windows.Forms.PictureBox()
        Me.LblCellBan = New System.Windows.Forms.Label()
        Me.cbAbsent = New System.Windows.Forms.CheckBox()
        Me.lblCellCount = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.nudCellBan = New System.Windows.Forms.NumericUpDown()
        Me.picCellBan = New System.Windows.Forms.PictureBox()
        Me.nudCellCount = New System.Windows.Forms.NumericUpDown()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.lblNotSitBy = New System.Windows.Forms.Label()
        Me.btnClearSitBy = New System.Windows.Forms.Button()
        Me.nudPoints = New System.Windows.Forms.NumericUpDown()
        Me.nudSelected = New System.Windows.Forms.NumericUpDown()
        Me.NudTalk = New System.Windows.Forms.NumericUpDown()
        Me.NudPrepared = New System.Windows.Forms.NumericUpDown()
        Me.NudTask = New System.Windows.Forms.NumericUpDown()
        Me.NudOther = New System.Windows.Forms.NumericUpDown()
        Me.NudGoldStar = New System.Windows.Forms.NumericUpDown()
        Me.NudFoodBan = New System.Windows.Forms.NumericUpDown()
        Me.NudFoodCount = New System.Windows.Forms.NumericUpDown()
        Me.CbFood = New System.Windows.Forms.CheckBox()
        Me.LblFoodBan = New System.Windows.Forms.Label()
        Me.LblFoodCount = New System.Windows.Forms.Label()
        Me.PicFood = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelTask = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NudExit = New System.Windows.Forms.NumericUpDown()
        Me.TxtAverageExit = New System.Windows.Forms.TextBox()
        Me.LblTotalExits = New System.Windows.Forms.Label()
        Me.LblExitTime = New System.Windows.Forms.Label()
        Me.LblAverageExit = New System.Windows.Forms.Label()
        Me.NudCleanUp = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NudAbsent = New System.Windows.Forms.NumericUpDown()
        Me.CbNeverSelect = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicCleanUp = New System.Windows.Forms.PictureBox()
        Me.PicOther = New System.Windows.Forms.PictureBox()
        Me.PicGoldStar = New System.Windows.Forms.PictureBox()
        Me.PicTalk = New System.Windows.Forms.PictureBox()
        Me.PicTask = New System.Windows.Forms.PictureBox()
        Me.PicPrepared = New System.Windows.Forms.PictureBox()
        Me.RtbBehaviorLog = New System.Windows.Forms.RichTextBox()
        Me.LblIncident = New System.Windows.Forms.Label()
        Me.BtnExport = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.RtbExport = New System.Windows.Forms.RichTextBox()
        Me.TxtCustom4 = New System.Windows.Forms.TextBox()
        Me.TxtCustom1 = New System.Windows.Forms.TextBox()
        Me.TxtCustom0 = New System.Windows.Forms.TextBox()
        Me.TxtCustom3 = New System.Windows.Forms.TextBox()
        Me.TxtCustom2 = New System.Windows.Forms.TextBox()
        Me.NudCustom0 = New System.Windows.Forms.NumericUpDown()
        Me.NudCustom1 = New System.Windows.Forms.NumericUpDown()
        Me.NudCustom2 = New System.Windows.Forms.NumericUpDown()
        Me.NudCustom3 = New System.Windows.Forms.NumericUpDown()
        Me.NudCustom4 = New System.Windows.Forms.NumericUpDown()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.NudTardies = New System.Windows.Forms.NumericUpDown()
        Me.LblTardyCount = New System.Windows.Forms.Label()
        Me.LblAverageLate = New System.Windows.Forms.Label()
        Me.TxtAverageLate = New System.Windows.Forms.TextBox()
        Me.LblTotalLate = New System.Windows.Forms.Label()
        Me.PanPic = New System.Windows.Forms.Panel()
        Me.PanOther = New System.Windows.Forms.Panel()
        Me.PanCell = New System.Windows.Forms.Panel()
        Me.PanFood = New System.Windows.Forms.Panel()
        Me.PanExit = New System.Windows.Forms.Panel()
        Me.PicEditExit = New System.Windows.Forms.PictureBox()
        Me.PanTardies = New System.Windows.Forms.Panel()
        Me.PicEditTardy = New System.Windows.Forms.PictureBox()
        Me.PicTardy = New System.Windows.Forms.PictureBox()
        Me.PanSeat = New System.Windows.Forms.Panel()
        Me.PanLog = New System.Windows.Forms.Panel()
        Me.BtnExportA = New System.Windows.Forms.Button()
        Me.BtnClearA = New System.Windows.Forms.Button()
        Me.RtbAttendanceLog = New System.Windows.Forms.RichTextBox()
        Me.LblAttendance = New System.Windows.Forms.Label()
        Me.PanButtons = New System.Windows.Forms.Panel()
        Me.PanAbsence = New System.Windows.Forms.Panel()
        Me.LblAbsences = New System.Windows.Forms.Label()
        CType(Me.picStudentProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCellBan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCellBan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCellCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudPrepared, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudGoldStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFoodBan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFoodCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCleanUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAbsent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCleanUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoldStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrepared, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCustom0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCustom1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCustom2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCustom3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCustom4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTardies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanPic.SuspendLayout()
        Me.PanOther.SuspendLayout()
        Me.PanCell.SuspendLayout()
        Me.PanFood.SuspendLayout()
        Me.PanExit.SuspendLayout()
        CType(Me.PicEditExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanTardies.SuspendLayout()
        CType(Me.PicEditTardy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTardy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanSeat.SuspendLayout()
        Me.PanLog.SuspendLayout()
        Me.PanButtons.SuspendLayout()
        Me.PanAbsence.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(45, 301)
        Me.lblName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(64, 25)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name"
        '
        'lblSelected
        '
        Me.lblSelected.AutoSize = True
        Me.lblSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected.Location = New System.Drawing.Point(179, 11)
        Me.lblSelected.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(67, 25)
        Me.lblSelected.TabIndex = 0
        Me.lblSelected.Text = "Select"
        '
        'lblPoints
        '
        Me.lblPoints.AutoSize = True
        Me.lblPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoints.Location = New System.Drawing.Point(42, 13)
        Me.lblPoints.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(66, 25)
        Me.lblPoints.TabIndex = 0
        Me.lblPoints.Text = "Points"
        '
        'lblBDay
        '
        Me.lblBDay.AutoSize = True
        Me.lblBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBDay.Location = New System.Drawing.Point(27, 336)
        Me.lblBDay.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBDay.Name = "lblBDay"
        Me.lblBDay.Size = New System.Drawing.Size(83, 25)
        Me.lblBDay.TabIndex = 0
        Me.lblBDay.Text = "Birthday"
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(74, 2)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(129, 32)
        Me.btnOK.TabIndex = 13
        Me.btnOK.TabStop = False
        Me.btnOK.Text = "Save/Close"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(112, 297)
        Me.txtName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(185, 30)
        Me.txtName.TabIndex = 3
        Me.txtName.TabStop = False
        '
        'txtBDay
        '
        Me.txtBDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBDay.Location = New System.Drawing.Point(112, 334)
        Me.txtBDay.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBDay.Name = "txtBDay"
        Me.txtBDay.Size = New System.Drawing.Size(96, 30)
        Me.txtBDay.TabIndex = 4
        Me.txtBDay.TabStop = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(205, 2)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(96, 32)
        Me.BtnCancel.TabIndex = 14
        Me.BtnCancel.TabStop = False
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'cbCellPhone
        '
        Me.cbCellPhone.AutoSize = True
        Me.cbCellPhone.Enabled = False
        Me.cbCellPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCellPhone.Location = New System.Drawing.Point(21, 7)
        Me.cbCellPhone.Margin = New System.Windows.Forms.Padding(2)
        Me.cbCellPhone.Name = "cbCellPhone"
        Me.cbCellPhone.Size = New System.Drawing.Size(200, 29)
        Me.cbCellPhone.TabIndex = 7
        Me.cbCellPhone.TabStop = False
        Me.cbCellPhone.Text = "Electronics banned" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.cbCellPhone.UseVisualStyleBackColor = True
        '
        'cbAssigned
        '
        Me.cbAssigned.AutoSize = True
        Me.cbAssigned.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAssigned.Location = New System.Drawing.Point(10, 101)
        Me.cbAssigned.Margin = New System.Windows.Forms.Padding(2)
        Me.cbAssigned.Name = "cbAssigned"
        Me.cbAssigned.Size = New System.Drawing.Size(246, 29)
        Me.cbAssigned.TabIndex = 10
        Me.cbAssigned.TabStop = False
        Me.cbAssigned.Text = "Assigned (will not move)"
        Me.cbAssigned.UseVisualStyleBackColor = True
        '
        'lblFormat
        '
        Me.lblFormat.AutoSize = True
        Me.lblFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormat.Location = New System.Drawing.Point(216, 336)
        Me.lblFormat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(86, 25)
        Me.lblFormat.TabIndex = 1
        Me.lblFormat.Text = "(mm/dd)"
        '
        'txtNotSitBy
        '
        Me.txtNotSitBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotSitBy.Location = New System.Drawing.Point(102, 32)
        Me.txtNotSitBy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNotSitBy.Name = "txtNotSitBy"
        Me.txtNotSitBy.ReadOnly = True
        Me.txtNotSitBy.Size = New System.Drawing.Size(175, 30)
        Me.txtNotSitBy.TabIndex = 0
        Me.txtNotSitBy.TabStop = False
        Me.ttStudProfile.SetToolTip(Me.txtNotSitBy, "Right click on student in seat chart to change")
        '
        'picStudentProfile
        '
        Me.picStudentProfile.Location = New System.Drawing.Point(112, 45)
        Me.picStudentProfile.Margin = New System.Windows.Forms.Padding(4)
        Me.picStudentProfile.Name = "picStudentProfile"
        Me.picStudentProfile.Size = New System.Drawing.Size(188, 250)
        Me.picStudentProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStudentProfile.TabIndex = 0
        Me.picStudentProfile.TabStop = False
        Me.ttStudProfile.SetToolTip(Me.picStudentProfile, "Click to change picture")
        '
        'TxtTotalExit
        '
        Me.TxtTotalExit.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTotalExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalExit.Location = New System.Drawing.Point(6, 45)
        Me.TxtTotalExit.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtTotalExit.Name = "TxtTotalExit"
        Me.TxtTotalExit.ReadOnly = True
        Me.TxtTotalExit.Size = New System.Drawing.Size(88, 28)
        Me.TxtTotalExit.TabIndex = 4
        Me.TxtTotalExit.TabStop = False
        Me.TxtTotalExit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ttStudProfile.SetToolTip(Me.TxtTotalExit, "Double-click to edit")
        '
        'TxtTotalLate
        '
        Me.TxtTotalLate.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTotalLate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalLate.Location = New System.Drawing.Point(3, 62)
        Me.TxtTotalLate.Name = "TxtTotalLate"
        Me.TxtTotalLate.ReadOnly = True
        Me.TxtTotalLate.Size = New System.Drawing.Size(88, 28)
        Me.TxtTotalLate.TabIndex = 155
        Me.TxtTotalLate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ttStudProfile.SetToolTip(Me.TxtTotalLate, "Double-click to edit")
        '
        'PicExit
        '
        Me.PicExit.Image = My.Resources.Resources.ExitRed
        Me.PicExit.Location = New System.Drawing.Point(240, 1)
        Me.PicExit.Margin = New System.Windows.Forms.Padding(2)
        Me.PicExit.Name = "PicExit"
        Me.PicExit.Size = New System.Drawing.Size(56, 61)
        Me.PicExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExit.TabIndex = 148
        Me.PicExit.TabStop = False
        '
        'LblCellBan
        '
        Me.LblCellBan.AutoSize = True
        Me.LblCellBan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCellBan.Location = New System.Drawing.Point(71, 42)
        Me.LblCellBan.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblCellBan.Name = "LblCellBan"
        Me.LblCellBan.Size = New System.Drawing.Size(162, 25)
        Me.LblCellBan.TabIndex = 0
        Me.LblCellBan.Text = "# of days banned"
        '
        'cbAbsent
        '
        Me.cbAbsent.AutoSize = True
        Me.cbAbsent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAbsent.Location = New System.Drawing.Point(161, 68)
        Me.cbAbsent.Margin = New System.Windows.Forms.Padding(2)
        Me.cbAbsent.Name = "cbAbsent"
        Me.cbAbsent.Size = New System.Drawing.Size(136, 29)
        Me.cbAbsent.TabIndex = 11
        Me.cbAbsent.TabStop = False
        Me.cbAbsent.Text = "Not Present"
        Me.cbAbsent.UseVisualStyleBackColor = True
        '
        'lblCellCount
        '
        Me.lblCellCount.AutoSize = True
        Me.lblCellCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellCount.Location = New System.Drawing.Point(71, 77)
        Me.lblCellCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCellCount.Name = "lblCellCount"
        Me.lblCellCount.Size = New System.Drawing.Size(210, 50)
        Me.lblCellCount.TabIndex = 0
        Me.lblCellCount.Text = "Cell violation count" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(change affects points)"
        '
        'btnRemove
        '
        Me.btnRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Location = New System.Drawing.Point(-2, 637)
        Me.btnRemove.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(307, 41)
        Me.btnRemove.TabIndex = 12
        Me.btnRemove.TabStop = False
        Me.btnRemove.Text = "Remove Student"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'nudCellBan
        '
        Me.nudCellBan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCellBan.Location = New System.Drawing.Point(0, 38)
        Me.nudCellBan.Margin = New System.Windows.Forms.Padding(2)
        Me.nudCellBan.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudCellBan.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.nudCellBan.Name = "nudCellBan"
        Me.nudCellBan.Size = New System.Drawing.Size(65, 30)
        Me.nudCellBan.TabIndex = 12
        Me.nudCellBan.TabStop = False
        Me.nudCellBan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'picCellBan
        '
        Me.picCellBan.Image = CType(resources.GetObject("picCellBan.Image"), System.Drawing.Image)
        Me.picCellBan.Location = New System.Drawing.Point(244, 3)
        Me.picCellBan.Margin = New System.Windows.Forms.Padding(2)
        Me.picCellBan.Name = "picCellBan"
        Me.picCellBan.Size = New System.Drawing.Size(56, 61)
        Me.picCellBan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCellBan.TabIndex = 11
        Me.picCellBan.TabStop = False
        '
        'nudCellCount
        '
        Me.nudCellCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCellCount.Location = New System.Drawing.Point(1, 85)
        Me.nudCellCount.Margin = New System.Windows.Forms.Padding(2)
        Me.nudCellCount.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudCellCount.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.nudCellCount.Name = "nudCellCount"
        Me.nudCellCount.Size = New System.Drawing.Size(65, 30)
        Me.nudCellCount.TabIndex = 10
        Me.nudCellCount.TabStop = False
        Me.nudCellCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnNew
        '
        Me.btnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Location = New System.Drawing.Point(0, 0)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(301, 41)
        Me.btnNew.TabIndex = 6
        Me.btnNew.TabStop = False
        Me.btnNew.Text = "Set points to class average"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'lblNotSitBy
        '
        Me.lblNotSitBy.AutoSize = True
        Me.lblNotSitBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotSitBy.Location = New System.Drawing.Point(5, 5)
        Me.lblNotSitBy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNotSitBy.Name = "lblNotSitBy"
        Me.lblNotSitBy.Size = New System.Drawing.Size(217, 25)
        Me.lblNotSitBy.TabIndex = 0
        Me.lblNotSitBy.Text = "Will not be seated near:"
        '
        'btnClearSitBy
        '
        Me.btnClearSitBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearSitBy.Location = New System.Drawing.Point(11, 33)
        Me.btnClearSitBy.Margin = New System.Windows.Forms.Padding(2)
        Me.btnClearSitBy.Name = "btnClearSitBy"
        Me.btnClearSitBy.Size = New System.Drawing.Size(78, 31)
        Me.btnClearSitBy.TabIndex = 5
        Me.btnClearSitBy.Text = "Clear"
        Me.btnClearSitBy.UseVisualStyleBackColor = True
        '
        'nudPoints
        '
        Me.nudPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPoints.Location = New System.Drawing.Point(112, 9)
        Me.nudPoints.Margin = New System.Windows.Forms.Padding(2)
        Me.nudPoints.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudPoints.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.nudPoints.Name = "nudPoints"
        Me.nudPoints.Size = New System.Drawing.Size(50, 30)
        Me.nudPoints.TabIndex = 1
        Me.nudPoints.TabStop = False
        Me.nudPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudSelected
        '
        Me.nudSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudSelected.Location = New System.Drawing.Point(248, 9)
        Me.nudSelected.Margin = New System.Windows.Forms.Padding(2)
        Me.nudSelected.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudSelected.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.nudSelected.Name = "nudSelected"
        Me.nudSelected.Size = New System.Drawing.Size(50, 30)
        Me.nudSelected.TabIndex = 1
        Me.nudSelected.TabStop = False
        Me.nudSelected.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudTalk
        '
        Me.NudTalk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudTalk.Location = New System.Drawing.Point(56, 63)
        Me.NudTalk.Margin = New System.Windows.Forms.Padding(2)
        Me.NudTalk.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudTalk.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudTalk.Name = "NudTalk"
        Me.NudTalk.Size = New System.Drawing.Size(48, 30)
        Me.NudTalk.TabIndex = 1
        Me.NudTalk.TabStop = False
        Me.NudTalk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudPrepared
        '
        Me.NudPrepared.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudPrepared.Location = New System.Drawing.Point(56, 125)
        Me.NudPrepared.Margin = New System.Windows.Forms.Padding(2)
        Me.NudPrepared.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudPrepared.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudPrepared.Name = "NudPrepared"
        Me.NudPrepared.Size = New System.Drawing.Size(48, 30)
        Me.NudPrepared.TabIndex = 1
        Me.NudPrepared.TabStop = False
        Me.NudPrepared.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudTask
        '
        Me.NudTask.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudTask.Location = New System.Drawing.Point(133, 243)
        Me.NudTask.Margin = New System.Windows.Forms.Padding(2)
        Me.NudTask.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudTask.Name = "NudTask"
        Me.NudTask.Size = New System.Drawing.Size(48, 30)
        Me.NudTask.TabIndex = 1
        Me.NudTask.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudTask.Visible = False
        '
        'NudOther
        '
        Me.NudOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudOther.Location = New System.Drawing.Point(126, 5)
        Me.NudOther.Margin = New System.Windows.Forms.Padding(2)
        Me.NudOther.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudOther.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudOther.Name = "NudOther"
        Me.NudOther.Size = New System.Drawing.Size(48, 30)
        Me.NudOther.TabIndex = 1
        Me.NudOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudGoldStar
        '
        Me.NudGoldStar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudGoldStar.Location = New System.Drawing.Point(56, 250)
        Me.NudGoldStar.Margin = New System.Windows.Forms.Padding(2)
        Me.NudGoldStar.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudGoldStar.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudGoldStar.Name = "NudGoldStar"
        Me.NudGoldStar.Size = New System.Drawing.Size(48, 30)
        Me.NudGoldStar.TabIndex = 1
        Me.NudGoldStar.TabStop = False
        Me.NudGoldStar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudFoodBan
        '
        Me.NudFoodBan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudFoodBan.Location = New System.Drawing.Point(-2, 42)
        Me.NudFoodBan.Margin = New System.Windows.Forms.Padding(2)
        Me.NudFoodBan.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudFoodBan.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudFoodBan.Name = "NudFoodBan"
        Me.NudFoodBan.Size = New System.Drawing.Size(65, 30)
        Me.NudFoodBan.TabIndex = 12
        Me.NudFoodBan.TabStop = False
        Me.NudFoodBan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudFoodCount
        '
        Me.NudFoodCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudFoodCount.Location = New System.Drawing.Point(-1, 86)
        Me.NudFoodCount.Margin = New System.Windows.Forms.Padding(2)
        Me.NudFoodCount.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudFoodCount.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudFoodCount.Name = "NudFoodCount"
        Me.NudFoodCount.Size = New System.Drawing.Size(65, 30)
        Me.NudFoodCount.TabIndex = 10
        Me.NudFoodCount.TabStop = False
        Me.NudFoodCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CbFood
        '
        Me.CbFood.AutoSize = True
        Me.CbFood.Enabled = False
        Me.CbFood.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbFood.Location = New System.Drawing.Point(19, 6)
        Me.CbFood.Margin = New System.Windows.Forms.Padding(2)
        Me.CbFood.Name = "CbFood"
        Me.CbFood.Size = New System.Drawing.Size(177, 29)
        Me.CbFood.TabIndex = 7
        Me.CbFood.TabStop = False
        Me.CbFood.Text = "All Food banned" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.CbFood.UseVisualStyleBackColor = True
        '
        'LblFoodBan
        '
        Me.LblFoodBan.AutoSize = True
        Me.LblFoodBan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFoodBan.Location = New System.Drawing.Point(72, 46)
        Me.LblFoodBan.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblFoodBan.Name = "LblFoodBan"
        Me.LblFoodBan.Size = New System.Drawing.Size(162, 25)
        Me.LblFoodBan.TabIndex = 0
        Me.LblFoodBan.Text = "# of days banned"
        '
        'LblFoodCount
        '
        Me.LblFoodCount.AutoSize = True
        Me.LblFoodCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFoodCount.Location = New System.Drawing.Point(72, 77)
        Me.LblFoodCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblFoodCount.Name = "LblFoodCount"
        Me.LblFoodCount.Size = New System.Drawing.Size(210, 50)
        Me.LblFoodCount.TabIndex = 0
        Me.LblFoodCount.Text = "Food violation count" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(change affects points)"
        '
        'PicFood
        '
        Me.PicFood.Image = CType(resources.GetObject("PicFood.Image"), System.Drawing.Image)
        Me.PicFood.Location = New System.Drawing.Point(240, 4)
        Me.PicFood.Margin = New System.Windows.Forms.Padding(2)
        Me.PicFood.Name = "PicFood"
        Me.PicFood.Size = New System.Drawing.Size(56, 61)
        Me.PicFood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFood.TabIndex = 149
        Me.PicFood.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(56, 45)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 25)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "Talking"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(56, 107)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "Ready "
        '
        'LabelTask
        '
        Me.LabelTask.AutoSize = True
        Me.LabelTask.BackColor = System.Drawing.SystemColors.Window
        Me.LabelTask.Location = New System.Drawing.Point(133, 223)
        Me.LabelTask.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTask.Name = "LabelTask"
        Me.LabelTask.Size = New System.Drawing.Size(71, 25)
        Me.LabelTask.TabIndex = 153
        Me.LabelTask.Text = "Task   "
        Me.LabelTask.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(57, 233)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 25)
        Me.Label4.TabIndex = 153
        Me.Label4.Text = "Gold!  "
        '
        'NudExit
        '
        Me.NudExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudExit.Location = New System.Drawing.Point(1, 4)
        Me.NudExit.Margin = New System.Windows.Forms.Padding(2)
        Me.NudExit.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudExit.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudExit.Name = "NudExit"
        Me.NudExit.Size = New System.Drawing.Size(65, 30)
        Me.NudExit.TabIndex = 1
        Me.NudExit.TabStop = False
        Me.NudExit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAverageExit
        '
        Me.TxtAverageExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAverageExit.Location = New System.Drawing.Point(4, 79)
        Me.TxtAverageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAverageExit.Name = "TxtAverageExit"
        Me.TxtAverageExit.ReadOnly = True
        Me.TxtAverageExit.Size = New System.Drawing.Size(88, 28)
        Me.TxtAverageExit.TabIndex = 4
        Me.TxtAverageExit.TabStop = False
        Me.TxtAverageExit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTotalExits
        '
        Me.LblTotalExits.AutoSize = True
        Me.LblTotalExits.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblTotalExits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotalExits.Location = New System.Drawing.Point(75, 9)
        Me.LblTotalExits.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTotalExits.Name = "LblTotalExits"
        Me.LblTotalExits.Size = New System.Drawing.Size(103, 25)
        Me.LblTotalExits.TabIndex = 153
        Me.LblTotalExits.Text = "Total Exits"
        '
        'LblExitTime
        '
        Me.LblExitTime.AutoSize = True
        Me.LblExitTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExitTime.Location = New System.Drawing.Point(96, 47)
        Me.LblExitTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblExitTime.Name = "LblExitTime"
        Me.LblExitTime.Size = New System.Drawing.Size(134, 24)
        Me.LblExitTime.TabIndex = 0
        Me.LblExitTime.Text = "Total Time Out"
        '
        'LblAverageExit
        '
        Me.LblAverageExit.AutoSize = True
        Me.LblAverageExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAverageExit.Location = New System.Drawing.Point(96, 83)
        Me.LblAverageExit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblAverageExit.Name = "LblAverageExit"
        Me.LblAverageExit.Size = New System.Drawing.Size(129, 24)
        Me.LblAverageExit.TabIndex = 0
        Me.LblAverageExit.Text = "Average Time"
        '
        'NudCleanUp
        '
        Me.NudCleanUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCleanUp.Location = New System.Drawing.Point(56, 187)
        Me.NudCleanUp.Margin = New System.Windows.Forms.Padding(2)
        Me.NudCleanUp.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudCleanUp.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudCleanUp.Name = "NudCleanUp"
        Me.NudCleanUp.Size = New System.Drawing.Size(48, 30)
        Me.NudCleanUp.TabIndex = 155
        Me.NudCleanUp.TabStop = False
        Me.NudCleanUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(56, 170)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 25)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "Clean  "
        '
        'NudAbsent
        '
        Me.NudAbsent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudAbsent.Location = New System.Drawing.Point(9, 11)
        Me.NudAbsent.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudAbsent.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudAbsent.Name = "NudAbsent"
        Me.NudAbsent.Size = New System.Drawing.Size(51, 30)
        Me.NudAbsent.TabIndex = 12
        Me.NudAbsent.TabStop = False
        Me.NudAbsent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CbNeverSelect
        '
        Me.CbNeverSelect.AutoSize = True
        Me.CbNeverSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbNeverSelect.Location = New System.Drawing.Point(11, 68)
        Me.CbNeverSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.CbNeverSelect.Name = "CbNeverSelect"
        Me.CbNeverSelect.Size = New System.Drawing.Size(146, 29)
        Me.CbNeverSelect.TabIndex = 11
        Me.CbNeverSelect.TabStop = False
        Me.CbNeverSelect.Text = "Never Select"
        Me.CbNeverSelect.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "R/C Reset"
        '
        'PicCleanUp
        '
        Me.PicCleanUp.Image = CType(resources.GetObject("PicCleanUp.Image"), System.Drawing.Image)
        Me.PicCleanUp.Location = New System.Drawing.Point(6, 170)
        Me.PicCleanUp.Margin = New System.Windows.Forms.Padding(2)
        Me.PicCleanUp.Name = "PicCleanUp"
        Me.PicCleanUp.Size = New System.Drawing.Size(50, 50)
        Me.PicCleanUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCleanUp.TabIndex = 154
        Me.PicCleanUp.TabStop = False
        '
        'PicOther
        '
        Me.PicOther.Image = My.Resources.Resources.other
        Me.PicOther.Location = New System.Drawing.Point(7, 4)
        Me.PicOther.Margin = New System.Windows.Forms.Padding(2)
        Me.PicOther.Name = "PicOther"
        Me.PicOther.Size = New System.Drawing.Size(86, 31)
        Me.PicOther.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOther.TabIndex = 152
        Me.PicOther.TabStop = False
        '
        'PicGoldStar
        '
        Me.PicGoldStar.Image = CType(resources.GetObject("PicGoldStar.Image"), System.Drawing.Image)
        Me.PicGoldStar.Location = New System.Drawing.Point(6, 233)
        Me.PicGoldStar.Margin = New System.Windows.Forms.Padding(2)
        Me.PicGoldStar.Name = "PicGoldStar"
        Me.PicGoldStar.Size = New System.Drawing.Size(50, 50)
        Me.PicGoldStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGoldStar.TabIndex = 151
        Me.PicGoldStar.TabStop = False
        '
        'PicTalk
        '
        Me.PicTalk.Image = CType(resources.GetObject("PicTalk.Image"), System.Drawing.Image)
        Me.PicTalk.Location = New System.Drawing.Point(6, 45)
        Me.PicTalk.Margin = New System.Windows.Forms.Padding(2)
        Me.PicTalk.Name = "PicTalk"
        Me.PicTalk.Size = New System.Drawing.Size(50, 50)
        Me.PicTalk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk.TabIndex = 146
        Me.PicTalk.TabStop = False
        '
        'PicTask
        '
        Me.PicTask.Image = CType(resources.GetObject("PicTask.Image"), System.Drawing.Image)
        Me.PicTask.Location = New System.Drawing.Point(86, 223)
        Me.PicTask.Margin = New System.Windows.Forms.Padding(2)
        Me.PicTask.Name = "PicTask"
        Me.PicTask.Size = New System.Drawing.Size(48, 51)
        Me.PicTask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTask.TabIndex = 147
        Me.PicTask.TabStop = False
        Me.PicTask.Visible = False
        '
        'PicPrepared
        '
        Me.PicPrepared.Image = CType(resources.GetObject("PicPrepared.Image"), System.Drawing.Image)
        Me.PicPrepared.Location = New System.Drawing.Point(6, 107)
        Me.PicPrepared.Margin = New System.Windows.Forms.Padding(2)
        Me.PicPrepared.Name = "PicPrepared"
        Me.PicPrepared.Size = New System.Drawing.Size(50, 50)
        Me.PicPrepared.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPrepared.TabIndex = 150
        Me.PicPrepared.TabStop = False
        '
        'RtbBehaviorLog
        '
        Me.RtbBehaviorLog.AcceptsTab = True
        Me.RtbBehaviorLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtbBehaviorLog.EnableAutoDragDrop = True
        Me.RtbBehaviorLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbBehaviorLog.Location = New System.Drawing.Point(11, 40)
        Me.RtbBehaviorLog.Margin = New System.Windows.Forms.Padding(2)
        Me.RtbBehaviorLog.Name = "RtbBehaviorLog"
        Me.RtbBehaviorLog.Size = New System.Drawing.Size(311, 251)
        Me.RtbBehaviorLog.TabIndex = 157
        Me.RtbBehaviorLog.Text = ""
        '
        'LblIncident
        '
        Me.LblIncident.AutoSize = True
        Me.LblIncident.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblIncident.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIncident.Location = New System.Drawing.Point(103, 7)
        Me.LblIncident.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblIncident.Name = "LblIncident"
        Me.LblIncident.Size = New System.Drawing.Size(118, 25)
        Me.LblIncident.TabIndex = 0
        Me.LblIncident.Text = "Incident Log"
        Me.LblIncident.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnExport
        '
        Me.BtnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Location = New System.Drawing.Point(230, 3)
        Me.BtnExport.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(88, 32)
        Me.BtnExport.TabIndex = 159
        Me.BtnExport.TabStop = False
        Me.BtnExport.Text = "Export"
        Me.BtnExport.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(6, 4)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(67, 32)
        Me.BtnSave.TabIndex = 160
        Me.BtnSave.TabStop = False
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'RtbExport
        '
        Me.RtbExport.Location = New System.Drawing.Point(78, 117)
        Me.RtbExport.Margin = New System.Windows.Forms.Padding(4)
        Me.RtbExport.Name = "RtbExport"
        Me.RtbExport.Size = New System.Drawing.Size(45, 52)
        Me.RtbExport.TabIndex = 161
        Me.RtbExport.Text = ""
        '
        'TxtCustom4
        '
        Me.TxtCustom4.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCustom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom4.Location = New System.Drawing.Point(7, 182)
        Me.TxtCustom4.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom4.Name = "TxtCustom4"
        Me.TxtCustom4.ReadOnly = True
        Me.TxtCustom4.Size = New System.Drawing.Size(240, 30)
        Me.TxtCustom4.TabIndex = 166
        '
        'TxtCustom1
        '
        Me.TxtCustom1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCustom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom1.Location = New System.Drawing.Point(7, 77)
        Me.TxtCustom1.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom1.Name = "TxtCustom1"
        Me.TxtCustom1.ReadOnly = True
        Me.TxtCustom1.Size = New System.Drawing.Size(240, 30)
        Me.TxtCustom1.TabIndex = 163
        Me.TxtCustom1.Text = "Respect for property"
        '
        'TxtCustom0
        '
        Me.TxtCustom0.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCustom0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom0.Location = New System.Drawing.Point(7, 42)
        Me.TxtCustom0.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom0.Name = "TxtCustom0"
        Me.TxtCustom0.ReadOnly = True
        Me.TxtCustom0.Size = New System.Drawing.Size(242, 30)
        Me.TxtCustom0.TabIndex = 162
        Me.TxtCustom0.Text = "Respect for others"
        '
        'TxtCustom3
        '
        Me.TxtCustom3.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCustom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom3.Location = New System.Drawing.Point(7, 147)
        Me.TxtCustom3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom3.Name = "TxtCustom3"
        Me.TxtCustom3.ReadOnly = True
        Me.TxtCustom3.Size = New System.Drawing.Size(240, 30)
        Me.TxtCustom3.TabIndex = 165
        Me.TxtCustom3.Text = "Be Safe"
        '
        'TxtCustom2
        '
        Me.TxtCustom2.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCustom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom2.Location = New System.Drawing.Point(7, 112)
        Me.TxtCustom2.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom2.Name = "TxtCustom2"
        Me.TxtCustom2.ReadOnly = True
        Me.TxtCustom2.Size = New System.Drawing.Size(240, 30)
        Me.TxtCustom2.TabIndex = 164
        Me.TxtCustom2.Text = "Repect for learning"
        '
        'NudCustom0
        '
        Me.NudCustom0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCustom0.Location = New System.Drawing.Point(251, 42)
        Me.NudCustom0.Margin = New System.Windows.Forms.Padding(2)
        Me.NudCustom0.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudCustom0.Name = "NudCustom0"
        Me.NudCustom0.Size = New System.Drawing.Size(48, 30)
        Me.NudCustom0.TabIndex = 1
        Me.NudCustom0.TabStop = False
        Me.NudCustom0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudCustom1
        '
        Me.NudCustom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCustom1.Location = New System.Drawing.Point(251, 77)
        Me.NudCustom1.Margin = New System.Windows.Forms.Padding(2)
        Me.NudCustom1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudCustom1.Name = "NudCustom1"
        Me.NudCustom1.Size = New System.Drawing.Size(48, 30)
        Me.NudCustom1.TabIndex = 1
        Me.NudCustom1.TabStop = False
        Me.NudCustom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudCustom2
        '
        Me.NudCustom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCustom2.Location = New System.Drawing.Point(251, 112)
        Me.NudCustom2.Margin = New System.Windows.Forms.Padding(2)
        Me.NudCustom2.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudCustom2.Name = "NudCustom2"
        Me.NudCustom2.Size = New System.Drawing.Size(48, 30)
        Me.NudCustom2.TabIndex = 1
        Me.NudCustom2.TabStop = False
        Me.NudCustom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudCustom3
        '
        Me.NudCustom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCustom3.Location = New System.Drawing.Point(251, 147)
        Me.NudCustom3.Margin = New System.Windows.Forms.Padding(2)
        Me.NudCustom3.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudCustom3.Name = "NudCustom3"
        Me.NudCustom3.Size = New System.Drawing.Size(48, 30)
        Me.NudCustom3.TabIndex = 1
        Me.NudCustom3.TabStop = False
        Me.NudCustom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudCustom4
        '
        Me.NudCustom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCustom4.Location = New System.Drawing.Point(251, 182)
        Me.NudCustom4.Margin = New System.Windows.Forms.Padding(2)
        Me.NudCustom4.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudCustom4.Name = "NudCustom4"
        Me.NudCustom4.Size = New System.Drawing.Size(48, 30)
        Me.NudCustom4.TabIndex = 1
        Me.NudCustom4.TabStop = False
        Me.NudCustom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnClear
        '
        Me.BtnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Location = New System.Drawing.Point(7, 3)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(88, 32)
        Me.BtnClear.TabIndex = 168
        Me.BtnClear.TabStop = False
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'NudTardies
        '
        Me.NudTardies.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudTardies.Location = New System.Drawing.Point(6, 24)
        Me.NudTardies.Margin = New System.Windows.Forms.Padding(2)
        Me.NudTardies.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NudTardies.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NudTardies.Name = "NudTardies"
        Me.NudTardies.Size = New System.Drawing.Size(60, 30)
        Me.NudTardies.TabIndex = 154
        Me.NudTardies.TabStop = False
        Me.NudTardies.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTardyCount
        '
        Me.LblTardyCount.AutoSize = True
        Me.LblTardyCount.BackColor = System.Drawing.SystemColors.Info
        Me.LblTardyCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTardyCount.Location = New System.Drawing.Point(74, 29)
        Me.LblTardyCount.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTardyCount.Name = "LblTardyCount"
        Me.LblTardyCount.Size = New System.Drawing.Size(127, 25)
        Me.LblTardyCount.TabIndex = 153
        Me.LblTardyCount.Text = "Total Tardies"
        '
        'LblAverageLate
        '
        Me.LblAverageLate.AutoSize = True
        Me.LblAverageLate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAverageLate.Location = New System.Drawing.Point(107, 97)
        Me.LblAverageLate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblAverageLate.Name = "LblAverageLate"
        Me.LblAverageLate.Size = New System.Drawing.Size(169, 24)
        Me.LblAverageLate.TabIndex = 0
        Me.LblAverageLate.Text = "Average Time Late"
        '
        'TxtAverageLate
        '
        Me.TxtAverageLate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAverageLate.Location = New System.Drawing.Point(5, 96)
        Me.TxtAverageLate.Name = "TxtAverageLate"
        Me.TxtAverageLate.ReadOnly = True
        Me.TxtAverageLate.Size = New System.Drawing.Size(88, 28)
        Me.TxtAverageLate.TabIndex = 155
        Me.TxtAverageLate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTotalLate
        '
        Me.LblTotalLate.AutoSize = True
        Me.LblTotalLate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotalLate.Location = New System.Drawing.Point(99, 62)
        Me.LblTotalLate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTotalLate.Name = "LblTotalLate"
        Me.LblTotalLate.Size = New System.Drawing.Size(139, 24)
        Me.LblTotalLate.TabIndex = 0
        Me.LblTotalLate.Text = "Total Time Late"
        '
        'PanPic
        '
        Me.PanPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanPic.Controls.Add(Me.NudCleanUp)
        Me.PanPic.Controls.Add(Me.lblPoints)
        Me.PanPic.Controls.Add(Me.PicCleanUp)
        Me.PanPic.Controls.Add(Me.picStudentProfile)
        Me.PanPic.Controls.Add(Me.Label4)
        Me.PanPic.Controls.Add(Me.lblName)
        Me.PanPic.Controls.Add(Me.Label3)
        Me.PanPic.Controls.Add(Me.lblSelected)
        Me.PanPic.Controls.Add(Me.Label2)
        Me.PanPic.Controls.Add(Me.lblBDay)
        Me.PanPic.Controls.Add(Me.Label1)
        Me.PanPic.Controls.Add(Me.lblFormat)
        Me.PanPic.Controls.Add(Me.PicGoldStar)
        Me.PanPic.Controls.Add(Me.txtName)
        Me.PanPic.Controls.Add(Me.PicTalk)
        Me.PanPic.Controls.Add(Me.txtBDay)
        Me.PanPic.Controls.Add(Me.PicPrepared)
        Me.PanPic.Controls.Add(Me.nudPoints)
        Me.PanPic.Controls.Add(Me.nudSelected)
        Me.PanPic.Controls.Add(Me.NudTalk)
        Me.PanPic.Controls.Add(Me.NudGoldStar)
        Me.PanPic.Controls.Add(Me.NudPrepared)
        Me.PanPic.Location = New System.Drawing.Point(2, 41)
        Me.PanPic.Name = "PanPic"
        Me.PanPic.Size = New System.Drawing.Size(300, 381)
        Me.PanPic.TabIndex = 173
        '
        'PanOther
        '
        Me.PanOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanOther.Controls.Add(Me.PicOther)
        Me.PanOther.Controls.Add(Me.TxtCustom4)
        Me.PanOther.Controls.Add(Me.NudCustom4)
        Me.PanOther.Controls.Add(Me.NudOther)
        Me.PanOther.Controls.Add(Me.NudCustom3)
        Me.PanOther.Controls.Add(Me.TxtCustom1)
        Me.PanOther.Controls.Add(Me.TxtCustom2)
        Me.PanOther.Controls.Add(Me.NudCustom0)
        Me.PanOther.Controls.Add(Me.NudCustom2)
        Me.PanOther.Controls.Add(Me.TxtCustom0)
        Me.PanOther.Controls.Add(Me.TxtCustom3)
        Me.PanOther.Controls.Add(Me.NudCustom1)
        Me.PanOther.Location = New System.Drawing.Point(0, 419)
        Me.PanOther.Name = "PanOther"
        Me.PanOther.Size = New System.Drawing.Size(305, 222)
        Me.PanOther.TabIndex = 173
        '
        'PanCell
        '
        Me.PanCell.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanCell.Controls.Add(Me.nudCellBan)
        Me.PanCell.Controls.Add(Me.cbCellPhone)
        Me.PanCell.Controls.Add(Me.picCellBan)
        Me.PanCell.Controls.Add(Me.lblCellCount)
        Me.PanCell.Controls.Add(Me.nudCellCount)
        Me.PanCell.Controls.Add(Me.LblCellBan)
        Me.PanCell.Location = New System.Drawing.Point(300, 0)
        Me.PanCell.Name = "PanCell"
        Me.PanCell.Size = New System.Drawing.Size(303, 132)
        Me.PanCell.TabIndex = 174
        '
        'PanFood
        '
        Me.PanFood.BackColor = System.Drawing.SystemColors.Info
        Me.PanFood.Controls.Add(Me.NudFoodBan)
        Me.PanFood.Controls.Add(Me.CbFood)
        Me.PanFood.Controls.Add(Me.NudFoodCount)
        Me.PanFood.Controls.Add(Me.PicFood)
        Me.PanFood.Controls.Add(Me.LblFoodCount)
        Me.PanFood.Controls.Add(Me.LblFoodBan)
        Me.PanFood.Location = New System.Drawing.Point(302, 134)
        Me.PanFood.Name = "PanFood"
        Me.PanFood.Size = New System.Drawing.Size(301, 132)
        Me.PanFood.TabIndex = 174
        '
        'PanExit
        '
        Me.PanExit.BackColor = System.Drawing.Color.Yellow
        Me.PanExit.Controls.Add(Me.PicEditExit)
        Me.PanExit.Controls.Add(Me.LblTotalExits)
        Me.PanExit.Controls.Add(Me.LblAverageExit)
        Me.PanExit.Controls.Add(Me.TxtTotalExit)
        Me.PanExit.Controls.Add(Me.LblExitTime)
        Me.PanExit.Controls.Add(Me.TxtAverageExit)
        Me.PanExit.Controls.Add(Me.PicExit)
        Me.PanExit.Controls.Add(Me.NudExit)
        Me.PanExit.Location = New System.Drawing.Point(302, 265)
        Me.PanExit.Name = "PanExit"
        Me.PanExit.Size = New System.Drawing.Size(301, 132)
        Me.PanExit.TabIndex = 174
        '
        'PicEditExit
        '
        Me.PicEditExit.Image = My.Resources.Resources.edit
        Me.PicEditExit.Location = New System.Drawing.Point(262, 67)
        Me.PicEditExit.Name = "PicEditExit"
        Me.PicEditExit.Size = New System.Drawing.Size(34, 36)
        Me.PicEditExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditExit.TabIndex = 154
        Me.PicEditExit.TabStop = False
        '
        'PanTardies
        '
        Me.PanTardies.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanTardies.Controls.Add(Me.PicEditTardy)
        Me.PanTardies.Controls.Add(Me.PicTardy)
        Me.PanTardies.Controls.Add(Me.NudTardies)
        Me.PanTardies.Controls.Add(Me.LblAverageLate)
        Me.PanTardies.Controls.Add(Me.LblTardyCount)
        Me.PanTardies.Controls.Add(Me.TxtAverageLate)
        Me.PanTardies.Controls.Add(Me.LblTotalLate)
        Me.PanTardies.Controls.Add(Me.TxtTotalLate)
        Me.PanTardies.Location = New System.Drawing.Point(302, 390)
        Me.PanTardies.Name = "PanTardies"
        Me.PanTardies.Size = New System.Drawing.Size(301, 132)
        Me.PanTardies.TabIndex = 174
        '
        'PicEditTardy
        '
        Me.PicEditTardy.Image = My.Resources.Resources.edit
        Me.PicEditTardy.Location = New System.Drawing.Point(262, 62)
        Me.PicEditTardy.Name = "PicEditTardy"
        Me.PicEditTardy.Size = New System.Drawing.Size(34, 36)
        Me.PicEditTardy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditTardy.TabIndex = 154
        Me.PicEditTardy.TabStop = False
        '
        'PicTardy
        '
        Me.PicTardy.Image = My.Resources.Resources.TardyBell
        Me.PicTardy.Location = New System.Drawing.Point(236, 3)
        Me.PicTardy.Name = "PicTardy"
        Me.PicTardy.Size = New System.Drawing.Size(61, 59)
        Me.PicTardy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTardy.TabIndex = 156
        Me.PicTardy.TabStop = False
        '
        'PanSeat
        '
        Me.PanSeat.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanSeat.Controls.Add(Me.btnClearSitBy)
        Me.PanSeat.Controls.Add(Me.lblNotSitBy)
        Me.PanSeat.Controls.Add(Me.cbAssigned)
        Me.PanSeat.Controls.Add(Me.txtNotSitBy)
        Me.PanSeat.Controls.Add(Me.cbAbsent)
        Me.PanSeat.Controls.Add(Me.CbNeverSelect)
        Me.PanSeat.Location = New System.Drawing.Point(305, 528)
        Me.PanSeat.Name = "PanSeat"
        Me.PanSeat.Size = New System.Drawing.Size(301, 132)
        Me.PanSeat.TabIndex = 174
        '
        'PanLog
        '
        Me.PanLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanLog.Controls.Add(Me.BtnExportA)
        Me.PanLog.Controls.Add(Me.BtnClearA)
        Me.PanLog.Controls.Add(Me.RtbAttendanceLog)
        Me.PanLog.Controls.Add(Me.BtnClear)
        Me.PanLog.Controls.Add(Me.RtbBehaviorLog)
        Me.PanLog.Controls.Add(Me.RtbExport)
        Me.PanLog.Controls.Add(Me.BtnExport)
        Me.PanLog.Controls.Add(Me.NudTask)
        Me.PanLog.Controls.Add(Me.LblAttendance)
        Me.PanLog.Controls.Add(Me.LblIncident)
        Me.PanLog.Controls.Add(Me.PicTask)
        Me.PanLog.Controls.Add(Me.LabelTask)
        Me.PanLog.Location = New System.Drawing.Point(605, 0)
        Me.PanLog.Name = "PanLog"
        Me.PanLog.Size = New System.Drawing.Size(334, 657)
        Me.PanLog.TabIndex = 175
        '
        'BtnExportA
        '
        Me.BtnExportA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportA.Location = New System.Drawing.Point(242, 295)
        Me.BtnExportA.Name = "BtnExportA"
        Me.BtnExportA.Size = New System.Drawing.Size(76, 32)
        Me.BtnExportA.TabIndex = 170
        Me.BtnExportA.Text = "Export"
        Me.BtnExportA.UseVisualStyleBackColor = True
        '
        'BtnClearA
        '
        Me.BtnClearA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearA.Location = New System.Drawing.Point(10, 295)
        Me.BtnClearA.Name = "BtnClearA"
        Me.BtnClearA.Size = New System.Drawing.Size(76, 32)
        Me.BtnClearA.TabIndex = 170
        Me.BtnClearA.Text = "Clear"
        Me.BtnClearA.UseVisualStyleBackColor = True
        '
        'RtbAttendanceLog
        '
        Me.RtbAttendanceLog.AcceptsTab = True
        Me.RtbAttendanceLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtbAttendanceLog.EnableAutoDragDrop = True
        Me.RtbAttendanceLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbAttendanceLog.Location = New System.Drawing.Point(8, 327)
        Me.RtbAttendanceLog.Margin = New System.Windows.Forms.Padding(2)
        Me.RtbAttendanceLog.Name = "RtbAttendanceLog"
        Me.RtbAttendanceLog.Size = New System.Drawing.Size(313, 233)
        Me.RtbAttendanceLog.TabIndex = 169
        Me.RtbAttendanceLog.Text = ""
        '
        'LblAttendance
        '
        Me.LblAttendance.AutoSize = True
        Me.LblAttendance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAttendance.Location = New System.Drawing.Point(91, 299)
        Me.LblAttendance.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblAttendance.Name = "LblAttendance"
        Me.LblAttendance.Size = New System.Drawing.Size(150, 25)
        Me.LblAttendance.TabIndex = 0
        Me.LblAttendance.Text = "Attendance Log"
        Me.LblAttendance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanButtons
        '
        Me.PanButtons.BackColor = System.Drawing.SystemColors.Info
        Me.PanButtons.Controls.Add(Me.BtnSave)
        Me.PanButtons.Controls.Add(Me.btnOK)
        Me.PanButtons.Controls.Add(Me.BtnCancel)
        Me.PanButtons.Location = New System.Drawing.Point(305, 663)
        Me.PanButtons.Name = "PanButtons"
        Me.PanButtons.Size = New System.Drawing.Size(301, 50)
        Me.PanButtons.TabIndex = 176
        '
        'PanAbsence
        '
        Me.PanAbsence.BackColor = System.Drawing.Color.SkyBlue
        Me.PanAbsence.Controls.Add(Me.LblAbsences)
        Me.PanAbsence.Controls.Add(Me.NudAbsent)
        Me.PanAbsence.Location = New System.Drawing.Point(608, 656)
        Me.PanAbsence.Name = "PanAbsence"
        Me.PanAbsence.Size = New System.Drawing.Size(331, 57)
        Me.PanAbsence.TabIndex = 177
        '
        'LblAbsences
        '
        Me.LblAbsences.AutoSize = True
        Me.LblAbsences.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblAbsences.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAbsences.Location = New System.Drawing.Point(76, 16)
        Me.LblAbsences.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblAbsences.Name = "LblAbsences"
        Me.LblAbsences.Size = New System.Drawing.Size(149, 25)
        Me.LblAbsences.TabIndex = 153
        Me.LblAbsences.Text = "Total Absences"
        '
        'StudentProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(941, 709)
        Me.Controls.Add(Me.PanAbsence)
        Me.Controls.Add(Me.PanButtons)
        Me.Controls.Add(Me.PanLog)
        Me.Controls.Add(Me.PanSeat)
        Me.Controls.Add(Me.PanTardies)
        Me.Controls.Add(Me.PanExit)
        Me.Controls.Add(Me.PanFood)
        Me.Controls.Add(Me.PanCell)
        Me.Controls.Add(Me.PanOther)
        Me.Controls.Add(Me.PanPic)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnNew)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "StudentProfile"
        Me.Text = "Student Profile"
        CType(Me.picStudentProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCellBan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCellBan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCellCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudPrepared, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudGoldStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFoodBan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFoodCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCleanUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAbsent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCleanUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoldStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrepared, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCustom0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCustom1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCustom2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCustom3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCustom4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTardies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanPic.ResumeLayout(False)
        Me.PanPic.PerformLayout()
        Me.PanOther.ResumeLayout(False)
        Me.PanOther.PerformLayout()
        Me.PanCell.ResumeLayout(False)
        Me.PanCell.PerformLayout()
        Me.PanFood.ResumeLayout(False)
        Me.PanFood.PerformLayout()
        Me.PanExit.ResumeLayout(False)
        Me.PanExit.PerformLayout()
        CType(Me.PicEditExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanTardies.ResumeLayout(False)
        Me.PanTardies.PerformLayout()
        CType(Me.PicEditTardy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTardy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanSeat.ResumeLayout(False)
        Me.PanSeat.PerformLayout()
        Me.PanLog.ResumeLayout(False)
        Me.PanLog.PerformLayout()
        Me.PanButtons.ResumeLayout(False)
        Me.PanAbsence.ResumeLayout(False)
        Me.PanAbsence.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
