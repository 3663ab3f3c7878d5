Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.lblSelected24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected24, "Left + /Right -")
        Me.lblSelected24.Visible = False
        '
        'lblSelected22
        '
        Me.lblSelected22.AutoSize = True
        Me.lblSelected22.BackColor = System.Drawing.Color.White
        Me.lblSelected22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected22.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected22.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected22.Name = "lblSelected22"
        Me.lblSelected22.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected22.TabIndex = 83
        Me.lblSelected22.Text = "11"
        Me.lblSelected22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected22, "Left + /Right -")
        Me.lblSelected22.Visible = False
        Me.lblSelected25.AutoSize = True
        Me.lblSelected25.BackColor = System.Drawing.Color.White
        Me.lblSelected25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected25.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected25.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected25.Name = "lblSelected25"
        Me.lblSelected25.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected25.TabIndex = 83
        Me.lblSelected25.Text = "11"
        Me.lblSelected25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected25, "Left + /Right -")
        Me.lblSelected25.Visible = False
        Me.lblSelected23.AutoSize = True
        Me.lblSelected23.BackColor = System.Drawing.Color.White
        Me.lblSelected23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected23.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected23.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected23.Name = "lblSelected23"
        Me.lblSelected23.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected23.TabIndex = 83
        Me.lblSelected23.Text = "11"
        Me.lblSelected23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected23, "Left + /Right -")
        Me.lblSelected23.Visible = False
        Me.lblSelected26.AutoSize = True
        Me.lblSelected26.BackColor = System.Drawing.Color.White
        Me.lblSelected26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected26.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected26.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected26.Name = "lblSelected26"
        Me.lblSelected26.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected26.TabIndex = 83
        Me.lblSelected26.Text = "11"
        Me.lblSelected26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected26, "Left + /Right -")
        Me.lblSelected26.Visible = False
        Me.lblSelected27.AutoSize = True
        Me.lblSelected27.BackColor = System.Drawing.Color.White
        Me.lblSelected27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected27.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected27.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected27.Name = "lblSelected27"
        Me.lblSelected27.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected27.TabIndex = 83
        Me.lblSelected27.Text = "11"
        Me.lblSelected27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected27, "Left + /Right -")
        Me.lblSelected27.Visible = False
        Me.lblSelected28.AutoSize = True
        Me.lblSelected28.BackColor = System.Drawing.Color.White
        Me.lblSelected28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected28.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected28.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected28.Name = "lblSelected28"
        Me.lblSelected28.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected28.TabIndex = 83
        Me.lblSelected28.Text = "11"
        Me.lblSelected28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected28, "Left + /Right -")
        Me.lblSelected28.Visible = False
        Me.lblSelected29.AutoSize = True
        Me.lblSelected29.BackColor = System.Drawing.Color.White
        Me.lblSelected29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected29.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected29.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected29.Name = "lblSelected29"
        Me.lblSelected29.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected29.TabIndex = 83
        Me.lblSelected29.Text = "11"
        Me.lblSelected29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected29, "Left + /Right -")
        Me.lblSelected29.Visible = False
        Me.lblSelected30.AutoSize = True
        Me.lblSelected30.BackColor = System.Drawing.Color.White
        Me.lblSelected30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected30.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected30.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected30.Name = "lblSelected30"
        Me.lblSelected30.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected30.TabIndex = 83
        Me.lblSelected30.Text = "11"
        Me.lblSelected30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected30, "Left + /Right -")
        Me.lblSelected30.Visible = False
        Me.lblSelected31.AutoSize = True
        Me.lblSelected31.BackColor = System.Drawing.Color.White
        Me.lblSelected31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected31.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected31.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected31.Name = "lblSelected31"
        Me.lblSelected31.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected31.TabIndex = 83
        Me.lblSelected31.Text = "11"
        Me.lblSelected31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected31, "Left + /Right -")
        Me.lblSelected31.Visible = False
        Me.lblSelected34.AutoSize = True
        Me.lblSelected34.BackColor = System.Drawing.Color.White
        Me.lblSelected34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected34.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected34.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected34.Name = "lblSelected34"
        Me.lblSelected34.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected34.TabIndex = 83
        Me.lblSelected34.Text = "11"
        Me.lblSelected34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected34, "Left + /Right -")
        Me.lblSelected34.Visible = False
        Me.lblSelected32.AutoSize = True
        Me.lblSelected32.BackColor = System.Drawing.Color.White
        Me.lblSelected32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected32.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected32.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected32.Name = "lblSelected32"
        Me.lblSelected32.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected32.TabIndex = 83
        Me.lblSelected32.Text = "11"
        Me.lblSelected32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected32, "Left + /Right -")
        Me.lblSelected32.Visible = False
        Me.lblSelected35.AutoSize = True
        Me.lblSelected35.BackColor = System.Drawing.Color.White
        Me.lblSelected35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected35.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected35.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected35.Name = "lblSelected35"
        Me.lblSelected35.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected35.TabIndex = 83
        Me.lblSelected35.Text = "11"
        Me.lblSelected35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected35, "Left + /Right -")
        Me.lblSelected35.Visible = False
        Me.lblSelected33.AutoSize = True
        Me.lblSelected33.BackColor = System.Drawing.Color.White
        Me.lblSelected33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected33.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected33.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected33.Name = "lblSelected33"
        Me.lblSelected33.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected33.TabIndex = 83
        Me.lblSelected33.Text = "11"
        Me.lblSelected33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected33, "Left + /Right -")
        Me.lblSelected33.Visible = False
        Me.lblSelected36.AutoSize = True
        Me.lblSelected36.BackColor = System.Drawing.Color.White
        Me.lblSelected36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected36.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected36.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected36.Name = "lblSelected36"
        Me.lblSelected36.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected36.TabIndex = 83
        Me.lblSelected36.Text = "11"
        Me.lblSelected36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected36, "Left + /Right -")
        Me.lblSelected36.Visible = False
        Me.lblSelected37.AutoSize = True
        Me.lblSelected37.BackColor = System.Drawing.Color.White
        Me.lblSelected37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected37.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected37.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected37.Name = "lblSelected37"
        Me.lblSelected37.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected37.TabIndex = 83
        Me.lblSelected37.Text = "11"
        Me.lblSelected37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected37, "Left + /Right -")
        Me.lblSelected37.Visible = False
        Me.lblSelected38.AutoSize = True
        Me.lblSelected38.BackColor = System.Drawing.Color.White
        Me.lblSelected38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected38.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected38.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected38.Name = "lblSelected38"
        Me.lblSelected38.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected38.TabIndex = 83
        Me.lblSelected38.Text = "11"
        Me.lblSelected38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected38, "Left + /Right -")
        Me.lblSelected38.Visible = False
        Me.lblSelected39.AutoSize = True
        Me.lblSelected39.BackColor = System.Drawing.Color.White
        Me.lblSelected39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected39.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected39.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected39.Name = "lblSelected39"
        Me.lblSelected39.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected39.TabIndex = 83
        Me.lblSelected39.Text = "11"
        Me.lblSelected39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected39, "Left + /Right -")
        Me.lblSelected39.Visible = False
        '
        'ofdChangePicture
        '
        Me.ofdChangePicture.InitialDirectory = "MyPictures"
        Me.ofdChangePicture.Title = "Select Picture Folder"
        '
        'cmsStudentSelector
        '
        Me.cmsStudentSelector.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.cmsStudentSelector.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsStudentSelector.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiSkip, Me.tmiRandomLess1, Me.TmiCmsAbsent, Me.TmiClearSelectedStudent, Me.ToolStripSeparator6})
        Me.cmsStudentSelector.Name = "cmsStudentSelector"
        Me.cmsStudentSelector.Size = New System.Drawing.Size(305, 122)
        '
        'tmiSkip
        '
        Me.tmiSkip.BackColor = System.Drawing.SystemColors.Info
        Me.tmiSkip.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.tmiSkip.Name = "tmiSkip"
        Me.tmiSkip.Size = New System.Drawing.Size(304, 28)
        Me.tmiSkip.Text = "Skip (no tracking recorded)"
        '
        'tmiRandomLess1
        '
        Me.tmiRandomLess1.BackColor = System.Drawing.SystemColors.Info
        Me.tmiRandomLess1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.tmiRandomLess1.Name = "tmiRandomLess1"
        Me.tmiRandomLess1.Size = New System.Drawing.Size(304, 28)
        Me.tmiRandomLess1.Text = "Next (-1 on previous student)"
        '
        'TmiCmsAbsent
        '
        Me.TmiCmsAbsent.Name = "TmiCmsAbsent"
        Me.TmiCmsAbsent.Size = New System.Drawing.Size(304, 28)
        Me.TmiCmsAbsent.Text = "Absent"
        '
        'TmiClearSelectedStudent
        '
        Me.TmiClearSelectedStudent.Name = "TmiClearSelectedStudent"
        Me.TmiClearSelectedStudent.Size = New System.Drawing.Size(304, 28)
        Me.TmiClearSelectedStudent.Text = "Clear"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(301, 6)
        '
        'tmrFlash
        '
        Me.tmrFlash.Interval = 1000
        '
        'ofdSelectCards
        '
        Me.ofdSelectCards.FileName = " "
        Me.ofdSelectCards.Title = "Select QnA File"
        '
        'CmsFlashTimer
        '
        Me.CmsFlashTimer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsFlashTimer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiSlower, Me.tmiFaster})
        Me.CmsFlashTimer.Name = "cmsTimer"
        Me.CmsFlashTimer.Size = New System.Drawing.Size(213, 52)
        Me.CmsFlashTimer.Text = "Change interval"
        '
        'tmiSlower
        '
        Me.tmiSlower.Name = "tmiSlower"
        Me.tmiSlower.Size = New System.Drawing.Size(212, 24)
        Me.tmiSlower.Text = "Slower (+2 seconds)"
        '
        'tmiFaster
        '
        Me.tmiFaster.Name = "tmiFaster"
        Me.tmiFaster.Size = New System.Drawing.Size(212, 24)
        Me.tmiFaster.Text = "Faster (-2 seconds)"
        '
        'fbdSetFolder2
        '
        Me.fbdSetFolder2.Description = "Select QnA Folder"
        Me.fbdSetFolder2.RootFolder = System.Environment.SpecialFolder.LocalApplicationData
        '
        'lblName00
        '
        Me.lblName00.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName00.AutoSize = True
        Me.lblName00.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName00.Location = New System.Drawing.Point(0, 73)
        Me.lblName00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName00.Name = "lblName00"
        Me.lblName00.Size = New System.Drawing.Size(45, 17)
        Me.lblName00.TabIndex = 21
        Me.lblName00.Text = "Name"
        Me.lblName00.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName00.Visible = False
        '
        'lblPart01
        '
        Me.lblPart01.AutoSize = True
        Me.lblPart01.BackColor = System.Drawing.Color.White
        Me.lblPart01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart01.Location = New System.Drawing.Point(0, 0)
        Me.lblPart01.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart01.Name = "lblPart01"
        Me.lblPart01.Size = New System.Drawing.Size(24, 17)
        Me.lblPart01.TabIndex = 83
        Me.lblPart01.Text = "99"
        Me.lblPart01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart01, "Left + /Right -")
        Me.lblPart01.Visible = False
        '
        'ofdSelectWarmups
        '
        Me.ofdSelectWarmups.Title = "Select QnA File"
        '
        'csmMarquee
        '
        Me.csmMarquee.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.csmMarquee.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmMarqueeEdit, Me.tsmMarqueeSave})
        Me.csmMarquee.Name = "csmMarquee"
        Me.csmMarquee.Size = New System.Drawing.Size(237, 52)
        '
        'tsmMarqueeEdit
        '
        Me.tsmMarqueeEdit.Name = "tsmMarqueeEdit"
        Me.tsmMarqueeEdit.Size = New System.Drawing.Size(236, 24)
        Me.tsmMarqueeEdit.Text = "Edit Marquee file"
        '
        'tsmMarqueeSave
        '
        Me.tsmMarqueeSave.Name = "tsmMarqueeSave"
        Me.tsmMarqueeSave.Size = New System.Drawing.Size(236, 24)
        Me.tsmMarqueeSave.Text = "Save and Start Marquee"
        '
        'tmrMarquee
        '
        Me.tmrMarquee.Enabled = True
        Me.tmrMarquee.Interval = 10
        '
        'cmsChronometer
        '
        Me.cmsChronometer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsChronometer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiReset})
        Me.cmsChronometer.Name = "ContextMenuStrip1"
        Me.cmsChronometer.Size = New System.Drawing.Size(115, 28)
        '
        'tmiReset
        '
        Me.tmiReset.Name = "tmiReset"
        Me.tmiReset.Size = New System.Drawing.Size(114, 24)
        Me.tmiReset.Text = "Reset"
        '
        'tmrTimer
        '
        Me.tmrTimer.Interval = 1000
        '
        'tmiViewNormal
        '
        Me.tmiViewNormal.Name = "tmiViewNormal"
        Me.tmiViewNormal.Size = New System.Drawing.Size(152, 22)
        Me.tmiViewNormal.Text = "Normal"
        '
        'lbBdays
        '
        Me.lbBdays.AllowDrop = True
        Me.lbBdays.BackColor = System.Drawing.SystemColors.Window
        Me.lbBdays.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbBdays.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBdays.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbBdays.ItemHeight = 46
        Me.lbBdays.Location = New System.Drawing.Point(858, 1009)
        Me.lbBdays.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lbBdays.Name = "lbBdays"
        Me.lbBdays.Size = New System.Drawing.Size(528, 46)
        Me.lbBdays.TabIndex = 100
        Me.ToolTip.SetToolTip(Me.lbBdays, "Expand")
        Me.lbBdays.Visible = False
        '
        'cmsBirthdays
        '
        Me.cmsBirthdays.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsBirthdays.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiRemove})
        Me.cmsBirthdays.Name = "cmsBirthdays"
        Me.cmsBirthdays.Size = New System.Drawing.Size(260, 28)
        '
        'tmiRemove
        '
        Me.tmiRemove.Name = "tmiRemove"
        Me.tmiRemove.Size = New System.Drawing.Size(259, 24)
        Me.tmiRemove.Text = "Celebrated/Not Celebrated"
        '
        'tmrClock
        '
        Me.tmrClock.Interval = 1000
        '
        'lblClock
        '
        Me.lblClock.AutoSize = True
        Me.lblClock.BackColor = System.Drawing.SystemColors.Window
        Me.lblClock.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClock.Location = New System.Drawing.Point(177, 28)
        Me.lblClock.Name = "lblClock"
        Me.lblClock.Size = New System.Drawing.Size(85, 46)
        Me.lblClock.TabIndex = 0
        Me.lblClock.Text = "-----"
        Me.lblClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblClock, "Current Time")
        Me.lblClock.Visible = False
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.SystemColors.Window
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(71, 28)
        Me.lblDate.MinimumSize = New System.Drawing.Size(93, 0)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(93, 46)
        Me.lblDate.TabIndex = 0
        Me.lblDate.Text = "-----"
        Me.ToolTip.SetToolTip(Me.lblDate, "Today's Date")
        Me.lblDate.Visible = False
        '
        'lblBell
        '
        Me.lblBell.AutoSize = True
        Me.lblBell.BackColor = System.Drawing.SystemColors.Window
        Me.lblBell.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBell.Location = New System.Drawing.Point(296, 27)
        Me.lblBell.Name = "lblBell"
        Me.lblBell.Size = New System.Drawing.Size(85, 46)
        Me.lblBell.TabIndex = 0
        Me.lblBell.Text = "-----"
        Me.ToolTip.SetToolTip(Me.lblBell, "Class starts/ends at:")
        Me.lblBell.Visible = False
        '
        'lblTestWidth
        '
        Me.lblTestWidth.AutoSize = True
        Me.lblTestWidth.BackColor = System.Drawing.SystemColors.Window
        Me.lblTestWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestWidth.Location = New System.Drawing.Point(768, 30)
        Me.lblTestWidth.Name = "lblTestWidth"
        Me.lblTestWidth.Size = New System.Drawing.Size(196, 46)
        Me.lblTestWidth.TabIndex = 110
        Me.lblTestWidth.Text = "                "
        Me.lblTestWidth.Visible = False
        '
        'tmrBdays
        '
        Me.tmrBdays.Interval = 1000
        '
        'btnPause
        '
        Me.btnPause.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPause.BackColor = System.Drawing.Color.LightYellow
        Me.btnPause.BackgroundImage = My.Resources.Resources.Pause
        Me.btnPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPause.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.btnPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.Location = New System.Drawing.Point(120, 97)
        Me.btnPause.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(66, 71)
        Me.btnPause.TabIndex = 88
        Me.btnPause.TabStop = False
        Me.btnPause.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btnPause, "Pause")
        Me.btnPause.UseVisualStyleBackColor = False
        Me.btnPause.Visible = False
        '
        'btnForward
        '
        Me.btnForward.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnForward.BackColor = System.Drawing.Color.LightYellow
        Me.btnForward.BackgroundImage = My.Resources.Resources.Forward
        Me.btnForward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnForward.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.btnForward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForward.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForward.Location = New System.Drawing.Point(160, 128)
        Me.btnForward.Margin = New System.Windows.Forms.Padding(0)
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(66, 71)
        Me.btnForward.TabIndex = 89
        Me.btnForward.TabStop = False
        Me.btnForward.Tag = "forward"
        Me.ToolTip.SetToolTip(Me.btnForward, "Forward/RC select")
        Me.btnForward.UseVisualStyleBackColor = False
        Me.btnForward.Visible = False
        '
        'btnReverse
        '
        Me.btnReverse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReverse.BackColor = System.Drawing.Color.LightYellow
        Me.btnReverse.BackgroundImage = My.Resources.Resources.Revers
        Me.btnReverse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReverse.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.btnReverse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReverse.Font = New System.Drawing.Font("Wingdings 3", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnReverse.Location = New System.Drawing.Point(58, 103)
        Me.btnReverse.Margin = New System.Windows.Forms.Padding(0)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(66, 71)
        Me.btnReverse.TabIndex = 90
        Me.btnReverse.TabStop = False
        Me.btnReverse.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.btnReverse, "Swap")
        Me.btnReverse.UseVisualStyleBackColor = False
        Me.btnReverse.Visible = False
        '
        'btnBack
        '
        Me.btnBack.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnBack.BackColor = System.Drawing.Color.LightYellow
        Me.btnBack.BackgroundImage = My.Resources.Resources.Back
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(1, 117)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(66, 71)
        Me.btnBack.TabIndex = 91
        Me.btnBack.TabStop = False
        Me.btnBack.Tag = "back"
        Me.ToolTip.SetToolTip(Me.btnBack, "Back")
        Me.btnBack.UseVisualStyleBackColor = False
        Me.btnBack.Visible = False
        '
        'btnTime
        '
        Me.btnTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTime.BackColor = System.Drawing.Color.LightYellow
        Me.btnTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTime.ContextMenuStrip = Me.CmsFlashTimer
        Me.btnTime.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlLight
        Me.btnTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTime.Location = New System.Drawing.Point(-10, 102)
        Me.btnTime.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTime.Name = "btnTime"
        Me.btnTime.Size = New System.Drawing.Size(66, 71)
        Me.btnTime.TabIndex = 92
        Me.btnTime.TabStop = False
        Me.btnTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btnTime, "Right click to change")
        Me.btnTime.UseVisualStyleBackColor = False
        Me.btnTime.Visible = False
        '
        'btnNextWU
        '
        Me.btnNextWU.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnNextWU.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnNextWU.BackgroundImage = My.Resources.Resources.ForwardLavender
        Me.btnNextWU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNextWU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextWU.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextWU.Location = New System.Drawing.Point(1350, 179)
        Me.btnNextWU.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNextWU.Name = "btnNextWU"
        Me.btnNextWU.Size = New System.Drawing.Size(82, 65)
        Me.btnNextWU.TabIndex = 121
        Me.btnNextWU.TabStop = False
        Me.ToolTip.SetToolTip(Me.btnNextWU, "Next group")
        Me.btnNextWU.UseVisualStyleBackColor = False
        Me.btnNextWU.Visible = False
        '
        'btnPrevWU
        '
        Me.btnPrevWU.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPrevWU.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPrevWU.BackgroundImage = My.Resources.Resources.BackLavender
        Me.btnPrevWU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrevWU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevWU.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevWU.Location = New System.Drawing.Point(1224, 179)
        Me.btnPrevWU.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPrevWU.Name = "btnPrevWU"
        Me.btnPrevWU.Size = New System.Drawing.Size(80, 65)
        Me.btnPrevWU.TabIndex = 121
        Me.btnPrevWU.TabStop = False
        Me.ToolTip.SetToolTip(Me.btnPrevWU, "Previous group")
        Me.btnPrevWU.UseVisualStyleBackColor = False
        Me.btnPrevWU.Visible = False
        '
        'LblTimer
        '
        Me.LblTimer.AutoSize = True
        Me.LblTimer.BackColor = System.Drawing.SystemColors.Window
        Me.LblTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimer.Location = New System.Drawing.Point(393, 27)
        Me.LblTimer.Name = "LblTimer"
        Me.LblTimer.Size = New System.Drawing.Size(119, 46)
        Me.LblTimer.TabIndex = 0
        Me.LblTimer.Text = "00:00"
        Me.LblTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.LblTimer, "Timer")
        Me.LblTimer.Visible = False
        '
        'btnRevWu
        '
        Me.btnRevWu.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRevWu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRevWu.BackgroundImage = My.Resources.Resources.ReverseLavender
        Me.btnRevWu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRevWu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRevWu.Font = New System.Drawing.Font("Wingdings 3", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnRevWu.Location = New System.Drawing.Point(1300, 179)
        Me.btnRevWu.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRevWu.Name = "btnRevWu"
        Me.btnRevWu.Size = New System.Drawing.Size(54, 60)
        Me.btnRevWu.TabIndex = 123
        Me.btnRevWu.TabStop = False
        Me.ToolTip.SetToolTip(Me.btnRevWu, "Swap")
        Me.btnRevWu.UseVisualStyleBackColor = False
        Me.btnRevWu.Visible = False
        '
        'txtStudent
        '
        Me.txtStudent.BackColor = System.Drawing.SystemColors.Window
        Me.txtStudent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStudent.ContextMenuStrip = Me.cmsStudentSelector
        Me.txtStudent.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStudent.Location = New System.Drawing.Point(744, 41)
        Me.txtStudent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStudent.Name = "txtStudent"
        Me.txtStudent.ReadOnly = True
        Me.txtStudent.Size = New System.Drawing.Size(226, 46)
        Me.txtStudent.TabIndex = 126
        Me.ToolTip.SetToolTip(Me.txtStudent, "Click for random Student" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Right click for" &
        " options")
        Me.txtStudent.Visible = False
        '
        'btnLeftPoints
        '
        Me.btnLeftPoints.BackColor = System.Drawing.Color.Lavender
        Me.btnLeftPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeftPoints.Location = New System.Drawing.Point(1148, 516)
        Me.btnLeftPoints.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLeftPoints.Name = "btnLeftPoints"
        Me.btnLeftPoints.Size = New System.Drawing.Size(86, 55)
        Me.btnLeftPoints.TabIndex = 131
        Me.btnLeftPoints.Text = "0"
        Me.btnLeftPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.btnLeftPoints, "Left + /Right -")
        Me.btnLeftPoints.UseVisualStyleBackColor = False
        Me.btnLeftPoints.Visible = False
        '
        'btnRightPoints
        '
        Me.btnRightPoints.BackColor = System.Drawing.Color.Lavender
        Me.btnRightPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRightPoints.Location = New System.Drawing.Point(1244, 516)
        Me.btnRightPoints.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRightPoints.Name = "btnRightPoints"
        Me.btnRightPoints.Size = New System.Drawing.Size(82, 55)
        Me.btnRightPoints.TabIndex = 131
        Me.btnRightPoints.Text = "0"
        Me.btnRightPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.btnRightPoints, "Left + /Right -")
        Me.btnRightPoints.UseVisualStyleBackColor = False
        Me.btnRightPoints.Visible = False
        '
        'nudChallenge
        '
        Me.nudChallenge.AutoSize = True
        Me.nudChallenge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nudChallenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudChallenge.Location = New System.Drawing.Point(13, 6)
        Me.nudChallenge.Margin = New System.Windows.Forms.Padding(4)
        Me.nudChallenge.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudChallenge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudChallenge.Name = "nudChallenge"
        Me.nudChallenge.Size = New System.Drawing.Size(100, 45)
        Me.nudChallenge.TabIndex = 133
        Me.nudChallenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.nudChallenge, "        Goal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click for max")
        Me.nudChallenge.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'txtW1
        '
        Me.txtW1.BackColor = System.Drawing.Color.LightYellow
        Me.txtW1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW1.Location = New System.Drawing.Point(112, 248)
        Me.txtW1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtW1.Name = "txtW1"
        Me.txtW1.Size = New System.Drawing.Size(1009, 67)
        Me.txtW1.TabIndex = 128
        Me.txtW1.Text = "W1"
        Me.ToolTip.SetToolTip(Me.txtW1, "RC toggle answer")
        Me.txtW1.Visible = False
        '
        'txtA1
        '
        Me.txtA1.BackColor = System.Drawing.Color.Lavender
        Me.txtA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(112, 319)
        Me.txtA1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(1009, 67)
        Me.txtA1.TabIndex = 128
        Me.txtA1.Text = ""
        Me.ToolTip.SetToolTip(Me.txtA1, "RC toggle answer")
        Me.txtA1.Visible = False
        '
        'txtW2
        '
        Me.txtW2.BackColor = System.Drawing.Color.LightYellow
        Me.txtW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW2.Location = New System.Drawing.Point(112, 381)
        Me.txtW2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtW2.Name = "txtW2"
        Me.txtW2.Size = New System.Drawing.Size(1009, 67)
        Me.txtW2.TabIndex = 128
        Me.txtW2.Text = "W2"
        Me.ToolTip.SetToolTip(Me.txtW2, "RC toggle answer")
        Me.txtW2.Visible = False
        '
        'txtW3
        '
        Me.txtW3.BackColor = System.Drawing.Color.LightYellow
        Me.txtW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW3.Location = New System.Drawing.Point(112, 518)
        Me.txtW3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtW3.Name = "txtW3"
        Me.txtW3.Size = New System.Drawing.Size(1009, 67)
        Me.txtW3.TabIndex = 128
        Me.txtW3.Text = "W3"
        Me.ToolTip.SetToolTip(Me.txtW3, "RC toggle answer")
        Me.txtW3.Visible = False
        '
        'txtW4
        '
        Me.txtW4.BackColor = System.Drawing.Color.LightYellow
        Me.txtW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW4.Location = New System.Drawing.Point(112, 655)
        Me.txtW4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtW4.Name = "txtW4"
        Me.txtW4.Size = New System.Drawing.Size(1009, 67)
        Me.txtW4.TabIndex = 128
        Me.txtW4.Text = "W4"
        Me.ToolTip.SetToolTip(Me.txtW4, "RC toggle answer")
        Me.txtW4.Visible = False
        '
        'txtW5
        '
        Me.txtW5.BackColor = System.Drawing.Color.LightYellow
        Me.txtW5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtW5.Location = New System.Drawing.Point(107, 804)
        Me.txtW5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtW5.Name = "txtW5"
        Me.txtW5.Size = New System.Drawing.Size(1009, 67)
        Me.txtW5.TabIndex = 128
        Me.txtW5.Text = "W5"
        Me.ToolTip.SetToolTip(Me.txtW5, "RC toggle answer")
        Me.txtW5.Visible = False
        '
        'txtA2
        '
        Me.txtA2.BackColor = System.Drawing.Color.Lavender
        Me.txtA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(112, 450)
        Me.txtA2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(1009, 67)
        Me.txtA2.TabIndex = 128
        Me.txtA2.Text = ""
        Me.ToolTip.SetToolTip(Me.txtA2, "RC toggle answer")
        Me.txtA2.Visible = False
        '
        'txtA3
        '
        Me.txtA3.BackColor = System.Drawing.Color.Lavender
        Me.txtA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(112, 583)
        Me.txtA3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(1009, 67)
        Me.txtA3.TabIndex = 128
        Me.txtA3.Text = ""
        Me.ToolTip.SetToolTip(Me.txtA3, "RC toggle answer")
        Me.txtA3.Visible = False
        '
        'txtA4
        '
        Me.txtA4.BackColor = System.Drawing.Color.Lavender
        Me.txtA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(112, 732)
        Me.txtA4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(1009, 67)
        Me.txtA4.TabIndex = 128
        Me.txtA4.Text = ""
        Me.ToolTip.SetToolTip(Me.txtA4, "RC toggle answer")
        Me.txtA4.Visible = False
        '
        'txtA5
        '
        Me.txtA5.BackColor = System.Drawing.Color.Lavender
        Me.txtA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(107, 877)
        Me.txtA5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(1009, 67)
        Me.txtA5.TabIndex = 128
        Me.txtA5.Text = ""
        Me.ToolTip.SetToolTip(Me.txtA5, "RC toggle answer")
        Me.txtA5.Visible = False
        '
        'btnGoal
        '
        Me.btnGoal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGoal.Location = New System.Drawing.Point(1144, 252)
        Me.btnGoal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGoal.Name = "btnGoal"
        Me.btnGoal.Size = New System.Drawing.Size(120, 58)
        Me.btnGoal.TabIndex = 141
        Me.btnGoal.Text = "Goal"
        Me.btnGoal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btnGoal, "Reset")
        Me.btnGoal.UseVisualStyleBackColor = False
        Me.btnGoal.Visible = False
        '
        'lbCalendar
        '
        Me.lbCalendar.AllowDrop = True
        Me.lbCalendar.BackColor = System.Drawing.Color.LightYellow
        Me.lbCalendar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbCalendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCalendar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbCalendar.FormattingEnabled = True
        Me.lbCalendar.ItemHeight = 46
        Me.lbCalendar.Location = New System.Drawing.Point(860, 930)
        Me.lbCalendar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lbCalendar.Name = "lbCalendar"
        Me.lbCalendar.Size = New System.Drawing.Size(649, 46)
        Me.lbCalendar.TabIndex = 129
        Me.ToolTip.SetToolTip(Me.lbCalendar, "Expand")
        Me.lbCalendar.Visible = False
        '
        'LbActivities
        '
        Me.LbActivities.AllowDrop = True
        Me.LbActivities.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LbActivities.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbActivities.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbActivities.FormattingEnabled = True
        Me.LbActivities.ItemHeight = 46
        Me.LbActivities.Location = New System.Drawing.Point(92, 1035)
        Me.LbActivities.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LbActivities.Name = "LbActivities"
        Me.LbActivities.Size = New System.Drawing.Size(533, 46)
        Me.LbActivities.TabIndex = 146
        Me.ToolTip.SetToolTip(Me.LbActivities, "Expand")
        Me.LbActivities.Visible = False
        '
        'LbTargets
        '
        Me.LbTargets.AllowDrop = True
        Me.LbTargets.BackColor = System.Drawing.Color.LightYellow
        Me.LbTargets.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LbTargets.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTargets.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbTargets.FormattingEnabled = True
        Me.LbTargets.ItemHeight = 46
        Me.LbTargets.Location = New System.Drawing.Point(56, 930)
        Me.LbTargets.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LbTargets.Name = "LbTargets"
        Me.LbTargets.Size = New System.Drawing.Size(678, 46)
        Me.LbTargets.TabIndex = 147
        Me.ToolTip.SetToolTip(Me.LbTargets, "Expand")
        Me.LbTargets.Visible = False
        '
        'PicCleanUp
        '
        Me.PicCleanUp.BackColor = System.Drawing.Color.White
        Me.PicCleanUp.Image = My.Resources.Resources.BackPack
        Me.PicCleanUp.Location = New System.Drawing.Point(1213, 43)
        Me.PicCleanUp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicCleanUp.Name = "PicCleanUp"
        Me.PicCleanUp.Padding = New System.Windows.Forms.Padding(4)
        Me.PicCleanUp.Size = New System.Drawing.Size(52, 55)
        Me.PicCleanUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCleanUp.TabIndex = 148
        Me.PicCleanUp.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicCleanUp, "Clean up/RC-track")
        Me.PicCleanUp.Visible = False
        '
        'PicActivity
        '
        Me.PicActivity.Image = CType(resources.GetObject("PicActivity.Image"), System.Drawing.Image)
        Me.PicActivity.Location = New System.Drawing.Point(5, 1015)
        Me.PicActivity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicActivity.Name = "PicActivity"
        Me.PicActivity.Size = New System.Drawing.Size(61, 65)
        Me.PicActivity.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicActivity.TabIndex = 145
        Me.PicActivity.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicActivity, "Next/Previous (RC) Activty")
        Me.PicActivity.Visible = False
        '
        'PicOther
        '
        Me.PicOther.BackColor = System.Drawing.SystemColors.Window
        Me.PicOther.Image = CType(resources.GetObject("PicOther.Image"), System.Drawing.Image)
        Me.PicOther.Location = New System.Drawing.Point(1261, 43)
        Me.PicOther.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicOther.Name = "PicOther"
        Me.PicOther.Size = New System.Drawing.Size(120, 60)
        Me.PicOther.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOther.TabIndex = 144
        Me.PicOther.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicOther, "Other/RC-track")
        Me.PicOther.Visible = False
        '
        'PicGoldStar
        '
        Me.PicGoldStar.BackColor = System.Drawing.SystemColors.Window
        Me.PicGoldStar.Image = CType(resources.GetObject("PicGoldStar.Image"), System.Drawing.Image)
        Me.PicGoldStar.Location = New System.Drawing.Point(1382, 43)
        Me.PicGoldStar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicGoldStar.Name = "PicGoldStar"
        Me.PicGoldStar.Size = New System.Drawing.Size(53, 55)
        Me.PicGoldStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGoldStar.TabIndex = 143
        Me.PicGoldStar.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicGoldStar, "Gold Star!/RC-track")
        Me.PicGoldStar.Visible = False
        '
        'PicTalk
        '
        Me.PicTalk.BackColor = System.Drawing.SystemColors.Window
        Me.PicTalk.Image = CType(resources.GetObject("PicTalk.Image"), System.Drawing.Image)
        Me.PicTalk.Location = New System.Drawing.Point(1032, 43)
        Me.PicTalk.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicTalk.Name = "PicTalk"
        Me.PicTalk.Size = New System.Drawing.Size(58, 60)
        Me.PicTalk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk.TabIndex = 142
        Me.PicTalk.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicTalk, "Toggle Talking/RC-track")
        Me.PicTalk.Visible = False
        '
        'PicTask
        '
        Me.PicTask.BackColor = System.Drawing.SystemColors.Window
        Me.PicTask.Image = CType(resources.GetObject("PicTask.Image"), System.Drawing.Image)
        Me.PicTask.Location = New System.Drawing.Point(1496, 181)
        Me.PicTask.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicTask.Name = "PicTask"
        Me.PicTask.Size = New System.Drawing.Size(58, 60)
        Me.PicTask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTask.TabIndex = 142
        Me.PicTask.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicTask, "On Task/RC-track")
        Me.PicTask.Visible = False
        '
        'PicFood
        '
        Me.PicFood.BackColor = System.Drawing.SystemColors.Window
        Me.PicFood.Image = CType(resources.GetObject("PicFood.Image"), System.Drawing.Image)
        Me.PicFood.Location = New System.Drawing.Point(1090, 41)
        Me.PicFood.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicFood.Name = "PicFood"
        Me.PicFood.Size = New System.Drawing.Size(58, 60)
        Me.PicFood.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFood.TabIndex = 142
        Me.PicFood.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicFood, "Toggle Food/RC-track")
        Me.PicFood.Visible = False
        '
        'PicPrepared
        '
        Me.PicPrepared.BackColor = System.Drawing.Color.White
        Me.PicPrepared.Image = CType(resources.GetObject("PicPrepared.Image"), System.Drawing.Image)
        Me.PicPrepared.Location = New System.Drawing.Point(1156, 41)
        Me.PicPrepared.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicPrepared.Name = "PicPrepared"
        Me.PicPrepared.Padding = New System.Windows.Forms.Padding(4)
        Me.PicPrepared.Size = New System.Drawing.Size(58, 60)
        Me.PicPrepared.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPrepared.TabIndex = 142
        Me.PicPrepared.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrepared, "Prepared for Class/RC Track")
        Me.PicPrepared.Visible = False
        '
        'picWuStud2
        '
        Me.picWuStud2.BackColor = System.Drawing.Color.LightYellow
        Me.picWuStud2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud2.Image = CType(resources.GetObject("picWuStud2.Image"), System.Drawing.Image)
        Me.picWuStud2.Location = New System.Drawing.Point(1444, 629)
        Me.picWuStud2.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud2.Name = "picWuStud2"
        Me.picWuStud2.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud2.TabIndex = 134
        Me.picWuStud2.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud2, "Select student")
        Me.picWuStud2.Visible = False
        '
        'picWuStud1
        '
        Me.picWuStud1.BackColor = System.Drawing.Color.LightYellow
        Me.picWuStud1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud1.Image = CType(resources.GetObject("picWuStud1.Image"), System.Drawing.Image)
        Me.picWuStud1.Location = New System.Drawing.Point(1445, 573)
        Me.picWuStud1.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud1.Name = "picWuStud1"
        Me.picWuStud1.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud1.TabIndex = 134
        Me.picWuStud1.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud1, "Select student")
        Me.picWuStud1.Visible = False
        '
        'picWuStud4
        '
        Me.picWuStud4.BackColor = System.Drawing.Color.LightYellow
        Me.picWuStud4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud4.Image = CType(resources.GetObject("picWuStud4.Image"), System.Drawing.Image)
        Me.picWuStud4.Location = New System.Drawing.Point(1444, 740)
        Me.picWuStud4.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud4.Name = "picWuStud4"
        Me.picWuStud4.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud4.TabIndex = 134
        Me.picWuStud4.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud4, "Select student")
        Me.picWuStud4.Visible = False
        '
        'picWuStud3
        '
        Me.picWuStud3.BackColor = System.Drawing.Color.LightYellow
        Me.picWuStud3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud3.Image = CType(resources.GetObject("picWuStud3.Image"), System.Drawing.Image)
        Me.picWuStud3.Location = New System.Drawing.Point(1444, 684)
        Me.picWuStud3.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud3.Name = "picWuStud3"
        Me.picWuStud3.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud3.TabIndex = 134
        Me.picWuStud3.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud3, "Select student")
        Me.picWuStud3.Visible = False
        '
        'picWuStud5
        '
        Me.picWuStud5.BackColor = System.Drawing.Color.LightYellow
        Me.picWuStud5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud5.Image = CType(resources.GetObject("picWuStud5.Image"), System.Drawing.Image)
        Me.picWuStud5.Location = New System.Drawing.Point(1445, 798)
        Me.picWuStud5.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud5.Name = "picWuStud5"
        Me.picWuStud5.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud5.TabIndex = 134
        Me.picWuStud5.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud5, "Select student")
        Me.picWuStud5.Visible = False
        '
        'btnVolume
        '
        Me.btnVolume.BackgroundImage = CType(resources.GetObject("btnVolume.BackgroundImage"), System.Drawing.Image)
        Me.btnVolume.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVolume.Location = New System.Drawing.Point(1436, 1015)
        Me.btnVolume.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnVolume.Name = "btnVolume"
        Me.btnVolume.Size = New System.Drawing.Size(64, 55)
        Me.btnVolume.TabIndex = 137
        Me.ToolTip.SetToolTip(Me.btnVolume, "Left Click--Mute sound effects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click--Mute syste" &
        "m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wheel--system Volume")
        Me.btnVolume.UseVisualStyleBackColor = True
        Me.btnVolume.Visible = False
        '
        'picBR
        '
        Me.picBR.ContextMenuStrip = Me.cmsStudentSelector
        Me.picBR.Image = My.Resources.Resources.Right2
        Me.picBR.Location = New System.Drawing.Point(1244, 403)
        Me.picBR.Margin = New System.Windows.Forms.Padding(4)
        Me.picBR.Name = "picBR"
        Me.picBR.Size = New System.Drawing.Size(82, 84)
        Me.picBR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBR.TabIndex = 130
        Me.picBR.TabStop = False
        Me.ToolTip.SetToolTip(Me.picBR, "Select Student")
        Me.picBR.Visible = False
        '
        'picBL
        '
        Me.picBL.ContextMenuStrip = Me.cmsStudentSelector
        Me.picBL.Image = CType(resources.GetObject("picBL.Image"), System.Drawing.Image)
        Me.picBL.Location = New System.Drawing.Point(1153, 403)
        Me.picBL.Margin = New System.Windows.Forms.Padding(4)
        Me.picBL.Name = "picBL"
        Me.picBL.Size = New System.Drawing.Size(82, 84)
        Me.picBL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBL.TabIndex = 130
        Me.picBL.TabStop = False
        Me.ToolTip.SetToolTip(Me.picBL, "Select Student")
        Me.picBL.Visible = False
        '
        'picTR
        '
        Me.picTR.ContextMenuStrip = Me.cmsStudentSelector
        Me.picTR.Image = CType(resources.GetObject("picTR.Image"), System.Drawing.Image)
        Me.picTR.Location = New System.Drawing.Point(1244, 315)
        Me.picTR.Margin = New System.Windows.Forms.Padding(4)
        Me.picTR.Name = "picTR"
        Me.picTR.Size = New System.Drawing.Size(82, 84)
        Me.picTR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTR.TabIndex = 130
        Me.picTR.TabStop = False
        Me.ToolTip.SetToolTip(Me.picTR, "Select Student")
        Me.picTR.Visible = False
        '
        'picTL
        '
        Me.picTL.ContextMenuStrip = Me.cmsStudentSelector
        Me.picTL.Image = CType(resources.GetObject("picTL.Image"), System.Drawing.Image)
        Me.picTL.Location = New System.Drawing.Point(1152, 315)
        Me.picTL.Margin = New System.Windows.Forms.Padding(4)
        Me.picTL.Name = "picTL"
        Me.picTL.Size = New System.Drawing.Size(82, 84)
        Me.picTL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTL.TabIndex = 130
        Me.picTL.TabStop = False
        Me.ToolTip.SetToolTip(Me.picTL, "Select Student")
        Me.picTL.Visible = False
        '
        'picNameTop
        '
        Me.picNameTop.BackColor = System.Drawing.SystemColors.Window
        Me.picNameTop.ContextMenuStrip = Me.cmsStudentSelector
        Me.picNameTop.Image = My.Resources.Resources.Right2
        Me.picNameTop.Location = New System.Drawing.Point(709, 41)
        Me.picNameTop.Margin = New System.Windows.Forms.Padding(4)
        Me.picNameTop.Name = "picNameTop"
        Me.picNameTop.Padding = New System.Windows.Forms.Padding(2)
        Me.picNameTop.Size = New System.Drawing.Size(37, 60)
        Me.picNameTop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNameTop.TabIndex = 127
        Me.picNameTop.TabStop = False
        Me.ToolTip.SetToolTip(Me.picNameTop, "Click for random Student" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Right click for" &
        " options")
        Me.picNameTop.Visible = False
    End Sub
End Class
