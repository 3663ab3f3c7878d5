Partial Class BellSchedules
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'Do not modify the following code.  Use the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BellSchedules))
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.txtA3 = New System.Windows.Forms.TextBox()
        Me.txtA4 = New System.Windows.Forms.TextBox()
        Me.txtA5 = New System.Windows.Forms.TextBox()
        Me.txtA6 = New System.Windows.Forms.TextBox()
        Me.txtA7 = New System.Windows.Forms.TextBox()
        Me.txtA0 = New System.Windows.Forms.TextBox()
        Me.txtB1 = New System.Windows.Forms.TextBox()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.txtB3 = New System.Windows.Forms.TextBox()
        Me.txtB4 = New System.Windows.Forms.TextBox()
        Me.txtB5 = New System.Windows.Forms.TextBox()
        Me.txtB6 = New System.Windows.Forms.TextBox()
        Me.txtB7 = New System.Windows.Forms.TextBox()
        Me.txtB0 = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LblMyClock = New System.Windows.Forms.Label()
        Me.txtAdjust = New System.Windows.Forms.TextBox()
        Me.RbAhead = New System.Windows.Forms.RadioButton()
        Me.RbBehind = New System.Windows.Forms.RadioButton()
        Me.cbSchedules = New System.Windows.Forms.ComboBox()
        Me.RbM0 = New System.Windows.Forms.RadioButton()
        Me.RbM7 = New System.Windows.Forms.RadioButton()
        Me.RbM6 = New System.Windows.Forms.RadioButton()
        Me.RbM5 = New System.Windows.Forms.RadioButton()
        Me.RbM4 = New System.Windows.Forms.RadioButton()
        Me.RbM3 = New System.Windows.Forms.RadioButton()
        Me.RbM2 = New System.Windows.Forms.RadioButton()
        Me.RbM1 = New System.Windows.Forms.RadioButton()
        Me.LblMon = New System.Windows.Forms.Label()
        Me.TxtB = New System.Windows.Forms.TextBox()
        Me.TxtC = New System.Windows.Forms.TextBox()
        Me.TxtD = New System.Windows.Forms.TextBox()
        Me.TxtE = New System.Windows.Forms.TextBox()
        Me.TxtF = New System.Windows.Forms.TextBox()
        Me.TxtG = New System.Windows.Forms.TextBox()
        Me.TxtH = New System.Windows.Forms.TextBox()
        Me.TxtA = New System.Windows.Forms.TextBox()
        Me.LblScheduleNames = New System.Windows.Forms.Label()
        Me.RbT7 = New System.Windows.Forms.RadioButton()
        Me.RbT6 = New System.Windows.Forms.RadioButton()
        Me.RbT5 = New System.Windows.Forms.RadioButton()
        Me.RbT4 = New System.Windows.Forms.RadioButton()
        Me.RbT3 = New System.Windows.Forms.RadioButton()
        Me.RbT2 = New System.Windows.Forms.RadioButton()
        Me.RbT1 = New System.Windows.Forms.RadioButton()
        Me.RbT0 = New System.Windows.Forms.RadioButton()
        Me.LblTues = New System.Windows.Forms.Label()
        Me.RbW7 = New System.Windows.Forms.RadioButton()
        Me.RbW6 = New System.Windows.Forms.RadioButton()
        Me.RbW5 = New System.Windows.Forms.RadioButton()
        Me.RbW4 = New System.Windows.Forms.RadioButton()
        Me.RbW3 = New System.Windows.Forms.RadioButton()
        Me.RbW2 = New System.Windows.Forms.RadioButton()
        Me.RbW1 = New System.Windows.Forms.RadioButton()
        Me.RbW0 = New System.Windows.Forms.RadioButton()
        Me.LblWed = New System.Windows.Forms.Label()
        Me.RbTh7 = New System.Windows.Forms.RadioButton()
        Me.RbTh6 = New System.Windows.Forms.RadioButton()
        Me.RbTh5 = New System.Windows.Forms.RadioButton()
        Me.RbTh4 = New System.Windows.Forms.RadioButton()
        Me.RbTh3 = New System.Windows.Forms.RadioButton()
        Me.RbTh2 = New System.Windows.Forms.RadioButton()
        Me.RbTh1 = New System.Windows.Forms.RadioButton()
        Me.RbTh0 = New System.Windows.Forms.RadioButton()
        Me.LblThurs = New System.Windows.Forms.Label()
        Me.RbF7 = New System.Windows.Forms.RadioButton()
        Me.RbF6 = New System.Windows.Forms.RadioButton()
        Me.RbF5 = New System.Windows.Forms.RadioButton()
        Me.RbF4 = New System.Windows.Forms.RadioButton()
        Me.RbF3 = New System.Windows.Forms.RadioButton()
        Me.RbF2 = New System.Windows.Forms.RadioButton()
        Me.RbF1 = New System.Windows.Forms.RadioButton()
        Me.RbF0 = New System.Windows.Forms.RadioButton()
        Me.LblFri = New System.Windows.Forms.Label()
        Me.LblDaysTitle = New System.Windows.Forms.Label()
        Me.LblEndBreak = New System.Windows.Forms.Label()
        Me.LblEndClass = New System.Windows.Forms.Label()
        Me.LblBeginBreak = New System.Windows.Forms.Label()
        Me.LblBeginClass = New System.Windows.Forms.Label()
        Me.LblClass = New System.Windows.Forms.Label()
        Me.TxtBB0 = New System.Windows.Forms.TextBox()
        Me.TxtEB0 = New System.Windows.Forms.TextBox()
        Me.TxtBB7 = New System.Windows.Forms.TextBox()
        Me.TxtEB7 = New System.Windows.Forms.TextBox()
        Me.TxtBB6 = New System.Windows.Forms.TextBox()
        Me.TxtEB6 = New System.Windows.Forms.TextBox()
        Me.TxtBB5 = New System.Windows.Forms.TextBox()
        Me.TxtEB5 = New System.Windows.Forms.TextBox()
        Me.TxtBB4 = New System.Windows.Forms.TextBox()
        Me.TxtEB4 = New System.Windows.Forms.TextBox()
        Me.TxtClass0 = New System.Windows.Forms.TextBox()
        Me.TxtClass7 = New System.Windows.Forms.TextBox()
        Me.TxtBB3 = New System.Windows.Forms.TextBox()
        Me.TxtEB3 = New System.Windows.Forms.TextBox()
        Me.TxtClass6 = New System.Windows.Forms.TextBox()
        Me.TxtClass5 = New System.Windows.Forms.TextBox()
        Me.TxtClass4 = New System.Windows.Forms.TextBox()
        Me.TxtClass3 = New System.Windows.Forms.TextBox()
        Me.TxtBB2 = New System.Windows.Forms.TextBox()
        Me.TxtClass2 = New System.Windows.Forms.TextBox()
        Me.TxtEB2 = New System.Windows.Forms.TextBox()
        Me.TxtClass1 = New System.Windows.Forms.TextBox()
        Me.TxtBB1 = New System.Windows.Forms.TextBox()
        Me.TxtEB1 = New System.Windows.Forms.TextBox()
        Me.LblFormat = New System.Windows.Forms.Label()
        Me.LblOurBell = New System.Windows.Forms.Label()
        Me.PanSchedules = New System.Windows.Forms.Panel()
        Me.PanDays = New System.Windows.Forms.Panel()
        Me.PanClock = New System.Windows.Forms.Panel()
        Me.PanMonday = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanTuesday = New System.Windows.Forms.Panel()
        Me.PanWednesday = New System.Windows.Forms.Panel()
        Me.PanThursday = New System.Windows.Forms.Panel()
        Me.PanFriday = New System.Windows.Forms.Panel()
        Me.PanSchedules.SuspendLayout()
        Me.PanDays.SuspendLayout()
        Me.PanClock.SuspendLayout()
        Me.PanMonday.SuspendLayout()
        Me.PanTuesday.SuspendLayout()
        Me.PanWednesday.SuspendLayout()
        Me.PanThursday.SuspendLayout()
        Me.PanFriday.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtA1
        '
        Me.txtA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(200, 240)
        Me.txtA1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA1.MaxLength = 5
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(124, 34)
        Me.txtA1.TabIndex = 3
        Me.txtA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA2
        '
        Me.txtA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(200, 288)
        Me.txtA2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA2.MaxLength = 5
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(124, 34)
        Me.txtA2.TabIndex = 4
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA3
        '
        Me.txtA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(200, 340)
        Me.txtA3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA3.MaxLength = 5
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(124, 34)
        Me.txtA3.TabIndex = 5
        Me.txtA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA4
        '
        Me.txtA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(200, 390)
        Me.txtA4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA4.MaxLength = 5
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(124, 34)
        Me.txtA4.TabIndex = 6
        Me.txtA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA5
        '
        Me.txtA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(200, 440)
        Me.txtA5.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA5.MaxLength = 5
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(124, 34)
        Me.txtA5.TabIndex = 7
        Me.txtA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA6
        '
        Me.txtA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(200, 490)
        Me.txtA6.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA6.MaxLength = 5
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(124, 34)
        Me.txtA6.TabIndex = 8
        Me.txtA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA7
        '
        Me.txtA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA7.Location = New System.Drawing.Point(200, 540)
        Me.txtA7.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA7.MaxLength = 5
        Me.txtA7.Name = "txtA7"
        Me.txtA7.Size = New System.Drawing.Size(124, 34)
        Me.txtA7.TabIndex = 9
        Me.txtA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA0
        '
        Me.txtA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA0.Location = New System.Drawing.Point(200, 190)
        Me.txtA0.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtA0.MaxLength = 5
        Me.txtA0.Name = "txtA0"
        Me.txtA0.Size = New System.Drawing.Size(124, 34)
        Me.txtA0.TabIndex = 2
        Me.txtA0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB1
        '
        Me.txtB1.BackColor = System.Drawing.SystemColors.Window
        Me.txtB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB1.Location = New System.Drawing.Point(597, 240)
        Me.txtB1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB1.MaxLength = 5
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(124, 34)
        Me.txtB1.TabIndex = 12
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB2
        '
        Me.txtB2.BackColor = System.Drawing.SystemColors.Window
        Me.txtB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB2.Location = New System.Drawing.Point(597, 290)
        Me.txtB2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB2.MaxLength = 5
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(124, 34)
        Me.txtB2.TabIndex = 13
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB3
        '
        Me.txtB3.BackColor = System.Drawing.SystemColors.Window
        Me.txtB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB3.Location = New System.Drawing.Point(597, 340)
        Me.txtB3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB3.MaxLength = 5
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(124, 34)
        Me.txtB3.TabIndex = 14
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB4
        '
        Me.txtB4.BackColor = System.Drawing.SystemColors.Window
        Me.txtB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB4.Location = New System.Drawing.Point(597, 390)
        Me.txtB4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB4.MaxLength = 5
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(124, 34)
        Me.txtB4.TabIndex = 15
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB5
        '
        Me.txtB5.BackColor = System.Drawing.SystemColors.Window
        Me.txtB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB5.Location = New System.Drawing.Point(597, 440)
        Me.txtB5.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB5.MaxLength = 5
        Me.txtB5.Name = "txtB5"
        Me.txtB5.Size = New System.Drawing.Size(124, 34)
        Me.txtB5.TabIndex = 16
        Me.txtB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB6
        '
        Me.txtB6.BackColor = System.Drawing.SystemColors.Window
        Me.txtB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB6.Location = New System.Drawing.Point(597, 490)
        Me.txtB6.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB6.MaxLength = 5
        Me.txtB6.Name = "txtB6"
        Me.txtB6.Size = New System.Drawing.Size(124, 34)
        Me.txtB6.TabIndex = 17
        Me.txtB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB7
        '
        Me.txtB7.BackColor = System.Drawing.SystemColors.Window
        Me.txtB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB7.Location = New System.Drawing.Point(597, 540)
        Me.txtB7.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB7.MaxLength = 5
        Me.txtB7.Name = "txtB7"
        Me.txtB7.Size = New System.Drawing.Size(124, 34)
        Me.txtB7.TabIndex = 18
        Me.txtB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB0
        '
        Me.txtB0.BackColor = System.Drawing.SystemColors.Window
        Me.txtB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB0.Location = New System.Drawing.Point(597, 190)
        Me.txtB0.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtB0.MaxLength = 5
        Me.txtB0.Name = "txtB0"
        Me.txtB0.Size = New System.Drawing.Size(124, 34)
        Me.txtB0.TabIndex = 11
        Me.txtB0.Text = " "
        Me.txtB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(197, 17)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(329, 36)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Bell Schedules (hh:mm)"
        '
        'BtnOK
        '
        Me.BtnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.Location = New System.Drawing.Point(1203, 459)
        Me.BtnOK.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(97, 68)
        Me.BtnOK.TabIndex = 77
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(1203, 521)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(97, 66)
        Me.BtnCancel.TabIndex = 78
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LblMyClock
        '
        Me.LblMyClock.AutoSize = True
        Me.LblMyClock.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMyClock.Location = New System.Drawing.Point(6, 23)
        Me.LblMyClock.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblMyClock.Name = "LblMyClock"
        Me.LblMyClock.Size = New System.Drawing.Size(259, 29)
        Me.LblMyClock.TabIndex = 0
        Me.LblMyClock.Text = "My computer's clock is "
        '
        'txtAdjust
        '
        Me.txtAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdjust.Location = New System.Drawing.Point(270, 23)
        Me.txtAdjust.Margin = New System.Windows.Forms.Padding(5)
        Me.txtAdjust.MaxLength = 5
        Me.txtAdjust.Name = "txtAdjust"
        Me.txtAdjust.Size = New System.Drawing.Size(92, 34)
        Me.txtAdjust.TabIndex = 73
        Me.txtAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RbAhead
        '
        Me.RbAhead.AutoSize = True
        Me.RbAhead.Checked = True
        Me.RbAhead.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbAhead.Location = New System.Drawing.Point(21, 63)
        Me.RbAhead.Margin = New System.Windows.Forms.Padding(5)
        Me.RbAhead.Name = "RbAhead"
        Me.RbAhead.Size = New System.Drawing.Size(124, 33)
        Me.RbAhead.TabIndex = 74
        Me.RbAhead.TabStop = True
        Me.RbAhead.Text = "Behind -"
        Me.RbAhead.UseVisualStyleBackColor = True
        '
        'RbBehind
        '
        Me.RbBehind.AutoSize = True
        Me.RbBehind.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbBehind.Location = New System.Drawing.Point(166, 63)
        Me.RbBehind.Margin = New System.Windows.Forms.Padding(5)
        Me.RbBehind.Name = "RbBehind"
        Me.RbBehind.Size = New System.Drawing.Size(143, 33)
        Me.RbBehind.TabIndex = 75
        Me.RbBehind.Text = "Ahead of -"
        Me.RbBehind.UseVisualStyleBackColor = True
        '
        'cbSchedules
        '
        Me.cbSchedules.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSchedules.FormattingEnabled = True
        Me.cbSchedules.Location = New System.Drawing.Point(243, 79)
        Me.cbSchedules.Margin = New System.Windows.Forms.Padding(4)
        Me.cbSchedules.Name = "cbSchedules"
        Me.cbSchedules.Size = New System.Drawing.Size(258, 37)
        Me.cbSchedules.TabIndex = 80
        '
        'RbM0
        '
        Me.RbM0.AutoSize = True
        Me.RbM0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM0.Location = New System.Drawing.Point(18, 20)
        Me.RbM0.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM0.Name = "RbM0"
        Me.RbM0.Size = New System.Drawing.Size(17, 16)
        Me.RbM0.TabIndex = 81
        Me.RbM0.TabStop = True
        Me.RbM0.UseVisualStyleBackColor = True
        '
        'RbM7
        '
        Me.RbM7.AutoSize = True
        Me.RbM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM7.Location = New System.Drawing.Point(18, 368)
        Me.RbM7.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM7.Name = "RbM7"
        Me.RbM7.Size = New System.Drawing.Size(17, 16)
        Me.RbM7.TabIndex = 81
        Me.RbM7.TabStop = True
        Me.RbM7.UseVisualStyleBackColor = True
        '
        'RbM6
        '
        Me.RbM6.AutoSize = True
        Me.RbM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM6.Location = New System.Drawing.Point(18, 318)
        Me.RbM6.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM6.Name = "RbM6"
        Me.RbM6.Size = New System.Drawing.Size(17, 16)
        Me.RbM6.TabIndex = 81
        Me.RbM6.TabStop = True
        Me.RbM6.UseVisualStyleBackColor = True
        '
        'RbM5
        '
        Me.RbM5.AutoSize = True
        Me.RbM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM5.Location = New System.Drawing.Point(18, 268)
        Me.RbM5.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM5.Name = "RbM5"
        Me.RbM5.Size = New System.Drawing.Size(17, 16)
        Me.RbM5.TabIndex = 81
        Me.RbM5.TabStop = True
        Me.RbM5.UseVisualStyleBackColor = True
        '
        'RbM4
        '
        Me.RbM4.AutoSize = True
        Me.RbM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM4.Location = New System.Drawing.Point(18, 218)
        Me.RbM4.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM4.Name = "RbM4"
        Me.RbM4.Size = New System.Drawing.Size(17, 16)
        Me.RbM4.TabIndex = 81
        Me.RbM4.TabStop = True
        Me.RbM4.UseVisualStyleBackColor = True
        '
        'RbM3
        '
        Me.RbM3.AutoSize = True
        Me.RbM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM3.Location = New System.Drawing.Point(18, 168)
        Me.RbM3.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM3.Name = "RbM3"
        Me.RbM3.Size = New System.Drawing.Size(17, 16)
        Me.RbM3.TabIndex = 81
        Me.RbM3.TabStop = True
        Me.RbM3.UseVisualStyleBackColor = True
        '
        'RbM2
        '
        Me.RbM2.AutoSize = True
        Me.RbM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM2.Location = New System.Drawing.Point(18, 118)
        Me.RbM2.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM2.Name = "RbM2"
        Me.RbM2.Size = New System.Drawing.Size(17, 16)
        Me.RbM2.TabIndex = 81
        Me.RbM2.TabStop = True
        Me.RbM2.UseVisualStyleBackColor = True
        '
        'RbM1
        '
        Me.RbM1.AutoSize = True
        Me.RbM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbM1.Location = New System.Drawing.Point(18, 70)
        Me.RbM1.Margin = New System.Windows.Forms.Padding(4)
        Me.RbM1.Name = "RbM1"
        Me.RbM1.Size = New System.Drawing.Size(17, 16)
        Me.RbM1.TabIndex = 81
        Me.RbM1.TabStop = True
        Me.RbM1.UseVisualStyleBackColor = True
        '
        'LblMon
        '
        Me.LblMon.AutoSize = True
        Me.LblMon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMon.Location = New System.Drawing.Point(231, 42)
        Me.LblMon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblMon.Name = "LblMon"
        Me.LblMon.Size = New System.Drawing.Size(51, 25)
        Me.LblMon.TabIndex = 82
        Me.LblMon.Text = "Mon"
        '
        'TxtB
        '
        Me.TxtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtB.Location = New System.Drawing.Point(11, 119)
        Me.TxtB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtB.MaxLength = 20
        Me.TxtB.Name = "TxtB"
        Me.TxtB.Size = New System.Drawing.Size(212, 34)
        Me.TxtB.TabIndex = 12
        Me.TxtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC
        '
        Me.TxtC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC.Location = New System.Drawing.Point(11, 169)
        Me.TxtC.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtC.MaxLength = 20
        Me.TxtC.Name = "TxtC"
        Me.TxtC.Size = New System.Drawing.Size(212, 34)
        Me.TxtC.TabIndex = 13
        Me.TxtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtD
        '
        Me.TxtD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtD.Location = New System.Drawing.Point(11, 219)
        Me.TxtD.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtD.MaxLength = 20
        Me.TxtD.Name = "TxtD"
        Me.TxtD.Size = New System.Drawing.Size(212, 34)
        Me.TxtD.TabIndex = 14
        Me.TxtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE
        '
        Me.TxtE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE.Location = New System.Drawing.Point(11, 269)
        Me.TxtE.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtE.MaxLength = 20
        Me.TxtE.Name = "TxtE"
        Me.TxtE.Size = New System.Drawing.Size(212, 34)
        Me.TxtE.TabIndex = 15
        Me.TxtE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtF
        '
        Me.TxtF.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF.Location = New System.Drawing.Point(11, 319)
        Me.TxtF.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtF.MaxLength = 20
        Me.TxtF.Name = "TxtF"
        Me.TxtF.Size = New System.Drawing.Size(212, 34)
        Me.TxtF.TabIndex = 16
        Me.TxtF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtG
        '
        Me.TxtG.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG.Location = New System.Drawing.Point(11, 369)
        Me.TxtG.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtG.MaxLength = 20
        Me.TxtG.Name = "TxtG"
        Me.TxtG.Size = New System.Drawing.Size(212, 34)
        Me.TxtG.TabIndex = 17
        Me.TxtG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtH
        '
        Me.TxtH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtH.Location = New System.Drawing.Point(11, 419)
        Me.TxtH.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtH.MaxLength = 20
        Me.TxtH.Name = "TxtH"
        Me.TxtH.Size = New System.Drawing.Size(212, 34)
        Me.TxtH.TabIndex = 18
        Me.TxtH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtA
        '
        Me.TxtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA.Location = New System.Drawing.Point(11, 69)
        Me.TxtA.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtA.MaxLength = 20
        Me.TxtA.Name = "TxtA"
        Me.TxtA.Size = New System.Drawing.Size(212, 34)
        Me.TxtA.TabIndex = 11
        Me.TxtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblScheduleNames
        '
        Me.LblScheduleNames.AutoSize = True
        Me.LblScheduleNames.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblScheduleNames.Location = New System.Drawing.Point(31, 9)
        Me.LblScheduleNames.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblScheduleNames.Name = "LblScheduleNames"
        Me.LblScheduleNames.Size = New System.Drawing.Size(163, 58)
        Me.LblScheduleNames.TabIndex = 82
        Me.LblScheduleNames.Text = "Edit Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Names"
        Me.LblScheduleNames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RbT7
        '
        Me.RbT7.AutoSize = True
        Me.RbT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT7.Location = New System.Drawing.Point(22, 368)
        Me.RbT7.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT7.Name = "RbT7"
        Me.RbT7.Size = New System.Drawing.Size(17, 16)
        Me.RbT7.TabIndex = 81
        Me.RbT7.TabStop = True
        Me.RbT7.UseVisualStyleBackColor = True
        '
        'RbT6
        '
        Me.RbT6.AutoSize = True
        Me.RbT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT6.Location = New System.Drawing.Point(22, 318)
        Me.RbT6.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT6.Name = "RbT6"
        Me.RbT6.Size = New System.Drawing.Size(17, 16)
        Me.RbT6.TabIndex = 81
        Me.RbT6.TabStop = True
        Me.RbT6.UseVisualStyleBackColor = True
        '
        'RbT5
        '
        Me.RbT5.AutoSize = True
        Me.RbT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT5.Location = New System.Drawing.Point(22, 268)
        Me.RbT5.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT5.Name = "RbT5"
        Me.RbT5.Size = New System.Drawing.Size(17, 16)
        Me.RbT5.TabIndex = 81
        Me.RbT5.TabStop = True
        Me.RbT5.UseVisualStyleBackColor = True
        '
        'RbT4
        '
        Me.RbT4.AutoSize = True
        Me.RbT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT4.Location = New System.Drawing.Point(22, 218)
        Me.RbT4.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT4.Name = "RbT4"
        Me.RbT4.Size = New System.Drawing.Size(17, 16)
        Me.RbT4.TabIndex = 81
        Me.RbT4.TabStop = True
        Me.RbT4.UseVisualStyleBackColor = True
        '
        'RbT3
        '
        Me.RbT3.AutoSize = True
        Me.RbT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT3.Location = New System.Drawing.Point(22, 168)
        Me.RbT3.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT3.Name = "RbT3"
        Me.RbT3.Size = New System.Drawing.Size(17, 16)
        Me.RbT3.TabIndex = 81
        Me.RbT3.TabStop = True
        Me.RbT3.UseVisualStyleBackColor = True
        '
        'RbT2
        '
        Me.RbT2.AutoSize = True
        Me.RbT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT2.Location = New System.Drawing.Point(22, 118)
        Me.RbT2.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT2.Name = "RbT2"
        Me.RbT2.Size = New System.Drawing.Size(17, 16)
        Me.RbT2.TabIndex = 81
        Me.RbT2.TabStop = True
        Me.RbT2.UseVisualStyleBackColor = True
        '
        'RbT1
        '
        Me.RbT1.AutoSize = True
        Me.RbT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT1.Location = New System.Drawing.Point(22, 70)
        Me.RbT1.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT1.Name = "RbT1"
        Me.RbT1.Size = New System.Drawing.Size(17, 16)
        Me.RbT1.TabIndex = 81
        Me.RbT1.TabStop = True
        Me.RbT1.UseVisualStyleBackColor = True
        '
        'RbT0
        '
        Me.RbT0.AutoSize = True
        Me.RbT0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbT0.Location = New System.Drawing.Point(22, 20)
        Me.RbT0.Margin = New System.Windows.Forms.Padding(4)
        Me.RbT0.Name = "RbT0"
        Me.RbT0.Size = New System.Drawing.Size(17, 16)
        Me.RbT0.TabIndex = 81
        Me.RbT0.TabStop = True
        Me.RbT0.UseVisualStyleBackColor = True
        '
        'LblTues
        '
        Me.LblTues.AutoSize = True
        Me.LblTues.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTues.Location = New System.Drawing.Point(297, 42)
        Me.LblTues.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTues.Name = "LblTues"
        Me.LblTues.Size = New System.Drawing.Size(57, 25)
        Me.LblTues.TabIndex = 82
        Me.LblTues.Text = "Tues"
        '
        'RbW7
        '
        Me.RbW7.AutoSize = True
        Me.RbW7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW7.Location = New System.Drawing.Point(16, 363)
        Me.RbW7.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW7.Name = "RbW7"
        Me.RbW7.Size = New System.Drawing.Size(17, 16)
        Me.RbW7.TabIndex = 81
        Me.RbW7.TabStop = True
        Me.RbW7.UseVisualStyleBackColor = True
        '
        'RbW6
        '
        Me.RbW6.AutoSize = True
        Me.RbW6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW6.Location = New System.Drawing.Point(16, 313)
        Me.RbW6.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW6.Name = "RbW6"
        Me.RbW6.Size = New System.Drawing.Size(17, 16)
        Me.RbW6.TabIndex = 81
        Me.RbW6.TabStop = True
        Me.RbW6.UseVisualStyleBackColor = True
        '
        'RbW5
        '
        Me.RbW5.AutoSize = True
        Me.RbW5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW5.Location = New System.Drawing.Point(16, 263)
        Me.RbW5.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW5.Name = "RbW5"
        Me.RbW5.Size = New System.Drawing.Size(17, 16)
        Me.RbW5.TabIndex = 81
        Me.RbW5.TabStop = True
        Me.RbW5.UseVisualStyleBackColor = True
        '
        'RbW4
        '
        Me.RbW4.AutoSize = True
        Me.RbW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW4.Location = New System.Drawing.Point(16, 213)
        Me.RbW4.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW4.Name = "RbW4"
        Me.RbW4.Size = New System.Drawing.Size(17, 16)
        Me.RbW4.TabIndex = 81
        Me.RbW4.TabStop = True
        Me.RbW4.UseVisualStyleBackColor = True
        '
        'RbW3
        '
        Me.RbW3.AutoSize = True
        Me.RbW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW3.Location = New System.Drawing.Point(16, 163)
        Me.RbW3.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW3.Name = "RbW3"
        Me.RbW3.Size = New System.Drawing.Size(17, 16)
        Me.RbW3.TabIndex = 81
        Me.RbW3.TabStop = True
        Me.RbW3.UseVisualStyleBackColor = True
        '
        'RbW2
        '
        Me.RbW2.AutoSize = True
        Me.RbW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW2.Location = New System.Drawing.Point(16, 113)
        Me.RbW2.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW2.Name = "RbW2"
        Me.RbW2.Size = New System.Drawing.Size(17, 16)
        Me.RbW2.TabIndex = 81
        Me.RbW2.TabStop = True
        Me.RbW2.UseVisualStyleBackColor = True
        '
        'RbW1
        '
        Me.RbW1.AutoSize = True
        Me.RbW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW1.Location = New System.Drawing.Point(16, 65)
        Me.RbW1.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW1.Name = "RbW1"
        Me.RbW1.Size = New System.Drawing.Size(17, 16)
        Me.RbW1.TabIndex = 81
        Me.RbW1.TabStop = True
        Me.RbW1.UseVisualStyleBackColor = True
        '
        'RbW0
        '
        Me.RbW0.AutoSize = True
        Me.RbW0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbW0.Location = New System.Drawing.Point(16, 15)
        Me.RbW0.Margin = New System.Windows.Forms.Padding(4)
        Me.RbW0.Name = "RbW0"
        Me.RbW0.Size = New System.Drawing.Size(17, 16)
        Me.RbW0.TabIndex = 81
        Me.RbW0.TabStop = True
        Me.RbW0.UseVisualStyleBackColor = True
        '
        'LblWed
        '
        Me.LblWed.AutoSize = True
        Me.LblWed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWed.Location = New System.Drawing.Point(372, 47)
        Me.LblWed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblWed.Name = "LblWed"
        Me.LblWed.Size = New System.Drawing.Size(54, 25)
        Me.LblWed.TabIndex = 82
        Me.LblWed.Text = "Wed"
        '
        'RbTh7
        '
        Me.RbTh7.AutoSize = True
        Me.RbTh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh7.Location = New System.Drawing.Point(22, 368)
        Me.RbTh7.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh7.Name = "RbTh7"
        Me.RbTh7.Size = New System.Drawing.Size(17, 16)
        Me.RbTh7.TabIndex = 81
        Me.RbTh7.TabStop = True
        Me.RbTh7.UseVisualStyleBackColor = True
        '
        'RbTh6
        '
        Me.RbTh6.AutoSize = True
        Me.RbTh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh6.Location = New System.Drawing.Point(22, 318)
        Me.RbTh6.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh6.Name = "RbTh6"
        Me.RbTh6.Size = New System.Drawing.Size(17, 16)
        Me.RbTh6.TabIndex = 81
        Me.RbTh6.TabStop = True
        Me.RbTh6.UseVisualStyleBackColor = True
        '
        'RbTh5
        '
        Me.RbTh5.AutoSize = True
        Me.RbTh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh5.Location = New System.Drawing.Point(22, 268)
        Me.RbTh5.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh5.Name = "RbTh5"
        Me.RbTh5.Size = New System.Drawing.Size(17, 16)
        Me.RbTh5.TabIndex = 81
        Me.RbTh5.TabStop = True
        Me.RbTh5.UseVisualStyleBackColor = True
        '
        'RbTh4
        '
        Me.RbTh4.AutoSize = True
        Me.RbTh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh4.Location = New System.Drawing.Point(22, 218)
        Me.RbTh4.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh4.Name = "RbTh4"
        Me.RbTh4.Size = New System.Drawing.Size(17, 16)
        Me.RbTh4.TabIndex = 81
        Me.RbTh4.TabStop = True
        Me.RbTh4.UseVisualStyleBackColor = True
        '
        'RbTh3
        '
        Me.RbTh3.AutoSize = True
        Me.RbTh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh3.Location = New System.Drawing.Point(22, 168)
        Me.RbTh3.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh3.Name = "RbTh3"
        Me.RbTh3.Size = New System.Drawing.Size(17, 16)
        Me.RbTh3.TabIndex = 81
        Me.RbTh3.TabStop = True
        Me.RbTh3.UseVisualStyleBackColor = True
        '
        'RbTh2
        '
        Me.RbTh2.AutoSize = True
        Me.RbTh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh2.Location = New System.Drawing.Point(22, 118)
        Me.RbTh2.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh2.Name = "RbTh2"
        Me.RbTh2.Size = New System.Drawing.Size(17, 16)
        Me.RbTh2.TabIndex = 81
        Me.RbTh2.TabStop = True
        Me.RbTh2.UseVisualStyleBackColor = True
        '
        'RbTh1
        '
        Me.RbTh1.AutoSize = True
        Me.RbTh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh1.Location = New System.Drawing.Point(22, 70)
        Me.RbTh1.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh1.Name = "RbTh1"
        Me.RbTh1.Size = New System.Drawing.Size(17, 16)
        Me.RbTh1.TabIndex = 81
        Me.RbTh1.TabStop = True
        Me.RbTh1.UseVisualStyleBackColor = True
        '
        'RbTh0
        '
        Me.RbTh0.AutoSize = True
        Me.RbTh0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTh0.Location = New System.Drawing.Point(22, 20)
        Me.RbTh0.Margin = New System.Windows.Forms.Padding(4)
        Me.RbTh0.Name = "RbTh0"
        Me.RbTh0.Size = New System.Drawing.Size(17, 16)
        Me.RbTh0.TabIndex = 81
        Me.RbTh0.TabStop = True
        Me.RbTh0.UseVisualStyleBackColor = True
        '
        'LblThurs
        '
        Me.LblThurs.AutoSize = True
        Me.LblThurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblThurs.Location = New System.Drawing.Point(429, 47)
        Me.LblThurs.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblThurs.Name = "LblThurs"
        Me.LblThurs.Size = New System.Drawing.Size(63, 25)
        Me.LblThurs.TabIndex = 82
        Me.LblThurs.Text = "Thurs"
        '
        'RbF7
        '
        Me.RbF7.AutoSize = True
        Me.RbF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF7.Location = New System.Drawing.Point(13, 368)
        Me.RbF7.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF7.Name = "RbF7"
        Me.RbF7.Size = New System.Drawing.Size(17, 16)
        Me.RbF7.TabIndex = 81
        Me.RbF7.TabStop = True
        Me.RbF7.UseVisualStyleBackColor = True
        '
        'RbF6
        '
        Me.RbF6.AutoSize = True
        Me.RbF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF6.Location = New System.Drawing.Point(13, 318)
        Me.RbF6.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF6.Name = "RbF6"
        Me.RbF6.Size = New System.Drawing.Size(17, 16)
        Me.RbF6.TabIndex = 81
        Me.RbF6.TabStop = True
        Me.RbF6.UseVisualStyleBackColor = True
        '
        'RbF5
        '
        Me.RbF5.AutoSize = True
        Me.RbF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF5.Location = New System.Drawing.Point(13, 268)
        Me.RbF5.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF5.Name = "RbF5"
        Me.RbF5.Size = New System.Drawing.Size(17, 16)
        Me.RbF5.TabIndex = 81
        Me.RbF5.TabStop = True
        Me.RbF5.UseVisualStyleBackColor = True
        '
        'RbF4
        '
        Me.RbF4.AutoSize = True
        Me.RbF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF4.Location = New System.Drawing.Point(13, 218)
        Me.RbF4.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF4.Name = "RbF4"
        Me.RbF4.Size = New System.Drawing.Size(17, 16)
        Me.RbF4.TabIndex = 81
        Me.RbF4.TabStop = True
        Me.RbF4.UseVisualStyleBackColor = True
        '
        'RbF3
        '
        Me.RbF3.AutoSize = True
        Me.RbF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF3.Location = New System.Drawing.Point(13, 168)
        Me.RbF3.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF3.Name = "RbF3"
        Me.RbF3.Size = New System.Drawing.Size(17, 16)
        Me.RbF3.TabIndex = 81
        Me.RbF3.TabStop = True
        Me.RbF3.UseVisualStyleBackColor = True
        '
        'RbF2
        '
        Me.RbF2.AutoSize = True
        Me.RbF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF2.Location = New System.Drawing.Point(13, 118)
        Me.RbF2.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF2.Name = "RbF2"
        Me.RbF2.Size = New System.Drawing.Size(17, 16)
        Me.RbF2.TabIndex = 81
        Me.RbF2.TabStop = True
        Me.RbF2.UseVisualStyleBackColor = True
        '
        'RbF1
        '
        Me.RbF1.AutoSize = True
        Me.RbF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF1.Location = New System.Drawing.Point(13, 70)
        Me.RbF1.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF1.Name = "RbF1"
        Me.RbF1.Size = New System.Drawing.Size(17, 16)
        Me.RbF1.TabIndex = 81
        Me.RbF1.TabStop = True
        Me.RbF1.UseVisualStyleBackColor = True
        '
        'RbF0
        '
        Me.RbF0.AutoSize = True
        Me.RbF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbF0.Location = New System.Drawing.Point(13, 20)
        Me.RbF0.Margin = New System.Windows.Forms.Padding(4)
        Me.RbF0.Name = "RbF0"
        Me.RbF0.Size = New System.Drawing.Size(17, 16)
        Me.RbF0.TabIndex = 81
        Me.RbF0.TabStop = True
        Me.RbF0.UseVisualStyleBackColor = True
        '
        'LblFri
        '
        Me.LblFri.AutoSize = True
        Me.LblFri.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFri.Location = New System.Drawing.Point(500, 47)
        Me.LblFri.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblFri.Name = "LblFri"
        Me.LblFri.Size = New System.Drawing.Size(34, 25)
        Me.LblFri.TabIndex = 82
        Me.LblFri.Text = "Fri"
        '
        'LblDaysTitle
        '
        Me.LblDaysTitle.AutoSize = True
        Me.LblDaysTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDaysTitle.Location = New System.Drawing.Point(283, 9)
        Me.LblDaysTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDaysTitle.Name = "LblDaysTitle"
        Me.LblDaysTitle.Size = New System.Drawing.Size(221, 29)
        Me.LblDaysTitle.TabIndex = 82
        Me.LblDaysTitle.Text = "Select Default Days"
        Me.LblDaysTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEndBreak
        '
        Me.LblEndBreak.AutoSize = True
        Me.LblEndBreak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEndBreak.Location = New System.Drawing.Point(463, 138)
        Me.LblEndBreak.Name = "LblEndBreak"
        Me.LblEndBreak.Size = New System.Drawing.Size(63, 50)
        Me.LblEndBreak.TabIndex = 87
        Me.LblEndBreak.Text = "End " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Break"
        '
        'LblEndClass
        '
        Me.LblEndClass.AutoSize = True
        Me.LblEndClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEndClass.Location = New System.Drawing.Point(609, 138)
        Me.LblEndClass.Name = "LblEndClass"
        Me.LblEndClass.Size = New System.Drawing.Size(62, 50)
        Me.LblEndClass.TabIndex = 87
        Me.LblEndClass.Text = "End " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Class"
        '
        'LblBeginBreak
        '
        Me.LblBeginBreak.AutoSize = True
        Me.LblBeginBreak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBeginBreak.Location = New System.Drawing.Point(336, 138)
        Me.LblBeginBreak.Name = "LblBeginBreak"
        Me.LblBeginBreak.Size = New System.Drawing.Size(67, 50)
        Me.LblBeginBreak.TabIndex = 87
        Me.LblBeginBreak.Text = "Begin " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Break"
        '
        'LblBeginClass
        '
        Me.LblBeginClass.AutoSize = True
        Me.LblBeginClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBeginClass.Location = New System.Drawing.Point(206, 138)
        Me.LblBeginClass.Name = "LblBeginClass"
        Me.LblBeginClass.Size = New System.Drawing.Size(62, 50)
        Me.LblBeginClass.TabIndex = 87
        Me.LblBeginClass.Text = "Begin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Class"
        '
        'LblClass
        '
        Me.LblClass.AutoSize = True
        Me.LblClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClass.Location = New System.Drawing.Point(11, 138)
        Me.LblClass.Name = "LblClass"
        Me.LblClass.Size = New System.Drawing.Size(64, 50)
        Me.LblClass.TabIndex = 87
        Me.LblClass.Text = "Class" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name"
        '
        'TxtBB0
        '
        Me.TxtBB0.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB0.Location = New System.Drawing.Point(332, 190)
        Me.TxtBB0.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB0.MaxLength = 5
        Me.TxtBB0.Name = "TxtBB0"
        Me.TxtBB0.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB0.TabIndex = 11
        Me.TxtBB0.Text = " "
        Me.TxtBB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB0
        '
        Me.TxtEB0.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB0.Location = New System.Drawing.Point(464, 190)
        Me.TxtEB0.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB0.MaxLength = 5
        Me.TxtEB0.Name = "TxtEB0"
        Me.TxtEB0.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB0.TabIndex = 11
        Me.TxtEB0.Text = " "
        Me.TxtEB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB7
        '
        Me.TxtBB7.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB7.Location = New System.Drawing.Point(332, 540)
        Me.TxtBB7.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB7.MaxLength = 5
        Me.TxtBB7.Name = "TxtBB7"
        Me.TxtBB7.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB7.TabIndex = 18
        Me.TxtBB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB7
        '
        Me.TxtEB7.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB7.Location = New System.Drawing.Point(464, 540)
        Me.TxtEB7.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB7.MaxLength = 5
        Me.TxtEB7.Name = "TxtEB7"
        Me.TxtEB7.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB7.TabIndex = 18
        Me.TxtEB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB6
        '
        Me.TxtBB6.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB6.Location = New System.Drawing.Point(332, 490)
        Me.TxtBB6.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB6.MaxLength = 5
        Me.TxtBB6.Name = "TxtBB6"
        Me.TxtBB6.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB6.TabIndex = 17
        Me.TxtBB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB6
        '
        Me.TxtEB6.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB6.Location = New System.Drawing.Point(464, 490)
        Me.TxtEB6.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB6.MaxLength = 5
        Me.TxtEB6.Name = "TxtEB6"
        Me.TxtEB6.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB6.TabIndex = 17
        Me.TxtEB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB5
        '
        Me.TxtBB5.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB5.Location = New System.Drawing.Point(332, 440)
        Me.TxtBB5.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB5.MaxLength = 5
        Me.TxtBB5.Name = "TxtBB5"
        Me.TxtBB5.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB5.TabIndex = 16
        Me.TxtBB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB5
        '
        Me.TxtEB5.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB5.Location = New System.Drawing.Point(464, 440)
        Me.TxtEB5.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB5.MaxLength = 5
        Me.TxtEB5.Name = "TxtEB5"
        Me.TxtEB5.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB5.TabIndex = 16
        Me.TxtEB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB4
        '
        Me.TxtBB4.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB4.Location = New System.Drawing.Point(332, 390)
        Me.TxtBB4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB4.MaxLength = 5
        Me.TxtBB4.Name = "TxtBB4"
        Me.TxtBB4.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB4.TabIndex = 15
        Me.TxtBB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB4
        '
        Me.TxtEB4.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB4.Location = New System.Drawing.Point(464, 390)
        Me.TxtEB4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB4.MaxLength = 5
        Me.TxtEB4.Name = "TxtEB4"
        Me.TxtEB4.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB4.TabIndex = 15
        Me.TxtEB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass0
        '
        Me.TxtClass0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass0.Location = New System.Drawing.Point(7, 190)
        Me.TxtClass0.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass0.MaxLength = 20
        Me.TxtClass0.Name = "TxtClass0"
        Me.TxtClass0.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass0.TabIndex = 11
        Me.TxtClass0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass7
        '
        Me.TxtClass7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass7.Location = New System.Drawing.Point(7, 540)
        Me.TxtClass7.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass7.MaxLength = 20
        Me.TxtClass7.Name = "TxtClass7"
        Me.TxtClass7.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass7.TabIndex = 18
        Me.TxtClass7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB3
        '
        Me.TxtBB3.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB3.Location = New System.Drawing.Point(332, 340)
        Me.TxtBB3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB3.MaxLength = 5
        Me.TxtBB3.Name = "TxtBB3"
        Me.TxtBB3.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB3.TabIndex = 14
        Me.TxtBB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB3
        '
        Me.TxtEB3.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB3.Location = New System.Drawing.Point(464, 340)
        Me.TxtEB3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB3.MaxLength = 5
        Me.TxtEB3.Name = "TxtEB3"
        Me.TxtEB3.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB3.TabIndex = 14
        Me.TxtEB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass6
        '
        Me.TxtClass6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass6.Location = New System.Drawing.Point(7, 490)
        Me.TxtClass6.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass6.MaxLength = 20
        Me.TxtClass6.Name = "TxtClass6"
        Me.TxtClass6.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass6.TabIndex = 17
        Me.TxtClass6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass5
        '
        Me.TxtClass5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass5.Location = New System.Drawing.Point(7, 440)
        Me.TxtClass5.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass5.MaxLength = 20
        Me.TxtClass5.Name = "TxtClass5"
        Me.TxtClass5.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass5.TabIndex = 16
        Me.TxtClass5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass4
        '
        Me.TxtClass4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass4.Location = New System.Drawing.Point(7, 390)
        Me.TxtClass4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass4.MaxLength = 20
        Me.TxtClass4.Name = "TxtClass4"
        Me.TxtClass4.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass4.TabIndex = 15
        Me.TxtClass4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass3
        '
        Me.TxtClass3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass3.Location = New System.Drawing.Point(7, 340)
        Me.TxtClass3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass3.MaxLength = 20
        Me.TxtClass3.Name = "TxtClass3"
        Me.TxtClass3.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass3.TabIndex = 14
        Me.TxtClass3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB2
        '
        Me.TxtBB2.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB2.Location = New System.Drawing.Point(332, 290)
        Me.TxtBB2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB2.MaxLength = 5
        Me.TxtBB2.Name = "TxtBB2"
        Me.TxtBB2.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB2.TabIndex = 13
        Me.TxtBB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass2
        '
        Me.TxtClass2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass2.Location = New System.Drawing.Point(7, 290)
        Me.TxtClass2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass2.MaxLength = 20
        Me.TxtClass2.Name = "TxtClass2"
        Me.TxtClass2.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass2.TabIndex = 13
        Me.TxtClass2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB2
        '
        Me.TxtEB2.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB2.Location = New System.Drawing.Point(464, 290)
        Me.TxtEB2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB2.MaxLength = 5
        Me.TxtEB2.Name = "TxtEB2"
        Me.TxtEB2.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB2.TabIndex = 13
        Me.TxtEB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtClass1
        '
        Me.TxtClass1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClass1.Location = New System.Drawing.Point(7, 240)
        Me.TxtClass1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtClass1.MaxLength = 20
        Me.TxtClass1.Name = "TxtClass1"
        Me.TxtClass1.Size = New System.Drawing.Size(186, 34)
        Me.TxtClass1.TabIndex = 12
        Me.TxtClass1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBB1
        '
        Me.TxtBB1.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtBB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBB1.Location = New System.Drawing.Point(332, 240)
        Me.TxtBB1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtBB1.MaxLength = 5
        Me.TxtBB1.Name = "TxtBB1"
        Me.TxtBB1.Size = New System.Drawing.Size(124, 34)
        Me.TxtBB1.TabIndex = 12
        Me.TxtBB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEB1
        '
        Me.TxtEB1.BackColor = System.Drawing.Color.PaleGreen
        Me.TxtEB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEB1.Location = New System.Drawing.Point(464, 240)
        Me.TxtEB1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TxtEB1.MaxLength = 5
        Me.TxtEB1.Name = "TxtEB1"
        Me.TxtEB1.Size = New System.Drawing.Size(124, 34)
        Me.TxtEB1.TabIndex = 12
        Me.TxtEB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblFormat
        '
        Me.LblFormat.AutoSize = True
        Me.LblFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFormat.Location = New System.Drawing.Point(368, 27)
        Me.LblFormat.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblFormat.Name = "LblFormat"
        Me.LblFormat.Size = New System.Drawing.Size(99, 29)
        Me.LblFormat.TabIndex = 0
        Me.LblFormat.Text = "(mm:ss)"
        '
        'LblOurBell
        '
        Me.LblOurBell.AutoSize = True
        Me.LblOurBell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOurBell.Location = New System.Drawing.Point(303, 63)
        Me.LblOurBell.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblOurBell.Name = "LblOurBell"
        Me.LblOurBell.Size = New System.Drawing.Size(142, 29)
        Me.LblOurBell.TabIndex = 0
        Me.LblOurBell.Text = "school bell. "
        '
        'PanSchedules
        '
        Me.PanSchedules.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanSchedules.Controls.Add(Me.lblTitle)
        Me.PanSchedules.Controls.Add(Me.LblEndBreak)
        Me.PanSchedules.Controls.Add(Me.txtA1)
        Me.PanSchedules.Controls.Add(Me.LblEndClass)
        Me.PanSchedules.Controls.Add(Me.txtB1)
        Me.PanSchedules.Controls.Add(Me.LblBeginBreak)
        Me.PanSchedules.Controls.Add(Me.txtA2)
        Me.PanSchedules.Controls.Add(Me.LblBeginClass)
        Me.PanSchedules.Controls.Add(Me.TxtEB1)
        Me.PanSchedules.Controls.Add(Me.LblClass)
        Me.PanSchedules.Controls.Add(Me.txtB2)
        Me.PanSchedules.Controls.Add(Me.cbSchedules)
        Me.PanSchedules.Controls.Add(Me.TxtBB1)
        Me.PanSchedules.Controls.Add(Me.TxtBB0)
        Me.PanSchedules.Controls.Add(Me.TxtClass1)
        Me.PanSchedules.Controls.Add(Me.TxtEB0)
        Me.PanSchedules.Controls.Add(Me.TxtEB2)
        Me.PanSchedules.Controls.Add(Me.TxtBB7)
        Me.PanSchedules.Controls.Add(Me.TxtClass2)
        Me.PanSchedules.Controls.Add(Me.txtB0)
        Me.PanSchedules.Controls.Add(Me.TxtBB2)
        Me.PanSchedules.Controls.Add(Me.TxtEB7)
        Me.PanSchedules.Controls.Add(Me.TxtClass3)
        Me.PanSchedules.Controls.Add(Me.txtA0)
        Me.PanSchedules.Controls.Add(Me.txtA3)
        Me.PanSchedules.Controls.Add(Me.txtB7)
        Me.PanSchedules.Controls.Add(Me.TxtClass4)
        Me.PanSchedules.Controls.Add(Me.TxtBB6)
        Me.PanSchedules.Controls.Add(Me.TxtClass5)
        Me.PanSchedules.Controls.Add(Me.txtA7)
        Me.PanSchedules.Controls.Add(Me.txtB3)
        Me.PanSchedules.Controls.Add(Me.TxtEB6)
        Me.PanSchedules.Controls.Add(Me.TxtClass6)
        Me.PanSchedules.Controls.Add(Me.TxtEB3)
        Me.PanSchedules.Controls.Add(Me.TxtBB5)
        Me.PanSchedules.Controls.Add(Me.txtA4)
        Me.PanSchedules.Controls.Add(Me.txtB6)
        Me.PanSchedules.Controls.Add(Me.TxtBB3)
        Me.PanSchedules.Controls.Add(Me.TxtEB5)
        Me.PanSchedules.Controls.Add(Me.TxtClass7)
        Me.PanSchedules.Controls.Add(Me.txtA6)
        Me.PanSchedules.Controls.Add(Me.txtB4)
        Me.PanSchedules.Controls.Add(Me.txtB5)
        Me.PanSchedules.Controls.Add(Me.TxtClass0)
        Me.PanSchedules.Controls.Add(Me.TxtBB4)
        Me.PanSchedules.Controls.Add(Me.TxtEB4)
        Me.PanSchedules.Controls.Add(Me.txtA5)
        Me.PanSchedules.Location = New System.Drawing.Point(1, 4)
        Me.PanSchedules.Name = "PanSchedules"
        Me.PanSchedules.Size = New System.Drawing.Size(732, 591)
        Me.PanSchedules.TabIndex = 86
        '
        'PanDays
        '
        Me.PanDays.BackColor = System.Drawing.SystemColors.Info
        Me.PanDays.Controls.Add(Me.PanFriday)
        Me.PanDays.Controls.Add(Me.LblDaysTitle)
        Me.PanDays.Controls.Add(Me.PanThursday)
        Me.PanDays.Controls.Add(Me.LblScheduleNames)
        Me.PanDays.Controls.Add(Me.PanWednesday)
        Me.PanDays.Controls.Add(Me.TxtB)
        Me.PanDays.Controls.Add(Me.PanTuesday)
        Me.PanDays.Controls.Add(Me.LblFri)
        Me.PanDays.Controls.Add(Me.PanMonday)
        Me.PanDays.Controls.Add(Me.TxtC)
        Me.PanDays.Controls.Add(Me.TxtD)
        Me.PanDays.Controls.Add(Me.LblThurs)
        Me.PanDays.Controls.Add(Me.TxtE)
        Me.PanDays.Controls.Add(Me.TxtF)
        Me.PanDays.Controls.Add(Me.LblWed)
        Me.PanDays.Controls.Add(Me.TxtG)
        Me.PanDays.Controls.Add(Me.TxtH)
        Me.PanDays.Controls.Add(Me.LblTues)
        Me.PanDays.Controls.Add(Me.TxtA)
        Me.PanDays.Controls.Add(Me.LblMon)
        Me.PanDays.Location = New System.Drawing.Point(739, 2)
        Me.PanDays.Name = "PanDays"
        Me.PanDays.Size = New System.Drawing.Size(568, 464)
        Me.PanDays.TabIndex = 86
        '
        'PanClock
        '
        Me.PanClock.BackColor = System.Drawing.Color.PaleGreen
        Me.PanClock.Controls.Add(Me.Panel2)
        Me.PanClock.Controls.Add(Me.RbBehind)
        Me.PanClock.Controls.Add(Me.LblMyClock)
        Me.PanClock.Controls.Add(Me.RbAhead)
        Me.PanClock.Controls.Add(Me.LblOurBell)
        Me.PanClock.Controls.Add(Me.txtAdjust)
        Me.PanClock.Controls.Add(Me.LblFormat)
        Me.PanClock.Location = New System.Drawing.Point(739, 472)
        Me.PanClock.Name = "PanClock"
        Me.PanClock.Size = New System.Drawing.Size(465, 128)
        Me.PanClock.TabIndex = 86
        '
        'PanMonday
        '
        Me.PanMonday.BackColor = System.Drawing.SystemColors.Info
        Me.PanMonday.Controls.Add(Me.RbM7)
        Me.PanMonday.Controls.Add(Me.RbM0)
        Me.PanMonday.Controls.Add(Me.RbM6)
        Me.PanMonday.Controls.Add(Me.RbM1)
        Me.PanMonday.Controls.Add(Me.RbM5)
        Me.PanMonday.Controls.Add(Me.RbM2)
        Me.PanMonday.Controls.Add(Me.RbM4)
        Me.PanMonday.Controls.Add(Me.RbM3)
        Me.PanMonday.Location = New System.Drawing.Point(236, 69)
        Me.PanMonday.Name = "PanMonday"
        Me.PanMonday.Size = New System.Drawing.Size(62, 392)
        Me.PanMonday.TabIndex = 87
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(270, 129)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(62, 163)
        Me.Panel2.TabIndex = 87
        '
        'PanTuesday
        '
        Me.PanTuesday.BackColor = System.Drawing.SystemColors.Info
        Me.PanTuesday.Controls.Add(Me.RbT7)
        Me.PanTuesday.Controls.Add(Me.RbT0)
        Me.PanTuesday.Controls.Add(Me.RbT6)
        Me.PanTuesday.Controls.Add(Me.RbT1)
        Me.PanTuesday.Controls.Add(Me.RbT5)
        Me.PanTuesday.Controls.Add(Me.RbT2)
        Me.PanTuesday.Controls.Add(Me.RbT4)
        Me.PanTuesday.Controls.Add(Me.RbT3)
        Me.PanTuesday.Location = New System.Drawing.Point(304, 69)
        Me.PanTuesday.Name = "PanTuesday"
        Me.PanTuesday.Size = New System.Drawing.Size(62, 392)
        Me.PanTuesday.TabIndex = 87
        '
        'PanWednesday
        '
        Me.PanWednesday.BackColor = System.Drawing.SystemColors.Info
        Me.PanWednesday.Controls.Add(Me.RbW7)
        Me.PanWednesday.Controls.Add(Me.RbW0)
        Me.PanWednesday.Controls.Add(Me.RbW6)
        Me.PanWednesday.Controls.Add(Me.RbW1)
        Me.PanWednesday.Controls.Add(Me.RbW5)
        Me.PanWednesday.Controls.Add(Me.RbW2)
        Me.PanWednesday.Controls.Add(Me.RbW4)
        Me.PanWednesday.Controls.Add(Me.RbW3)
        Me.PanWednesday.Location = New System.Drawing.Point(372, 74)
        Me.PanWednesday.Name = "PanWednesday"
        Me.PanWednesday.Size = New System.Drawing.Size(62, 392)
        Me.PanWednesday.TabIndex = 87
        '
        'PanThursday
        '
        Me.PanThursday.BackColor = System.Drawing.SystemColors.Info
        Me.PanThursday.Controls.Add(Me.RbTh7)
        Me.PanThursday.Controls.Add(Me.RbTh0)
        Me.PanThursday.Controls.Add(Me.RbTh6)
        Me.PanThursday.Controls.Add(Me.RbTh1)
        Me.PanThursday.Controls.Add(Me.RbTh5)
        Me.PanThursday.Controls.Add(Me.RbTh2)
        Me.PanThursday.Controls.Add(Me.RbTh4)
        Me.PanThursday.Controls.Add(Me.RbTh3)
        Me.PanThursday.Location = New System.Drawing.Point(440, 69)
        Me.PanThursday.Name = "PanThursday"
        Me.PanThursday.Size = New System.Drawing.Size(62, 392)
        Me.PanThursday.TabIndex = 87
        '
        'PanFriday
        '
        Me.PanFriday.BackColor = System.Drawing.SystemColors.Info
        Me.PanFriday.Controls.Add(Me.RbF7)
        Me.PanFriday.Controls.Add(Me.RbF0)
        Me.PanFriday.Controls.Add(Me.RbF6)
        Me.PanFriday.Controls.Add(Me.RbF1)
        Me.PanFriday.Controls.Add(Me.RbF5)
        Me.PanFriday.Controls.Add(Me.RbF2)
        Me.PanFriday.Controls.Add(Me.RbF4)
        Me.PanFriday.Controls.Add(Me.RbF3)
        Me.PanFriday.Location = New System.Drawing.Point(508, 69)
        Me.PanFriday.Name = "PanFriday"
        Me.PanFriday.Size = New System.Drawing.Size(62, 392)
        Me.PanFriday.TabIndex = 87
        '
        'BellSchedules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1300, 744)
        Me.Controls.Add(Me.PanClock)
        Me.Controls.Add(Me.PanDays)
        Me.Controls.Add(Me.PanSchedules)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MaximizeBox = False
        Me.Name = "BellSchedules"
        Me.Text = "Bell Schedules"
        Me.PanSchedules.ResumeLayout(False)
        Me.PanSchedules.PerformLayout()
        Me.PanDays.ResumeLayout(False)
        Me.PanDays.PerformLayout()
        Me.PanClock.ResumeLayout(False)
        Me.PanClock.PerformLayout()
        Me.PanMonday.ResumeLayout(False)
        Me.PanMonday.PerformLayout()
        Me.PanTuesday.ResumeLayout(False)
        Me.PanTuesday.PerformLayout()
        Me.PanWednesday.ResumeLayout(False)
        Me.PanWednesday.PerformLayout()
        Me.PanThursday.ResumeLayout(False)
        Me.PanThursday.PerformLayout()
        Me.PanFriday.ResumeLayout(False)
        Me.PanFriday.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
