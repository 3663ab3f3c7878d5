Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.GbSeat29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat29.Controls.Add(Me.lblPart29)
        Me.GbSeat29.Controls.Add(Me.lblSelected29)
        Me.GbSeat29.Controls.Add(Me.lblName29)
        Me.GbSeat29.Controls.Add(Me.seat29)
        Me.GbSeat29.Controls.Add(Me.LblLate29)
        Me.GbSeat29.Controls.Add(Me.LblExit29)
        Me.GbSeat29.Location = New System.Drawing.Point(774, 409)
        Me.GbSeat29.Name = "GbSeat29"
        Me.GbSeat29.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat29.TabIndex = 199
        Me.GbSeat29.Visible = False
        '
        'LblLate29
        '
        Me.LblLate29.AutoSize = True
        Me.LblLate29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate29.Location = New System.Drawing.Point(0, 25)
        Me.LblLate29.Name = "LblLate29"
        Me.LblLate29.Size = New System.Drawing.Size(36, 17)
        Me.LblLate29.TabIndex = 200
        Me.LblLate29.Text = "Late"
        Me.LblLate29.Visible = False
        '
        'LblExit29
        '
        Me.LblExit29.AutoSize = True
        Me.LblExit29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit29.Location = New System.Drawing.Point(0, 45)
        Me.LblExit29.Name = "LblExit29"
        Me.LblExit29.Size = New System.Drawing.Size(30, 17)
        Me.LblExit29.TabIndex = 200
        Me.LblExit29.Text = "Exit"
        Me.LblExit29.Visible = False
        '
        'GbSeat34
        '
        Me.GbSeat34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat34.Controls.Add(Me.lblPart34)
        Me.GbSeat34.Controls.Add(Me.lblSelected34)
        Me.GbSeat34.Controls.Add(Me.lblName34)
        Me.GbSeat34.Controls.Add(Me.seat34)
        Me.GbSeat34.Controls.Add(Me.LblLate34)
        Me.GbSeat34.Controls.Add(Me.LblExit34)
        Me.GbSeat34.Location = New System.Drawing.Point(348, 527)
        Me.GbSeat34.Name = "GbSeat34"
        Me.GbSeat34.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat34.TabIndex = 199
        Me.GbSeat34.Visible = False
        '
        'LblLate34
        '
        Me.LblLate34.AutoSize = True
        Me.LblLate34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate34.Location = New System.Drawing.Point(0, 25)
        Me.LblLate34.Name = "LblLate34"
        Me.LblLate34.Size = New System.Drawing.Size(36, 17)
        Me.LblLate34.TabIndex = 200
        Me.LblLate34.Text = "Late"
        Me.LblLate34.Visible = False
        '
        'LblExit34
        '
        Me.LblExit34.AutoSize = True
        Me.LblExit34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit34.Location = New System.Drawing.Point(0, 45)
        Me.LblExit34.Name = "LblExit34"
        Me.LblExit34.Size = New System.Drawing.Size(30, 17)
        Me.LblExit34.TabIndex = 200
        Me.LblExit34.Text = "Exit"
        Me.LblExit34.Visible = False
        '
        'GbSeat36
        '
        Me.GbSeat36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat36.Controls.Add(Me.lblPart36)
        Me.GbSeat36.Controls.Add(Me.lblSelected36)
        Me.GbSeat36.Controls.Add(Me.lblName36)
        Me.GbSeat36.Controls.Add(Me.seat36)
        Me.GbSeat36.Controls.Add(Me.LblLate36)
        Me.GbSeat36.Controls.Add(Me.LblExit36)
        Me.GbSeat36.Location = New System.Drawing.Point(518, 527)
        Me.GbSeat36.Name = "GbSeat36"
        Me.GbSeat36.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat36.TabIndex = 199
        Me.GbSeat36.Visible = False
        '
        'LblLate36
        '
        Me.LblLate36.AutoSize = True
        Me.LblLate36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate36.Location = New System.Drawing.Point(0, 25)
        Me.LblLate36.Name = "LblLate36"
        Me.LblLate36.Size = New System.Drawing.Size(36, 17)
        Me.LblLate36.TabIndex = 200
        Me.LblLate36.Text = "Late"
        Me.LblLate36.Visible = False
        '
        'LblExit36
        '
        Me.LblExit36.AutoSize = True
        Me.LblExit36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit36.Location = New System.Drawing.Point(0, 45)
        Me.LblExit36.Name = "LblExit36"
        Me.LblExit36.Size = New System.Drawing.Size(30, 17)
        Me.LblExit36.TabIndex = 200
        Me.LblExit36.Text = "Exit"
        Me.LblExit36.Visible = False
        '
        'GbSeat35
        '
        Me.GbSeat35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat35.Controls.Add(Me.lblPart35)
        Me.GbSeat35.Controls.Add(Me.lblSelected35)
        Me.GbSeat35.Controls.Add(Me.lblName35)
        Me.GbSeat35.Controls.Add(Me.seat35)
        Me.GbSeat35.Controls.Add(Me.LblLate35)
        Me.GbSeat35.Controls.Add(Me.LblExit35)
        Me.GbSeat35.Location = New System.Drawing.Point(433, 527)
        Me.GbSeat35.Name = "GbSeat35"
        Me.GbSeat35.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat35.TabIndex = 199
        Me.GbSeat35.Visible = False
        '
        'LblLate35
        '
        Me.LblLate35.AutoSize = True
        Me.LblLate35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate35.Location = New System.Drawing.Point(0, 25)
        Me.LblLate35.Name = "LblLate35"
        Me.LblLate35.Size = New System.Drawing.Size(36, 17)
        Me.LblLate35.TabIndex = 200
        Me.LblLate35.Text = "Late"
        Me.LblLate35.Visible = False
        '
        'LblExit35
        '
        Me.LblExit35.AutoSize = True
        Me.LblExit35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit35.Location = New System.Drawing.Point(0, 45)
        Me.LblExit35.Name = "LblExit35"
        Me.LblExit35.Size = New System.Drawing.Size(30, 17)
        Me.LblExit35.TabIndex = 200
        Me.LblExit35.Text = "Exit"
        Me.LblExit35.Visible = False
        '
        'GbSeat37
        '
        Me.GbSeat37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat37.Controls.Add(Me.lblPart37)
        Me.GbSeat37.Controls.Add(Me.lblSelected37)
        Me.GbSeat37.Controls.Add(Me.lblName37)
        Me.GbSeat37.Controls.Add(Me.seat37)
        Me.GbSeat37.Controls.Add(Me.LblLate37)
        Me.GbSeat37.Controls.Add(Me.LblExit37)
        Me.GbSeat37.Location = New System.Drawing.Point(604, 527)
        Me.GbSeat37.Name = "GbSeat37"
        Me.GbSeat37.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat37.TabIndex = 199
        Me.GbSeat37.Visible = False
        '
        'LblLate37
        '
        Me.LblLate37.AutoSize = True
        Me.LblLate37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate37.Location = New System.Drawing.Point(0, 25)
        Me.LblLate37.Name = "LblLate37"
        Me.LblLate37.Size = New System.Drawing.Size(36, 17)
        Me.LblLate37.TabIndex = 200
        Me.LblLate37.Text = "Late"
        Me.LblLate37.Visible = False
        '
        'LblExit37
        '
        Me.LblExit37.AutoSize = True
        Me.LblExit37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit37.Location = New System.Drawing.Point(0, 45)
        Me.LblExit37.Name = "LblExit37"
        Me.LblExit37.Size = New System.Drawing.Size(30, 17)
        Me.LblExit37.TabIndex = 200
        Me.LblExit37.Text = "Exit"
        Me.LblExit37.Visible = False
        '
        'GbSeat38
        '
        Me.GbSeat38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat38.Controls.Add(Me.lblPart38)
        Me.GbSeat38.Controls.Add(Me.lblSelected38)
        Me.GbSeat38.Controls.Add(Me.lblName38)
        Me.GbSeat38.Controls.Add(Me.seat38)
        Me.GbSeat38.Controls.Add(Me.LblLate38)
        Me.GbSeat38.Controls.Add(Me.LblExit38)
        Me.GbSeat38.Location = New System.Drawing.Point(689, 527)
        Me.GbSeat38.Name = "GbSeat38"
        Me.GbSeat38.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat38.TabIndex = 199
        Me.GbSeat38.Visible = False
        '
        'LblLate38
        '
        Me.LblLate38.AutoSize = True
        Me.LblLate38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate38.Location = New System.Drawing.Point(0, 25)
        Me.LblLate38.Name = "LblLate38"
        Me.LblLate38.Size = New System.Drawing.Size(36, 17)
        Me.LblLate38.TabIndex = 200
        Me.LblLate38.Text = "Late"
        Me.LblLate38.Visible = False
        '
        'LblExit38
        '
        Me.LblExit38.AutoSize = True
        Me.LblExit38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit38.Location = New System.Drawing.Point(0, 45)
        Me.LblExit38.Name = "LblExit38"
        Me.LblExit38.Size = New System.Drawing.Size(30, 17)
        Me.LblExit38.TabIndex = 200
        Me.LblExit38.Text = "Exit"
        Me.LblExit38.Visible = False
        '
        'GbSeat39
        '
        Me.GbSeat39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat39.Controls.Add(Me.lblPart39)
        Me.GbSeat39.Controls.Add(Me.lblSelected39)
        Me.GbSeat39.Controls.Add(Me.lblName39)
        Me.GbSeat39.Controls.Add(Me.seat39)
        Me.GbSeat39.Controls.Add(Me.LblLate39)
        Me.GbSeat39.Controls.Add(Me.LblExit39)
        Me.GbSeat39.Location = New System.Drawing.Point(774, 527)
        Me.GbSeat39.Name = "GbSeat39"
        Me.GbSeat39.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat39.TabIndex = 199
        Me.GbSeat39.Visible = False
        '
        'LblLate39
        '
        Me.LblLate39.AutoSize = True
        Me.LblLate39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate39.Location = New System.Drawing.Point(0, 25)
        Me.LblLate39.Name = "LblLate39"
        Me.LblLate39.Size = New System.Drawing.Size(36, 17)
        Me.LblLate39.TabIndex = 200
        Me.LblLate39.Text = "Late"
        Me.LblLate39.Visible = False
        '
        'LblExit39
        '
        Me.LblExit39.AutoSize = True
        Me.LblExit39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit39.Location = New System.Drawing.Point(0, 45)
        Me.LblExit39.Name = "LblExit39"
        Me.LblExit39.Size = New System.Drawing.Size(30, 17)
        Me.LblExit39.TabIndex = 200
        Me.LblExit39.Text = "Exit"
        Me.LblExit39.Visible = False
        '
        'TmrExitTimer
        '
        Me.TmrExitTimer.Interval = 1000
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1569, 896)
        Me.Controls.Add(Me.GBSplash)
        Me.Controls.Add(Me.GbSeat11)
        Me.Controls.Add(Me.GbSeat10)
        Me.Controls.Add(Me.GbSeat27)
        Me.Controls.Add(Me.GbSeat37)
        Me.Controls.Add(Me.GbSeat33)
        Me.Controls.Add(Me.GbSeat25)
        Me.Controls.Add(Me.GbSeat29)
        Me.Controls.Add(Me.GbSeat39)
        Me.Controls.Add(Me.GbSeat35)
        Me.Controls.Add(Me.GbSeat31)
        Me.Controls.Add(Me.GbSeat17)
        Me.Controls.Add(Me.GbSeat23)
        Me.Controls.Add(Me.GbSeat15)
        Me.Controls.Add(Me.GbSeat19)
        Me.Controls.Add(Me.GbSeat21)
        Me.Controls.Add(Me.GbSeat13)
        Me.Controls.Add(Me.GbSeat26)
        Me.Controls.Add(Me.GbSeat36)
        Me.Controls.Add(Me.GbSeat32)
        Me.Controls.Add(Me.GbSeat24)
        Me.Controls.Add(Me.GbSeat28)
        Me.Controls.Add(Me.GbSeat38)
        Me.Controls.Add(Me.GbSeat34)
        Me.Controls.Add(Me.GbSeat30)
        Me.Controls.Add(Me.GbSeat16)
        Me.Controls.Add(Me.GbSeat22)
        Me.Controls.Add(Me.GbSeat18)
        Me.Controls.Add(Me.GbSeat14)
        Me.Controls.Add(Me.GbSeat20)
        Me.Controls.Add(Me.GbSeat12)
        Me.Controls.Add(Me.GbSeat03)
        Me.Controls.Add(Me.GbSeat02)
        Me.Controls.Add(Me.GbSeat01)
        Me.Controls.Add(Me.GbSeat00)
        Me.Controls.Add(Me.Btn5050)
        Me.Controls.Add(Me.GbNudChallenge)
        Me.Controls.Add(Me.LbActivities)
        Me.Controls.Add(Me.PicMove)
        Me.Controls.Add(Me.RtbT1)
        Me.Controls.Add(Me.PicEditInstructions)
        Me.Controls.Add(Me.PicFontPractice)
        Me.Controls.Add(Me.PicFont)
        Me.Controls.Add(Me.PicEditF1)
        Me.Controls.Add(Me.PicEditA5)
        Me.Controls.Add(Me.PicEditA4)
        Me.Controls.Add(Me.PicEditA3)
        Me.Controls.Add(Me.PicEditA2)
        Me.Controls.Add(Me.PicEditA1)
        Me.Controls.Add(Me.PicEditW5)
        Me.Controls.Add(Me.PicEditW4)
        Me.Controls.Add(Me.PicEditW3)
        Me.Controls.Add(Me.PicEditW2)
        Me.Controls.Add(Me.PicEditW1)
        Me.Controls.Add(Me.PicEditF2)
        Me.Controls.Add(Me.PicCleanUp)
        Me.Controls.Add(Me.PicHidden)
        Me.Controls.Add(Me.LbTargets)
        Me.Controls.Add(Me.PicActivity)
        Me.Controls.Add(Me.PicOther)
        Me.Controls.Add(Me.PicGoldStar)
        Me.Controls.Add(Me.PicTalk)
        Me.Controls.Add(Me.PicTask)
        Me.Controls.Add(Me.PicExit)
        Me.Controls.Add(Me.PicFood)
        Me.Controls.Add(Me.PicPrepared)
        Me.Controls.Add(Me.btnGoal)
        Me.Controls.Add(Me.BtnSkip)
        Me.Controls.Add(Me.picWuStud2)
        Me.Controls.Add(Me.picWuStud1)
        Me.Controls.Add(Me.picWuStud4)
        Me.Controls.Add(Me.picWuStud3)
        Me.Controls.Add(Me.picWuStud5)
        Me.Controls.Add(Me.btnVolume)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.RtfFlash1)
        Me.Controls.Add(Me.btnReverse)
        Me.Controls.Add(Me.btnForward)
        Me.Controls.Add(Me.RtfFlash2)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.btnRightPoints)
        Me.Controls.Add(Me.btnLeftPoints)
        Me.Controls.Add(Me.picBR)
        Me.Controls.Add(Me.picBL)
        Me.Controls.Add(Me.picTR)
        Me.Controls.Add(Me.picTL)
        Me.Controls.Add(Me.lbCalendar)
        Me.Controls.Add(Me.txtA5)
        Me.Controls.Add(Me.txtA4)
        Me.Controls.Add(Me.txtA3)
        Me.Controls.Add(Me.txtA2)
        Me.Controls.Add(Me.txtA1)
        Me.Controls.Add(Me.txtW5)
        Me.Controls.Add(Me.txtW4)
        Me.Controls.Add(Me.txtW3)
        Me.Controls.Add(Me.txtW2)
        Me.Controls.Add(Me.picNameTop)
        Me.Controls.Add(Me.txtStudent)
        Me.Controls.Add(Me.picCollapse)
        Me.Controls.Add(Me.btnRevWu)
        Me.Controls.Add(Me.LblActTimer)
        Me.Controls.Add(Me.LblTimer)
        Me.Controls.Add(Me.btnPrevWU)
        Me.Controls.Add(Me.btnNextWU)
        Me.Controls.Add(Me.picCalendar)
        Me.Controls.Add(Me.picBell)
        Me.Controls.Add(Me.LblBegBell)
        Me.Controls.Add(Me.lblBell)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblClock)
        Me.Controls.Add(Me.picTarget)
        Me.Controls.Add(Me.lbBdays)
        Me.Controls.Add(Me.picCellPhone)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.PicTimer)
        Me.Controls.Add(Me.picBalloons)
        Me.Controls.Add(Me.PicFillActivities)
        Me.Controls.Add(Me.PicFillBdays)
        Me.Controls.Add(Me.PicFillCalendar)
        Me.Controls.Add(Me.picFillTarget)
        Me.Controls.Add(Me.rtbTextArea)
        Me.Controls.Add(Me.lblTestWidth)
        Me.Controls.Add(Me.picWuStud5x)
        Me.Controls.Add(Me.picWuStud4x)
        Me.Controls.Add(Me.picWuStud3x)
        Me.Controls.Add(Me.picWuStud2x)
        Me.Controls.Add(Me.picWuStud1x)
        Me.Controls.Add(Me.btnTime)
        Me.Controls.Add(Me.rtbExport)
        Me.Controls.Add(Me.rtbBehindTools)
        Me.Controls.Add(Me.RtbTemp)
        Me.Controls.Add(Me.rtbWhiteBoard)
        Me.Controls.Add(Me.GbSeat08)
        Me.Controls.Add(Me.GbSeat07)
        Me.Controls.Add(Me.GbSeat06)
        Me.Controls.Add(Me.GbSeat04)
        Me.Controls.Add(Me.GbSeat09)
        Me.Controls.Add(Me.GbSeat05)
        Me.Controls.Add(Me.txtW1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "GartaZo"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.cmsSeat.ResumeLayout(False)
        Me.cmsStudentSelector.ResumeLayout(False)
        Me.CmsFlashTimer.ResumeLayout(False)
        Me.csmMarquee.ResumeLayout(False)
        Me.cmsChronometer.ResumeLayout(False)
        Me.cmsBirthdays.ResumeLayout(False)
        CType(Me.nudChallenge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCleanUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicActivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoldStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrepared, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNameTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCollapse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCellPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBalloons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud5x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud4x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud3x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWuStud1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditW2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditW3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditW4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditW5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFontPractice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFillTarget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFillCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFillBdays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFillActivities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmsCopyPaste.ResumeLayout(False)
        Me.CmsTimer.ResumeLayout(False)
        Me.CmsEdit.ResumeLayout(False)
        CType(Me.PicHidden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmsLblTimer.ResumeLayout(False)
        CType(Me.PicSplash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seat08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbNudChallenge.ResumeLayout(False)
        Me.GbNudChallenge.PerformLayout()
        Me.GBSplash.ResumeLayout(False)
        Me.GbSeat00.ResumeLayout(False)
        Me.GbSeat00.PerformLayout()
        Me.GbSeat01.ResumeLayout(False)
        Me.GbSeat01.PerformLayout()
        Me.GbSeat02.ResumeLayout(False)
        Me.GbSeat02.PerformLayout()
        Me.GbSeat03.ResumeLayout(False)
        Me.GbSeat03.PerformLayout()
        Me.GbSeat04.ResumeLayout(False)
        Me.GbSeat04.PerformLayout()
        Me.GbSeat10.ResumeLayout(False)
        Me.GbSeat10.PerformLayout()
        Me.GbSeat11.ResumeLayout(False)
        Me.GbSeat11.PerformLayout()
        Me.GbSeat05.ResumeLayout(False)
        Me.GbSeat05.PerformLayout()
        Me.GbSeat06.ResumeLayout(False)
        Me.GbSeat06.PerformLayout()
        Me.GbSeat12.ResumeLayout(False)
        Me.GbSeat12.PerformLayout()
        Me.GbSeat13.ResumeLayout(False)
        Me.GbSeat13.PerformLayout()
        Me.GbSeat20.ResumeLayout(False)
        Me.GbSeat20.PerformLayout()
        Me.GbSeat21.ResumeLayout(False)
        Me.GbSeat21.PerformLayout()
        Me.GbSeat22.ResumeLayout(False)
        Me.GbSeat22.PerformLayout()
        Me.GbSeat23.ResumeLayout(False)
        Me.GbSeat23.PerformLayout()
        Me.GbSeat30.ResumeLayout(False)
        Me.GbSeat30.PerformLayout()
        Me.GbSeat31.ResumeLayout(False)
        Me.GbSeat31.PerformLayout()
        Me.GbSeat32.ResumeLayout(False)
        Me.GbSeat32.PerformLayout()
        Me.GbSeat33.ResumeLayout(False)
        Me.GbSeat33.PerformLayout()
        Me.GbSeat09.ResumeLayout(False)
        Me.GbSeat09.PerformLayout()
        Me.GbSeat07.ResumeLayout(False)
        Me.GbSeat07.PerformLayout()
        Me.GbSeat08.ResumeLayout(False)
        Me.GbSeat08.PerformLayout()
        Me.GbSeat14.ResumeLayout(False)
        Me.GbSeat14.PerformLayout()
        Me.GbSeat16.ResumeLayout(False)
        Me.GbSeat16.PerformLayout()
        Me.GbSeat15.ResumeLayout(False)
        Me.GbSeat15.PerformLayout()
        Me.GbSeat17.ResumeLayout(False)
        Me.GbSeat17.PerformLayout()
        Me.GbSeat18.ResumeLayout(False)
        Me.GbSeat18.PerformLayout()
        Me.GbSeat19.ResumeLayout(False)
        Me.GbSeat19.PerformLayout()
        Me.GbSeat24.ResumeLayout(False)
        Me.GbSeat24.PerformLayout()
        Me.GbSeat26.ResumeLayout(False)
        Me.GbSeat26.PerformLayout()
        Me.GbSeat25.ResumeLayout(False)
        Me.GbSeat25.PerformLayout()
        Me.GbSeat27.ResumeLayout(False)
        Me.GbSeat27.PerformLayout()
        Me.GbSeat28.ResumeLayout(False)
        Me.GbSeat28.PerformLayout()
        Me.GbSeat29.ResumeLayout(False)
        Me.GbSeat29.PerformLayout()
        Me.GbSeat34.ResumeLayout(False)
        Me.GbSeat34.PerformLayout()
        Me.GbSeat36.ResumeLayout(False)
        Me.GbSeat36.PerformLayout()
        Me.GbSeat35.ResumeLayout(False)
        Me.GbSeat35.PerformLayout()
        Me.GbSeat37.ResumeLayout(False)
        Me.GbSeat37.PerformLayout()
        Me.GbSeat38.ResumeLayout(False)
        Me.GbSeat38.PerformLayout()
        Me.GbSeat39.ResumeLayout(False)
        Me.GbSeat39.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
