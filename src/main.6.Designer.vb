Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.RtbT1.TabIndex = 152
        Me.RtbT1.Text = "T1"
        Me.RtbT1.Visible = False
        '
        'CmsLblTimer
        '
        Me.CmsLblTimer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsLblTimer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tmi15Sec, Me.Tmi30Sec, Me.Tmi45Sec, Me.Tmi1Min, Me.Tmi2Min, Me.Tmi3Min, Me.Tmi4Min, Me.Tmi5Min, Me.Tmi6Min, Me.Tmi7Min, Me.Tmi8Min, Me.Tmi9Min, Me.Tmi10Min, Me.Tmi15Min, Me.Tmi20Min, Me.Tmi30Min, Me.Tmi40Min, Me.Tmi50Min, Me.Tmi60Min, Me.TmiSetTimer})
        Me.CmsLblTimer.Name = "ContextMenuStrip1"
        Me.CmsLblTimer.Size = New System.Drawing.Size(148, 484)
        Me.CmsLblTimer.Text = "Quick Set"
        '
        'Tmi15Sec
        '
        Me.Tmi15Sec.Name = "Tmi15Sec"
        Me.Tmi15Sec.Size = New System.Drawing.Size(147, 24)
        Me.Tmi15Sec.Text = "15 sec"
        '
        'Tmi30Sec
        '
        Me.Tmi30Sec.Name = "Tmi30Sec"
        Me.Tmi30Sec.Size = New System.Drawing.Size(147, 24)
        Me.Tmi30Sec.Text = "30 sec"
        '
        'Tmi45Sec
        '
        Me.Tmi45Sec.Name = "Tmi45Sec"
        Me.Tmi45Sec.Size = New System.Drawing.Size(147, 24)
        Me.Tmi45Sec.Text = "45 sec"
        '
        'Tmi1Min
        '
        Me.Tmi1Min.Name = "Tmi1Min"
        Me.Tmi1Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi1Min.Text = "1 min"
        '
        'Tmi2Min
        '
        Me.Tmi2Min.Name = "Tmi2Min"
        Me.Tmi2Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi2Min.Text = "2 min"
        '
        'Tmi3Min
        '
        Me.Tmi3Min.Name = "Tmi3Min"
        Me.Tmi3Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi3Min.Text = "3 min"
        '
        'Tmi4Min
        '
        Me.Tmi4Min.Name = "Tmi4Min"
        Me.Tmi4Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi4Min.Text = "4 min"
        '
        'Tmi5Min
        '
        Me.Tmi5Min.Name = "Tmi5Min"
        Me.Tmi5Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi5Min.Text = "5 min"
        '
        'Tmi6Min
        '
        Me.Tmi6Min.Name = "Tmi6Min"
        Me.Tmi6Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi6Min.Text = "6 min"
        '
        'Tmi7Min
        '
        Me.Tmi7Min.Name = "Tmi7Min"
        Me.Tmi7Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi7Min.Text = "7 min"
        '
        'Tmi8Min
        '
        Me.Tmi8Min.Name = "Tmi8Min"
        Me.Tmi8Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi8Min.Text = "8 min"
        '
        'Tmi9Min
        '
        Me.Tmi9Min.Name = "Tmi9Min"
        Me.Tmi9Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi9Min.Text = "9 min"
        '
        'Tmi10Min
        '
        Me.Tmi10Min.Name = "Tmi10Min"
        Me.Tmi10Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi10Min.Text = "10 min"
        '
        'Tmi15Min
        '
        Me.Tmi15Min.Name = "Tmi15Min"
        Me.Tmi15Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi15Min.Text = "15 min"
        '
        'Tmi20Min
        '
        Me.Tmi20Min.Name = "Tmi20Min"
        Me.Tmi20Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi20Min.Text = "20 min"
        '
        'Tmi30Min
        '
        Me.Tmi30Min.Name = "Tmi30Min"
        Me.Tmi30Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi30Min.Text = "30 min"
        '
        'Tmi40Min
        '
        Me.Tmi40Min.Name = "Tmi40Min"
        Me.Tmi40Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi40Min.Text = "40 min"
        '
        'Tmi50Min
        '
        Me.Tmi50Min.Name = "Tmi50Min"
        Me.Tmi50Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi50Min.Text = "50 min"
        '
        'Tmi60Min
        '
        Me.Tmi60Min.Name = "Tmi60Min"
        Me.Tmi60Min.Size = New System.Drawing.Size(147, 24)
        Me.Tmi60Min.Text = "60 min"
        '
        'TmiSetTimer
        '
        Me.TmiSetTimer.Name = "TmiSetTimer"
        Me.TmiSetTimer.Size = New System.Drawing.Size(147, 24)
        Me.TmiSetTimer.Text = "Set Timers"
        '
        'PicSplash
        '
        Me.PicSplash.Image = My.Resources.Resources.Splash
        Me.PicSplash.Location = New System.Drawing.Point(6, 12)
        Me.PicSplash.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicSplash.Name = "PicSplash"
        Me.PicSplash.Size = New System.Drawing.Size(99, 48)
        Me.PicSplash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSplash.TabIndex = 153
        Me.PicSplash.TabStop = False
        Me.PicSplash.Visible = False
        '
        'TmrFlasher
        '
        Me.TmrFlasher.Interval = 1000
        '
        'TmrPrep
        '
        Me.TmrPrep.Interval = 1000
        '
        'PicEditInstructions
        '
        Me.PicEditInstructions.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PicEditInstructions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditInstructions.Image = CType(resources.GetObject("PicEditInstructions.Image"), System.Drawing.Image)
        Me.PicEditInstructions.Location = New System.Drawing.Point(1194, 175)
        Me.PicEditInstructions.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditInstructions.Name = "PicEditInstructions"
        Me.PicEditInstructions.Size = New System.Drawing.Size(31, 67)
        Me.PicEditInstructions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditInstructions.TabIndex = 154
        Me.PicEditInstructions.TabStop = False
        Me.PicEditInstructions.Visible = False
        '
        'seat08
        '
        Me.seat08.BackColor = System.Drawing.SystemColors.Control
        Me.seat08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat08.Location = New System.Drawing.Point(30, 25)
        Me.seat08.Margin = New System.Windows.Forms.Padding(0)
        Me.seat08.Name = "seat08"
        Me.seat08.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat08.Size = New System.Drawing.Size(30, 40)
        Me.seat08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat08.TabIndex = 5
        Me.seat08.TabStop = False
        Me.seat08.Visible = False
        '
        'lblName08
        '
        Me.lblName08.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName08.AutoSize = True
        Me.lblName08.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName08.Location = New System.Drawing.Point(0, 73)
        Me.lblName08.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName08.Name = "lblName08"
        Me.lblName08.Size = New System.Drawing.Size(45, 17)
        Me.lblName08.TabIndex = 20
        Me.lblName08.Text = "Name"
        Me.lblName08.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName08.Visible = False
        '
        'GbNudChallenge
        '
        Me.GbNudChallenge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbNudChallenge.Controls.Add(Me.nudChallenge)
        Me.GbNudChallenge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GbNudChallenge.Location = New System.Drawing.Point(1273, 248)
        Me.GbNudChallenge.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GbNudChallenge.Name = "GbNudChallenge"
        Me.GbNudChallenge.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GbNudChallenge.Size = New System.Drawing.Size(133, 68)
        Me.GbNudChallenge.TabIndex = 195
        Me.GbNudChallenge.TabStop = False
        Me.GbNudChallenge.Visible = False
        '
        'GBSplash
        '
        Me.GBSplash.BackColor = System.Drawing.SystemColors.Window
        Me.GBSplash.Controls.Add(Me.PicSplash)
        Me.GBSplash.Location = New System.Drawing.Point(1398, 414)
        Me.GBSplash.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GBSplash.Name = "GBSplash"
        Me.GBSplash.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GBSplash.Size = New System.Drawing.Size(121, 91)
        Me.GBSplash.TabIndex = 197
        Me.GBSplash.TabStop = False
        Me.GBSplash.Visible = False
        '
        'GbSeat00
        '
        Me.GbSeat00.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat00.Controls.Add(Me.LblLate00)
        Me.GbSeat00.Controls.Add(Me.LblExit00)
        Me.GbSeat00.Controls.Add(Me.lblSelected00)
        Me.GbSeat00.Controls.Add(Me.lblPart00)
        Me.GbSeat00.Controls.Add(Me.lblName00)
        Me.GbSeat00.Controls.Add(Me.seat00)
        Me.GbSeat00.Location = New System.Drawing.Point(7, 174)
        Me.GbSeat00.Name = "GbSeat00"
        Me.GbSeat00.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat00.TabIndex = 198
        Me.GbSeat00.Visible = False
        '
        'LblLate00
        '
        Me.LblLate00.AutoSize = True
        Me.LblLate00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate00.Location = New System.Drawing.Point(0, 25)
        Me.LblLate00.Name = "LblLate00"
        Me.LblLate00.Size = New System.Drawing.Size(36, 17)
        Me.LblLate00.TabIndex = 200
        Me.LblLate00.Text = "Late"
        Me.LblLate00.Visible = False
        '
        'LblExit00
        '
        Me.LblExit00.AutoSize = True
        Me.LblExit00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit00.Location = New System.Drawing.Point(0, 45)
        Me.LblExit00.Name = "LblExit00"
        Me.LblExit00.Size = New System.Drawing.Size(30, 17)
        Me.LblExit00.TabIndex = 200
        Me.LblExit00.Text = "Exit"
        Me.LblExit00.Visible = False
        '
        'GbSeat01
        '
        Me.GbSeat01.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat01.Controls.Add(Me.lblSelected01)
        Me.GbSeat01.Controls.Add(Me.lblPart01)
        Me.GbSeat01.Controls.Add(Me.lblName01)
        Me.GbSeat01.Controls.Add(Me.LblLate01)
        Me.GbSeat01.Controls.Add(Me.LblExit01)
        Me.GbSeat01.Controls.Add(Me.seat01)
        Me.GbSeat01.Location = New System.Drawing.Point(92, 174)
        Me.GbSeat01.Name = "GbSeat01"
        Me.GbSeat01.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat01.TabIndex = 198
        Me.GbSeat01.Visible = False
        '
        'LblLate01
        '
        Me.LblLate01.AutoSize = True
        Me.LblLate01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate01.Location = New System.Drawing.Point(0, 25)
        Me.LblLate01.Name = "LblLate01"
        Me.LblLate01.Size = New System.Drawing.Size(36, 17)
        Me.LblLate01.TabIndex = 200
        Me.LblLate01.Text = "Late"
        Me.LblLate01.Visible = False
        '
        'LblExit01
        '
        Me.LblExit01.AutoSize = True
        Me.LblExit01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit01.Location = New System.Drawing.Point(0, 45)
        Me.LblExit01.Name = "LblExit01"
        Me.LblExit01.Size = New System.Drawing.Size(30, 17)
        Me.LblExit01.TabIndex = 200
        Me.LblExit01.Text = "Exit"
        Me.LblExit01.Visible = False
        '
        'GbSeat02
        '
        Me.GbSeat02.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat02.Controls.Add(Me.lblPart02)
        Me.GbSeat02.Controls.Add(Me.lblSelected02)
        Me.GbSeat02.Controls.Add(Me.lblName02)
        Me.GbSeat02.Controls.Add(Me.LblLate02)
        Me.GbSeat02.Controls.Add(Me.LblExit02)
        Me.GbSeat02.Controls.Add(Me.seat02)
        Me.GbSeat02.Location = New System.Drawing.Point(178, 174)
        Me.GbSeat02.Name = "GbSeat02"
        Me.GbSeat02.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat02.TabIndex = 198
        Me.GbSeat02.Visible = False
        '
        'LblLate02
        '
        Me.LblLate02.AutoSize = True
        Me.LblLate02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate02.Location = New System.Drawing.Point(0, 25)
        Me.LblLate02.Name = "LblLate02"
        Me.LblLate02.Size = New System.Drawing.Size(36, 17)
        Me.LblLate02.TabIndex = 200
        Me.LblLate02.Text = "Late"
        Me.LblLate02.Visible = False
        '
        'LblExit02
        '
        Me.LblExit02.AutoSize = True
        Me.LblExit02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit02.Location = New System.Drawing.Point(0, 45)
        Me.LblExit02.Name = "LblExit02"
        Me.LblExit02.Size = New System.Drawing.Size(30, 17)
        Me.LblExit02.TabIndex = 200
        Me.LblExit02.Text = "Exit"
        Me.LblExit02.Visible = False
        '
        'GbSeat03
        '
        Me.GbSeat03.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat03.Controls.Add(Me.lblPart03)
        Me.GbSeat03.Controls.Add(Me.lblSelected03)
        Me.GbSeat03.Controls.Add(Me.lblName03)
        Me.GbSeat03.Controls.Add(Me.LblExit03)
        Me.GbSeat03.Controls.Add(Me.LblLate03)
        Me.GbSeat03.Controls.Add(Me.seat03)
        Me.GbSeat03.Location = New System.Drawing.Point(263, 174)
        Me.GbSeat03.Name = "GbSeat03"
        Me.GbSeat03.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat03.TabIndex = 199
        Me.GbSeat03.Visible = False
        '
        'LblExit03
        '
        Me.LblExit03.AutoSize = True
        Me.LblExit03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit03.Location = New System.Drawing.Point(0, 45)
        Me.LblExit03.Name = "LblExit03"
        Me.LblExit03.Size = New System.Drawing.Size(30, 17)
        Me.LblExit03.TabIndex = 200
        Me.LblExit03.Text = "Exit"
        Me.LblExit03.Visible = False
        '
        'LblLate03
        '
        Me.LblLate03.AutoSize = True
        Me.LblLate03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate03.Location = New System.Drawing.Point(0, 25)
        Me.LblLate03.Name = "LblLate03"
        Me.LblLate03.Size = New System.Drawing.Size(36, 17)
        Me.LblLate03.TabIndex = 200
        Me.LblLate03.Text = "Late"
        Me.LblLate03.Visible = False
        '
        'GbSeat04
        '
        Me.GbSeat04.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat04.Controls.Add(Me.lblPart04)
        Me.GbSeat04.Controls.Add(Me.lblSelected04)
        Me.GbSeat04.Controls.Add(Me.lblName04)
        Me.GbSeat04.Controls.Add(Me.LblLate04)
        Me.GbSeat04.Controls.Add(Me.LblExit04)
        Me.GbSeat04.Controls.Add(Me.seat04)
        Me.GbSeat04.Location = New System.Drawing.Point(348, 174)
        Me.GbSeat04.Name = "GbSeat04"
        Me.GbSeat04.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat04.TabIndex = 199
        Me.GbSeat04.Visible = False
        '
        'LblLate04
        '
        Me.LblLate04.AutoSize = True
        Me.LblLate04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate04.Location = New System.Drawing.Point(0, 25)
        Me.LblLate04.Name = "LblLate04"
        Me.LblLate04.Size = New System.Drawing.Size(36, 17)
        Me.LblLate04.TabIndex = 200
        Me.LblLate04.Text = "Late"
        Me.LblLate04.Visible = False
        '
        'LblExit04
        '
        Me.LblExit04.AutoSize = True
        Me.LblExit04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit04.Location = New System.Drawing.Point(0, 45)
        Me.LblExit04.Name = "LblExit04"
        Me.LblExit04.Size = New System.Drawing.Size(30, 17)
        Me.LblExit04.TabIndex = 200
        Me.LblExit04.Text = "Exit"
        Me.LblExit04.Visible = False
        '
        'GbSeat10
        '
        Me.GbSeat10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat10.Controls.Add(Me.lblPart10)
        Me.GbSeat10.Controls.Add(Me.lblSelected10)
        Me.GbSeat10.Controls.Add(Me.lblName10)
        Me.GbSeat10.Controls.Add(Me.LblLate10)
        Me.GbSeat10.Controls.Add(Me.LblExit10)
        Me.GbSeat10.Controls.Add(Me.seat10)
        Me.GbSeat10.Location = New System.Drawing.Point(7, 291)
        Me.GbSeat10.Name = "GbSeat10"
        Me.GbSeat10.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat10.TabIndex = 199
        Me.GbSeat10.Visible = False
        '
        'LblLate10
        '
        Me.LblLate10.AutoSize = True
        Me.LblLate10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate10.Location = New System.Drawing.Point(0, 25)
        Me.LblLate10.Name = "LblLate10"
        Me.LblLate10.Size = New System.Drawing.Size(36, 17)
        Me.LblLate10.TabIndex = 200
        Me.LblLate10.Text = "Late"
        Me.LblLate10.Visible = False
        '
        'LblExit10
        '
        Me.LblExit10.AutoSize = True
        Me.LblExit10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit10.Location = New System.Drawing.Point(0, 45)
        Me.LblExit10.Name = "LblExit10"
        Me.LblExit10.Size = New System.Drawing.Size(30, 17)
        Me.LblExit10.TabIndex = 200
        Me.LblExit10.Text = "Exit"
        Me.LblExit10.Visible = False
        '
        'GbSeat11
        '
        Me.GbSeat11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat11.Controls.Add(Me.lblPart11)
        Me.GbSeat11.Controls.Add(Me.lblSelected11)
        Me.GbSeat11.Controls.Add(Me.lblName11)
        Me.GbSeat11.Controls.Add(Me.LblLate11)
        Me.GbSeat11.Controls.Add(Me.LblExit11)
        Me.GbSeat11.Controls.Add(Me.seat11)
        Me.GbSeat11.Location = New System.Drawing.Point(92, 291)
        Me.GbSeat11.Name = "GbSeat11"
        Me.GbSeat11.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat11.TabIndex = 199
        Me.GbSeat11.Visible = False
        '
        'LblLate11
        '
        Me.LblLate11.AutoSize = True
        Me.LblLate11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate11.Location = New System.Drawing.Point(0, 25)
        Me.LblLate11.Name = "LblLate11"
        Me.LblLate11.Size = New System.Drawing.Size(36, 17)
        Me.LblLate11.TabIndex = 200
        Me.LblLate11.Text = "Late"
        Me.LblLate11.Visible = False
        '
        'LblExit11
        '
        Me.LblExit11.AutoSize = True
        Me.LblExit11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit11.Location = New System.Drawing.Point(0, 45)
        Me.LblExit11.Name = "LblExit11"
        Me.LblExit11.Size = New System.Drawing.Size(30, 17)
        Me.LblExit11.TabIndex = 200
        Me.LblExit11.Text = "Exit"
        Me.LblExit11.Visible = False
        '
        'GbSeat05
        '
        Me.GbSeat05.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat05.Controls.Add(Me.lblPart05)
        Me.GbSeat05.Controls.Add(Me.lblSelected05)
        Me.GbSeat05.Controls.Add(Me.lblName05)
        Me.GbSeat05.Controls.Add(Me.LblLate05)
        Me.GbSeat05.Controls.Add(Me.LblExit05)
        Me.GbSeat05.Controls.Add(Me.seat05)
        Me.GbSeat05.Location = New System.Drawing.Point(433, 174)
        Me.GbSeat05.Name = "GbSeat05"
        Me.GbSeat05.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat05.TabIndex = 199
        Me.GbSeat05.Visible = False
        '
        'LblLate05
        '
        Me.LblLate05.AutoSize = True
        Me.LblLate05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate05.Location = New System.Drawing.Point(0, 25)
        Me.LblLate05.Name = "LblLate05"
        Me.LblLate05.Size = New System.Drawing.Size(36, 17)
        Me.LblLate05.TabIndex = 200
        Me.LblLate05.Text = "Late"
        Me.LblLate05.Visible = False
        '
        'LblExit05
        '
        Me.LblExit05.AutoSize = True
        Me.LblExit05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit05.Location = New System.Drawing.Point(0, 45)
        Me.LblExit05.Name = "LblExit05"
        Me.LblExit05.Size = New System.Drawing.Size(30, 17)
        Me.LblExit05.TabIndex = 200
        Me.LblExit05.Text = "Exit"
        Me.LblExit05.Visible = False
        '
        'GbSeat06
        '
        Me.GbSeat06.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat06.Controls.Add(Me.lblPart06)
        Me.GbSeat06.Controls.Add(Me.lblSelected06)
        Me.GbSeat06.Controls.Add(Me.LblExit06)
        Me.GbSeat06.Controls.Add(Me.lblName06)
        Me.GbSeat06.Controls.Add(Me.LblLate06)
        Me.GbSeat06.Controls.Add(Me.seat06)
        Me.GbSeat06.Location = New System.Drawing.Point(518, 174)
        Me.GbSeat06.Name = "GbSeat06"
        Me.GbSeat06.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat06.TabIndex = 199
        Me.GbSeat06.Visible = False
        '
        'LblExit06
        '
        Me.LblExit06.AutoSize = True
        Me.LblExit06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit06.Location = New System.Drawing.Point(0, 45)
        Me.LblExit06.Name = "LblExit06"
        Me.LblExit06.Size = New System.Drawing.Size(30, 17)
        Me.LblExit06.TabIndex = 200
        Me.LblExit06.Text = "Exit"
        Me.LblExit06.Visible = False
        '
        'LblLate06
        '
        Me.LblLate06.AutoSize = True
        Me.LblLate06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate06.Location = New System.Drawing.Point(0, 25)
        Me.LblLate06.Name = "LblLate06"
        Me.LblLate06.Size = New System.Drawing.Size(36, 17)
        Me.LblLate06.TabIndex = 200
        Me.LblLate06.Text = "Late"
        Me.LblLate06.Visible = False
        '
        'GbSeat12
        '
        Me.GbSeat12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat12.Controls.Add(Me.lblPart12)
        Me.GbSeat12.Controls.Add(Me.LblExit12)
        Me.GbSeat12.Controls.Add(Me.lblSelected12)
        Me.GbSeat12.Controls.Add(Me.lblName12)
        Me.GbSeat12.Controls.Add(Me.LblLate12)
        Me.GbSeat12.Controls.Add(Me.seat12)
        Me.GbSeat12.Location = New System.Drawing.Point(178, 291)
        Me.GbSeat12.Name = "GbSeat12"
        Me.GbSeat12.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat12.TabIndex = 199
        Me.GbSeat12.Visible = False
        '
        'LblExit12
        '
        Me.LblExit12.AutoSize = True
        Me.LblExit12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit12.Location = New System.Drawing.Point(0, 45)
        Me.LblExit12.Name = "LblExit12"
        Me.LblExit12.Size = New System.Drawing.Size(30, 17)
        Me.LblExit12.TabIndex = 200
        Me.LblExit12.Text = "Exit"
        Me.LblExit12.Visible = False
        '
        'LblLate12
        '
        Me.LblLate12.AutoSize = True
        Me.LblLate12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate12.Location = New System.Drawing.Point(0, 25)
        Me.LblLate12.Name = "LblLate12"
        Me.LblLate12.Size = New System.Drawing.Size(36, 17)
        Me.LblLate12.TabIndex = 200
        Me.LblLate12.Text = "Late"
        Me.LblLate12.Visible = False
        '
        'GbSeat13
        '
        Me.GbSeat13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat13.Controls.Add(Me.lblPart13)
        Me.GbSeat13.Controls.Add(Me.lblSelected13)
        Me.GbSeat13.Controls.Add(Me.lblName13)
        Me.GbSeat13.Controls.Add(Me.LblLate13)
        Me.GbSeat13.Controls.Add(Me.LblExit13)
        Me.GbSeat13.Controls.Add(Me.seat13)
        Me.GbSeat13.Location = New System.Drawing.Point(263, 291)
        Me.GbSeat13.Name = "GbSeat13"
        Me.GbSeat13.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat13.TabIndex = 199
        Me.GbSeat13.Visible = False
        '
        'LblLate13
        '
        Me.LblLate13.AutoSize = True
        Me.LblLate13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate13.Location = New System.Drawing.Point(0, 25)
        Me.LblLate13.Name = "LblLate13"
        Me.LblLate13.Size = New System.Drawing.Size(36, 17)
        Me.LblLate13.TabIndex = 200
        Me.LblLate13.Text = "Late"
        Me.LblLate13.Visible = False
        '
        'LblExit13
        '
        Me.LblExit13.AutoSize = True
        Me.LblExit13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit13.Location = New System.Drawing.Point(0, 45)
        Me.LblExit13.Name = "LblExit13"
        Me.LblExit13.Size = New System.Drawing.Size(30, 17)
        Me.LblExit13.TabIndex = 200
        Me.LblExit13.Text = "Exit"
        Me.LblExit13.Visible = False
        '
        'GbSeat20
        '
        Me.GbSeat20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat20.Controls.Add(Me.lblPart20)
        Me.GbSeat20.Controls.Add(Me.lblSelected20)
        Me.GbSeat20.Controls.Add(Me.lblName20)
        Me.GbSeat20.Controls.Add(Me.LblExit20)
        Me.GbSeat20.Controls.Add(Me.LblLate20)
        Me.GbSeat20.Controls.Add(Me.seat20)
        Me.GbSeat20.Location = New System.Drawing.Point(7, 409)
        Me.GbSeat20.Name = "GbSeat20"
        Me.GbSeat20.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat20.TabIndex = 199
        Me.GbSeat20.Visible = False
        '
        'LblExit20
        '
        Me.LblExit20.AutoSize = True
        Me.LblExit20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit20.Location = New System.Drawing.Point(0, 45)
        Me.LblExit20.Name = "LblExit20"
        Me.LblExit20.Size = New System.Drawing.Size(30, 17)
        Me.LblExit20.TabIndex = 200
        Me.LblExit20.Text = "Exit"
        Me.LblExit20.Visible = False
        '
        'LblLate20
        '
        Me.LblLate20.AutoSize = True
        Me.LblLate20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate20.Location = New System.Drawing.Point(0, 25)
        Me.LblLate20.Name = "LblLate20"
        Me.LblLate20.Size = New System.Drawing.Size(36, 17)
        Me.LblLate20.TabIndex = 200
        Me.LblLate20.Text = "Late"
        Me.LblLate20.Visible = False
        '
        'GbSeat21
        '
        Me.GbSeat21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat21.Controls.Add(Me.lblPart21)
        Me.GbSeat21.Controls.Add(Me.LblExit21)
        Me.GbSeat21.Controls.Add(Me.lblSelected21)
        Me.GbSeat21.Controls.Add(Me.lblName21)
        Me.GbSeat21.Controls.Add(Me.LblLate21)
        Me.GbSeat21.Controls.Add(Me.seat21)
        Me.GbSeat21.Location = New System.Drawing.Point(92, 409)
        Me.GbSeat21.Name = "GbSeat21"
        Me.GbSeat21.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat21.TabIndex = 199
        Me.GbSeat21.Visible = False
        '
        'LblExit21
        '
        Me.LblExit21.AutoSize = True
        Me.LblExit21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit21.Location = New System.Drawing.Point(0, 45)
        Me.LblExit21.Name = "LblExit21"
        Me.LblExit21.Size = New System.Drawing.Size(30, 17)
        Me.LblExit21.TabIndex = 200
        Me.LblExit21.Text = "Exit"
        Me.LblExit21.Visible = False
        '
        'LblLate21
        '
        Me.LblLate21.AutoSize = True
        Me.LblLate21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate21.Location = New System.Drawing.Point(0, 25)
        Me.LblLate21.Name = "LblLate21"
        Me.LblLate21.Size = New System.Drawing.Size(36, 17)
        Me.LblLate21.TabIndex = 200
        Me.LblLate21.Text = "Late"
        Me.LblLate21.Visible = False
        '
        'GbSeat22
        '
        Me.GbSeat22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat22.Controls.Add(Me.lblPart22)
        Me.GbSeat22.Controls.Add(Me.LblExit22)
        Me.GbSeat22.Controls.Add(Me.lblSelected22)
        Me.GbSeat22.Controls.Add(Me.lblName22)
        Me.GbSeat22.Controls.Add(Me.LblLate22)
        Me.GbSeat22.Controls.Add(Me.seat22)
        Me.GbSeat22.Location = New System.Drawing.Point(178, 409)
        Me.GbSeat22.Name = "GbSeat22"
        Me.GbSeat22.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat22.TabIndex = 199
        Me.GbSeat22.Visible = False
        '
        'LblExit22
        '
        Me.LblExit22.AutoSize = True
        Me.LblExit22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit22.Location = New System.Drawing.Point(0, 45)
        Me.LblExit22.Name = "LblExit22"
        Me.LblExit22.Size = New System.Drawing.Size(30, 17)
        Me.LblExit22.TabIndex = 200
        Me.LblExit22.Text = "Exit"
        Me.LblExit22.Visible = False
        '
        'LblLate22
        '
        Me.LblLate22.AutoSize = True
        Me.LblLate22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate22.Location = New System.Drawing.Point(0, 25)
        Me.LblLate22.Name = "LblLate22"
        Me.LblLate22.Size = New System.Drawing.Size(36, 17)
        Me.LblLate22.TabIndex = 200
        Me.LblLate22.Text = "Late"
        Me.LblLate22.Visible = False
        '
        'GbSeat23
        '
        Me.GbSeat23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat23.Controls.Add(Me.lblPart23)
        Me.GbSeat23.Controls.Add(Me.lblSelected23)
        Me.GbSeat23.Controls.Add(Me.lblName23)
        Me.GbSeat23.Controls.Add(Me.seat23)
        Me.GbSeat23.Controls.Add(Me.LblLate23)
        Me.GbSeat23.Controls.Add(Me.LblExit23)
        Me.GbSeat23.Location = New System.Drawing.Point(263, 409)
        Me.GbSeat23.Name = "GbSeat23"
        Me.GbSeat23.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat23.TabIndex = 199
        Me.GbSeat23.Visible = False
        '
        'LblLate23
        '
        Me.LblLate23.AutoSize = True
        Me.LblLate23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate23.Location = New System.Drawing.Point(0, 25)
        Me.LblLate23.Name = "LblLate23"
        Me.LblLate23.Size = New System.Drawing.Size(36, 17)
        Me.LblLate23.TabIndex = 200
        Me.LblLate23.Text = "Late"
        Me.LblLate23.Visible = False
        '
        'LblExit23
        '
        Me.LblExit23.AutoSize = True
        Me.LblExit23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit23.Location = New System.Drawing.Point(0, 45)
        Me.LblExit23.Name = "LblExit23"
        Me.LblExit23.Size = New System.Drawing.Size(30, 17)
        Me.LblExit23.TabIndex = 200
        Me.LblExit23.Text = "Exit"
        Me.LblExit23.Visible = False
        '
        'GbSeat30
        '
        Me.GbSeat30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat30.Controls.Add(Me.lblPart30)
        Me.GbSeat30.Controls.Add(Me.lblSelected30)
        Me.GbSeat30.Controls.Add(Me.lblName30)
        Me.GbSeat30.Controls.Add(Me.seat30)
        Me.GbSeat30.Controls.Add(Me.LblLate30)
        Me.GbSeat30.Controls.Add(Me.LblExit30)
        Me.GbSeat30.Location = New System.Drawing.Point(7, 527)
        Me.GbSeat30.Name = "GbSeat30"
        Me.GbSeat30.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat30.TabIndex = 199
        Me.GbSeat30.Visible = False
        '
        'LblLate30
        '
        Me.LblLate30.AutoSize = True
        Me.LblLate30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate30.Location = New System.Drawing.Point(0, 25)
        Me.LblLate30.Name = "LblLate30"
        Me.LblLate30.Size = New System.Drawing.Size(36, 17)
        Me.LblLate30.TabIndex = 200
        Me.LblLate30.Text = "Late"
        Me.LblLate30.Visible = False
        '
        'LblExit30
        '
        Me.LblExit30.AutoSize = True
        Me.LblExit30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit30.Location = New System.Drawing.Point(0, 45)
        Me.LblExit30.Name = "LblExit30"
        Me.LblExit30.Size = New System.Drawing.Size(30, 17)
        Me.LblExit30.TabIndex = 200
        Me.LblExit30.Text = "Exit"
        Me.LblExit30.Visible = False
        '
        'GbSeat31
        '
        Me.GbSeat31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat31.Controls.Add(Me.lblPart31)
        Me.GbSeat31.Controls.Add(Me.lblSelected31)
        Me.GbSeat31.Controls.Add(Me.lblName31)
        Me.GbSeat31.Controls.Add(Me.seat31)
        Me.GbSeat31.Controls.Add(Me.LblLate31)
        Me.GbSeat31.Controls.Add(Me.LblExit31)
        Me.GbSeat31.Location = New System.Drawing.Point(92, 527)
        Me.GbSeat31.Name = "GbSeat31"
        Me.GbSeat31.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat31.TabIndex = 199
        Me.GbSeat31.Visible = False
        '
        'LblLate31
        '
        Me.LblLate31.AutoSize = True
        Me.LblLate31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate31.Location = New System.Drawing.Point(0, 25)
        Me.LblLate31.Name = "LblLate31"
        Me.LblLate31.Size = New System.Drawing.Size(36, 17)
        Me.LblLate31.TabIndex = 200
        Me.LblLate31.Text = "Late"
        Me.LblLate31.Visible = False
        '
        'LblExit31
        '
        Me.LblExit31.AutoSize = True
        Me.LblExit31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit31.Location = New System.Drawing.Point(0, 45)
        Me.LblExit31.Name = "LblExit31"
        Me.LblExit31.Size = New System.Drawing.Size(30, 17)
        Me.LblExit31.TabIndex = 200
        Me.LblExit31.Text = "Exit"
        Me.LblExit31.Visible = False
        '
        'GbSeat32
        '
        Me.GbSeat32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat32.Controls.Add(Me.lblPart32)
        Me.GbSeat32.Controls.Add(Me.lblSelected32)
        Me.GbSeat32.Controls.Add(Me.lblName32)
        Me.GbSeat32.Controls.Add(Me.seat32)
        Me.GbSeat32.Controls.Add(Me.LblLate32)
        Me.GbSeat32.Controls.Add(Me.LblExit32)
        Me.GbSeat32.Location = New System.Drawing.Point(178, 527)
        Me.GbSeat32.Name = "GbSeat32"
        Me.GbSeat32.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat32.TabIndex = 199
        Me.GbSeat32.Visible = False
        '
        'LblLate32
        '
        Me.LblLate32.AutoSize = True
        Me.LblLate32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate32.Location = New System.Drawing.Point(0, 25)
        Me.LblLate32.Name = "LblLate32"
        Me.LblLate32.Size = New System.Drawing.Size(36, 17)
        Me.LblLate32.TabIndex = 200
        Me.LblLate32.Text = "Late"
        Me.LblLate32.Visible = False
        '
        'LblExit32
        '
        Me.LblExit32.AutoSize = True
        Me.LblExit32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit32.Location = New System.Drawing.Point(0, 45)
        Me.LblExit32.Name = "LblExit32"
        Me.LblExit32.Size = New System.Drawing.Size(30, 17)
        Me.LblExit32.TabIndex = 200
        Me.LblExit32.Text = "Exit"
        Me.LblExit32.Visible = False
        '
        'GbSeat33
        '
        Me.GbSeat33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat33.Controls.Add(Me.lblPart33)
        Me.GbSeat33.Controls.Add(Me.lblSelected33)
        Me.GbSeat33.Controls.Add(Me.lblName33)
        Me.GbSeat33.Controls.Add(Me.seat33)
        Me.GbSeat33.Controls.Add(Me.LblLate33)
        Me.GbSeat33.Controls.Add(Me.LblExit33)
        Me.GbSeat33.Location = New System.Drawing.Point(263, 527)
        Me.GbSeat33.Name = "GbSeat33"
        Me.GbSeat33.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat33.TabIndex = 199
        Me.GbSeat33.Visible = False
        '
        'LblLate33
        '
        Me.LblLate33.AutoSize = True
        Me.LblLate33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate33.Location = New System.Drawing.Point(0, 25)
        Me.LblLate33.Name = "LblLate33"
        Me.LblLate33.Size = New System.Drawing.Size(36, 17)
        Me.LblLate33.TabIndex = 200
        Me.LblLate33.Text = "Late"
        Me.LblLate33.Visible = False
        '
        'LblExit33
        '
        Me.LblExit33.AutoSize = True
        Me.LblExit33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit33.Location = New System.Drawing.Point(0, 45)
        Me.LblExit33.Name = "LblExit33"
        Me.LblExit33.Size = New System.Drawing.Size(30, 17)
        Me.LblExit33.TabIndex = 200
        Me.LblExit33.Text = "Exit"
        Me.LblExit33.Visible = False
        '
        'GbSeat09
        '
        Me.GbSeat09.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat09.Controls.Add(Me.lblPart09)
        Me.GbSeat09.Controls.Add(Me.lblSelected09)
        Me.GbSeat09.Controls.Add(Me.lblName09)
        Me.GbSeat09.Controls.Add(Me.LblLate09)
        Me.GbSeat09.Controls.Add(Me.LblExit09)
        Me.GbSeat09.Controls.Add(Me.seat09)
        Me.GbSeat09.Location = New System.Drawing.Point(774, 174)
        Me.GbSeat09.Name = "GbSeat09"
        Me.GbSeat09.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat09.TabIndex = 199
        Me.GbSeat09.Visible = False
        '
        'LblLate09
        '
        Me.LblLate09.AutoSize = True
        Me.LblLate09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate09.Location = New System.Drawing.Point(0, 25)
        Me.LblLate09.Name = "LblLate09"
        Me.LblLate09.Size = New System.Drawing.Size(36, 17)
        Me.LblLate09.TabIndex = 200
        Me.LblLate09.Text = "Late"
        Me.LblLate09.Visible = False
        '
        'LblExit09
        '
        Me.LblExit09.AutoSize = True
        Me.LblExit09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit09.Location = New System.Drawing.Point(0, 45)
        Me.LblExit09.Name = "LblExit09"
        Me.LblExit09.Size = New System.Drawing.Size(30, 17)
        Me.LblExit09.TabIndex = 200
        Me.LblExit09.Text = "Exit"
        Me.LblExit09.Visible = False
        '
        'GbSeat07
        '
        Me.GbSeat07.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat07.Controls.Add(Me.lblPart07)
        Me.GbSeat07.Controls.Add(Me.lblSelected07)
        Me.GbSeat07.Controls.Add(Me.lblName07)
        Me.GbSeat07.Controls.Add(Me.LblLate07)
        Me.GbSeat07.Controls.Add(Me.LblExit07)
        Me.GbSeat07.Controls.Add(Me.seat07)
        Me.GbSeat07.Location = New System.Drawing.Point(604, 174)
        Me.GbSeat07.Name = "GbSeat07"
        Me.GbSeat07.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat07.TabIndex = 199
        Me.GbSeat07.Visible = False
        '
        'LblLate07
        '
        Me.LblLate07.AutoSize = True
        Me.LblLate07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate07.Location = New System.Drawing.Point(0, 25)
        Me.LblLate07.Name = "LblLate07"
        Me.LblLate07.Size = New System.Drawing.Size(36, 17)
        Me.LblLate07.TabIndex = 200
        Me.LblLate07.Text = "Late"
        Me.LblLate07.Visible = False
        '
        'LblExit07
        '
        Me.LblExit07.AutoSize = True
        Me.LblExit07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit07.Location = New System.Drawing.Point(0, 45)
        Me.LblExit07.Name = "LblExit07"
        Me.LblExit07.Size = New System.Drawing.Size(30, 17)
        Me.LblExit07.TabIndex = 200
        Me.LblExit07.Text = "Exit"
        Me.LblExit07.Visible = False
        '
        'GbSeat08
        '
        Me.GbSeat08.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat08.Controls.Add(Me.lblPart08)
        Me.GbSeat08.Controls.Add(Me.lblSelected08)
        Me.GbSeat08.Controls.Add(Me.lblName08)
        Me.GbSeat08.Controls.Add(Me.LblLate08)
        Me.GbSeat08.Controls.Add(Me.LblExit08)
        Me.GbSeat08.Controls.Add(Me.seat08)
        Me.GbSeat08.Location = New System.Drawing.Point(689, 174)
        Me.GbSeat08.Name = "GbSeat08"
        Me.GbSeat08.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat08.TabIndex = 199
        Me.GbSeat08.Visible = False
        '
        'LblLate08
        '
        Me.LblLate08.AutoSize = True
        Me.LblLate08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate08.Location = New System.Drawing.Point(0, 25)
        Me.LblLate08.Name = "LblLate08"
        Me.LblLate08.Size = New System.Drawing.Size(36, 17)
        Me.LblLate08.TabIndex = 200
        Me.LblLate08.Text = "Late"
        Me.LblLate08.Visible = False
        '
        'LblExit08
        '
        Me.LblExit08.AutoSize = True
        Me.LblExit08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit08.Location = New System.Drawing.Point(0, 45)
        Me.LblExit08.Name = "LblExit08"
        Me.LblExit08.Size = New System.Drawing.Size(30, 17)
        Me.LblExit08.TabIndex = 200
        Me.LblExit08.Text = "Exit"
        Me.LblExit08.Visible = False
        '
        'GbSeat14
        '
        Me.GbSeat14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat14.Controls.Add(Me.lblPart14)
        Me.GbSeat14.Controls.Add(Me.lblSelected14)
        Me.GbSeat14.Controls.Add(Me.lblName14)
        Me.GbSeat14.Controls.Add(Me.LblLate14)
        Me.GbSeat14.Controls.Add(Me.LblExit14)
        Me.GbSeat14.Controls.Add(Me.seat14)
        Me.GbSeat14.Location = New System.Drawing.Point(348, 291)
        Me.GbSeat14.Name = "GbSeat14"
        Me.GbSeat14.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat14.TabIndex = 199
        Me.GbSeat14.Visible = False
        '
        'LblLate14
        '
        Me.LblLate14.AutoSize = True
        Me.LblLate14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate14.Location = New System.Drawing.Point(0, 25)
        Me.LblLate14.Name = "LblLate14"
        Me.LblLate14.Size = New System.Drawing.Size(36, 17)
        Me.LblLate14.TabIndex = 200
        Me.LblLate14.Text = "Late"
        Me.LblLate14.Visible = False
        '
        'LblExit14
        '
        Me.LblExit14.AutoSize = True
        Me.LblExit14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit14.Location = New System.Drawing.Point(0, 45)
        Me.LblExit14.Name = "LblExit14"
        Me.LblExit14.Size = New System.Drawing.Size(30, 17)
        Me.LblExit14.TabIndex = 200
        Me.LblExit14.Text = "Exit"
        Me.LblExit14.Visible = False
        '
        'GbSeat16
        '
        Me.GbSeat16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat16.Controls.Add(Me.lblPart16)
        Me.GbSeat16.Controls.Add(Me.lblSelected16)
        Me.GbSeat16.Controls.Add(Me.lblName16)
        Me.GbSeat16.Controls.Add(Me.LblLate16)
        Me.GbSeat16.Controls.Add(Me.LblExit16)
        Me.GbSeat16.Controls.Add(Me.seat16)
        Me.GbSeat16.Location = New System.Drawing.Point(518, 291)
        Me.GbSeat16.Name = "GbSeat16"
        Me.GbSeat16.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat16.TabIndex = 199
        Me.GbSeat16.Visible = False
        '
        'LblLate16
        '
        Me.LblLate16.AutoSize = True
        Me.LblLate16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate16.Location = New System.Drawing.Point(0, 25)
        Me.LblLate16.Name = "LblLate16"
        Me.LblLate16.Size = New System.Drawing.Size(36, 17)
        Me.LblLate16.TabIndex = 200
        Me.LblLate16.Text = "Late"
        Me.LblLate16.Visible = False
        '
        'LblExit16
        '
        Me.LblExit16.AutoSize = True
        Me.LblExit16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit16.Location = New System.Drawing.Point(0, 45)
        Me.LblExit16.Name = "LblExit16"
        Me.LblExit16.Size = New System.Drawing.Size(30, 17)
        Me.LblExit16.TabIndex = 200
        Me.LblExit16.Text = "Exit"
        Me.LblExit16.Visible = False
        '
        'GbSeat15
        '
        Me.GbSeat15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat15.Controls.Add(Me.lblPart15)
        Me.GbSeat15.Controls.Add(Me.lblSelected15)
        Me.GbSeat15.Controls.Add(Me.lblName15)
        Me.GbSeat15.Controls.Add(Me.LblLate15)
        Me.GbSeat15.Controls.Add(Me.LblExit15)
        Me.GbSeat15.Controls.Add(Me.seat15)
        Me.GbSeat15.Location = New System.Drawing.Point(433, 291)
        Me.GbSeat15.Name = "GbSeat15"
        Me.GbSeat15.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat15.TabIndex = 199
        Me.GbSeat15.Visible = False
        '
        'LblLate15
        '
        Me.LblLate15.AutoSize = True
        Me.LblLate15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate15.Location = New System.Drawing.Point(0, 25)
        Me.LblLate15.Name = "LblLate15"
        Me.LblLate15.Size = New System.Drawing.Size(36, 17)
        Me.LblLate15.TabIndex = 200
        Me.LblLate15.Text = "Late"
        Me.LblLate15.Visible = False
        '
        'LblExit15
        '
        Me.LblExit15.AutoSize = True
        Me.LblExit15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit15.Location = New System.Drawing.Point(0, 45)
        Me.LblExit15.Name = "LblExit15"
        Me.LblExit15.Size = New System.Drawing.Size(30, 17)
        Me.LblExit15.TabIndex = 200
        Me.LblExit15.Text = "Exit"
        Me.LblExit15.Visible = False
        '
        'GbSeat17
        '
        Me.GbSeat17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat17.Controls.Add(Me.lblPart17)
        Me.GbSeat17.Controls.Add(Me.lblSelected17)
        Me.GbSeat17.Controls.Add(Me.LblExit17)
        Me.GbSeat17.Controls.Add(Me.lblName17)
        Me.GbSeat17.Controls.Add(Me.LblLate17)
        Me.GbSeat17.Controls.Add(Me.seat17)
        Me.GbSeat17.Location = New System.Drawing.Point(604, 291)
        Me.GbSeat17.Name = "GbSeat17"
        Me.GbSeat17.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat17.TabIndex = 199
        Me.GbSeat17.Visible = False
        '
        'LblExit17
        '
        Me.LblExit17.AutoSize = True
        Me.LblExit17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit17.Location = New System.Drawing.Point(0, 45)
        Me.LblExit17.Name = "LblExit17"
        Me.LblExit17.Size = New System.Drawing.Size(30, 17)
        Me.LblExit17.TabIndex = 200
        Me.LblExit17.Text = "Exit"
        Me.LblExit17.Visible = False
        '
        'LblLate17
        '
        Me.LblLate17.AutoSize = True
        Me.LblLate17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate17.Location = New System.Drawing.Point(0, 25)
        Me.LblLate17.Name = "LblLate17"
        Me.LblLate17.Size = New System.Drawing.Size(36, 17)
        Me.LblLate17.TabIndex = 200
        Me.LblLate17.Text = "Late"
        Me.LblLate17.Visible = False
        '
        'GbSeat18
        '
        Me.GbSeat18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat18.Controls.Add(Me.lblPart18)
        Me.GbSeat18.Controls.Add(Me.LblExit18)
        Me.GbSeat18.Controls.Add(Me.lblSelected18)
        Me.GbSeat18.Controls.Add(Me.lblName18)
        Me.GbSeat18.Controls.Add(Me.LblLate18)
        Me.GbSeat18.Controls.Add(Me.seat18)
        Me.GbSeat18.Location = New System.Drawing.Point(689, 291)
        Me.GbSeat18.Name = "GbSeat18"
        Me.GbSeat18.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat18.TabIndex = 199
        Me.GbSeat18.Visible = False
        '
        'LblExit18
        '
        Me.LblExit18.AutoSize = True
        Me.LblExit18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit18.Location = New System.Drawing.Point(0, 45)
        Me.LblExit18.Name = "LblExit18"
        Me.LblExit18.Size = New System.Drawing.Size(30, 17)
        Me.LblExit18.TabIndex = 200
        Me.LblExit18.Text = "Exit"
        Me.LblExit18.Visible = False
        '
        'LblLate18
        '
        Me.LblLate18.AutoSize = True
        Me.LblLate18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate18.Location = New System.Drawing.Point(0, 25)
        Me.LblLate18.Name = "LblLate18"
        Me.LblLate18.Size = New System.Drawing.Size(36, 17)
        Me.LblLate18.TabIndex = 200
        Me.LblLate18.Text = "Late"
        Me.LblLate18.Visible = False
        '
        'GbSeat19
        '
        Me.GbSeat19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat19.Controls.Add(Me.lblPart19)
        Me.GbSeat19.Controls.Add(Me.lblName19)
        Me.GbSeat19.Controls.Add(Me.lblSelected19)
        Me.GbSeat19.Controls.Add(Me.LblLate19)
        Me.GbSeat19.Controls.Add(Me.LblExit19)
        Me.GbSeat19.Controls.Add(Me.seat19)
        Me.GbSeat19.Location = New System.Drawing.Point(774, 291)
        Me.GbSeat19.Name = "GbSeat19"
        Me.GbSeat19.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat19.TabIndex = 199
        Me.GbSeat19.Visible = False
        '
        'LblLate19
        '
        Me.LblLate19.AutoSize = True
        Me.LblLate19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate19.Location = New System.Drawing.Point(0, 25)
        Me.LblLate19.Name = "LblLate19"
        Me.LblLate19.Size = New System.Drawing.Size(36, 17)
        Me.LblLate19.TabIndex = 200
        Me.LblLate19.Text = "Late"
        Me.LblLate19.Visible = False
        '
        'LblExit19
        '
        Me.LblExit19.AutoSize = True
        Me.LblExit19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit19.Location = New System.Drawing.Point(0, 45)
        Me.LblExit19.Name = "LblExit19"
        Me.LblExit19.Size = New System.Drawing.Size(30, 17)
        Me.LblExit19.TabIndex = 200
        Me.LblExit19.Text = "Exit"
        Me.LblExit19.Visible = False
        '
        'GbSeat24
        '
        Me.GbSeat24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat24.Controls.Add(Me.lblPart24)
        Me.GbSeat24.Controls.Add(Me.lblSelected24)
        Me.GbSeat24.Controls.Add(Me.lblName24)
        Me.GbSeat24.Controls.Add(Me.seat24)
        Me.GbSeat24.Controls.Add(Me.LblExit24)
        Me.GbSeat24.Controls.Add(Me.LblLate24)
        Me.GbSeat24.Location = New System.Drawing.Point(348, 409)
        Me.GbSeat24.Name = "GbSeat24"
        Me.GbSeat24.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat24.TabIndex = 199
        Me.GbSeat24.Visible = False
        '
        'LblExit24
        '
        Me.LblExit24.AutoSize = True
        Me.LblExit24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit24.Location = New System.Drawing.Point(0, 45)
        Me.LblExit24.Name = "LblExit24"
        Me.LblExit24.Size = New System.Drawing.Size(30, 17)
        Me.LblExit24.TabIndex = 200
        Me.LblExit24.Text = "Exit"
        Me.LblExit24.Visible = False
        '
        'LblLate24
        '
        Me.LblLate24.AutoSize = True
        Me.LblLate24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate24.Location = New System.Drawing.Point(0, 25)
        Me.LblLate24.Name = "LblLate24"
        Me.LblLate24.Size = New System.Drawing.Size(36, 17)
        Me.LblLate24.TabIndex = 200
        Me.LblLate24.Text = "Late"
        Me.LblLate24.Visible = False
        '
        'GbSeat26
        '
        Me.GbSeat26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat26.Controls.Add(Me.lblPart26)
        Me.GbSeat26.Controls.Add(Me.lblSelected26)
        Me.GbSeat26.Controls.Add(Me.lblName26)
        Me.GbSeat26.Controls.Add(Me.seat26)
        Me.GbSeat26.Controls.Add(Me.LblLate26)
        Me.GbSeat26.Controls.Add(Me.LblExit26)
        Me.GbSeat26.Location = New System.Drawing.Point(518, 409)
        Me.GbSeat26.Name = "GbSeat26"
        Me.GbSeat26.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat26.TabIndex = 199
        Me.GbSeat26.Visible = False
        '
        'LblLate26
        '
        Me.LblLate26.AutoSize = True
        Me.LblLate26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate26.Location = New System.Drawing.Point(0, 25)
        Me.LblLate26.Name = "LblLate26"
        Me.LblLate26.Size = New System.Drawing.Size(36, 17)
        Me.LblLate26.TabIndex = 200
        Me.LblLate26.Text = "Late"
        Me.LblLate26.Visible = False
        '
        'LblExit26
        '
        Me.LblExit26.AutoSize = True
        Me.LblExit26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit26.Location = New System.Drawing.Point(0, 45)
        Me.LblExit26.Name = "LblExit26"
        Me.LblExit26.Size = New System.Drawing.Size(30, 17)
        Me.LblExit26.TabIndex = 200
        Me.LblExit26.Text = "Exit"
        Me.LblExit26.Visible = False
        '
        'GbSeat25
        '
        Me.GbSeat25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat25.Controls.Add(Me.lblPart25)
        Me.GbSeat25.Controls.Add(Me.lblSelected25)
        Me.GbSeat25.Controls.Add(Me.lblName25)
        Me.GbSeat25.Controls.Add(Me.seat25)
        Me.GbSeat25.Controls.Add(Me.LblLate25)
        Me.GbSeat25.Controls.Add(Me.LblExit25)
        Me.GbSeat25.Location = New System.Drawing.Point(433, 409)
        Me.GbSeat25.Name = "GbSeat25"
        Me.GbSeat25.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat25.TabIndex = 199
        Me.GbSeat25.Visible = False
        '
        'LblLate25
        '
        Me.LblLate25.AutoSize = True
        Me.LblLate25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate25.Location = New System.Drawing.Point(0, 25)
        Me.LblLate25.Name = "LblLate25"
        Me.LblLate25.Size = New System.Drawing.Size(36, 17)
        Me.LblLate25.TabIndex = 200
        Me.LblLate25.Text = "Late"
        Me.LblLate25.Visible = False
        '
        'LblExit25
        '
        Me.LblExit25.AutoSize = True
        Me.LblExit25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit25.Location = New System.Drawing.Point(0, 45)
        Me.LblExit25.Name = "LblExit25"
        Me.LblExit25.Size = New System.Drawing.Size(30, 17)
        Me.LblExit25.TabIndex = 200
        Me.LblExit25.Text = "Exit"
        Me.LblExit25.Visible = False
        '
        'GbSeat27
        '
        Me.GbSeat27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat27.Controls.Add(Me.lblPart27)
        Me.GbSeat27.Controls.Add(Me.lblSelected27)
        Me.GbSeat27.Controls.Add(Me.lblName27)
        Me.GbSeat27.Controls.Add(Me.seat27)
        Me.GbSeat27.Controls.Add(Me.LblLate27)
        Me.GbSeat27.Controls.Add(Me.LblExit27)
        Me.GbSeat27.Location = New System.Drawing.Point(604, 409)
        Me.GbSeat27.Name = "GbSeat27"
        Me.GbSeat27.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat27.TabIndex = 199
        Me.GbSeat27.Visible = False
        '
        'LblLate27
        '
        Me.LblLate27.AutoSize = True
        Me.LblLate27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate27.Location = New System.Drawing.Point(0, 25)
        Me.LblLate27.Name = "LblLate27"
        Me.LblLate27.Size = New System.Drawing.Size(36, 17)
        Me.LblLate27.TabIndex = 200
        Me.LblLate27.Text = "Late"
        Me.LblLate27.Visible = False
        '
        'LblExit27
        '
        Me.LblExit27.AutoSize = True
        Me.LblExit27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit27.Location = New System.Drawing.Point(0, 45)
        Me.LblExit27.Name = "LblExit27"
        Me.LblExit27.Size = New System.Drawing.Size(30, 17)
        Me.LblExit27.TabIndex = 200
        Me.LblExit27.Text = "Exit"
        Me.LblExit27.Visible = False
        '
        'GbSeat28
        '
        Me.GbSeat28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GbSeat28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GbSeat28.Controls.Add(Me.lblPart28)
        Me.GbSeat28.Controls.Add(Me.lblSelected28)
        Me.GbSeat28.Controls.Add(Me.lblName28)
        Me.GbSeat28.Controls.Add(Me.seat28)
        Me.GbSeat28.Controls.Add(Me.LblLate28)
        Me.GbSeat28.Controls.Add(Me.LblExit28)
        Me.GbSeat28.Location = New System.Drawing.Point(689, 409)
        Me.GbSeat28.Name = "GbSeat28"
        Me.GbSeat28.Size = New System.Drawing.Size(74, 106)
        Me.GbSeat28.TabIndex = 199
        Me.GbSeat28.Visible = False
        '
        'LblLate28
        '
        Me.LblLate28.AutoSize = True
        Me.LblLate28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblLate28.Location = New System.Drawing.Point(0, 25)
        Me.LblLate28.Name = "LblLate28"
        Me.LblLate28.Size = New System.Drawing.Size(36, 17)
        Me.LblLate28.TabIndex = 200
        Me.LblLate28.Text = "Late"
        Me.LblLate28.Visible = False
        '
        'LblExit28
        '
        Me.LblExit28.AutoSize = True
        Me.LblExit28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblExit28.Location = New System.Drawing.Point(0, 45)
        Me.LblExit28.Name = "LblExit28"
        Me.LblExit28.Size = New System.Drawing.Size(30, 17)
        Me.LblExit28.TabIndex = 200
        Me.LblExit28.Text = "Exit"
        Me.LblExit28.Visible = False
        '
        'GbSeat29
        '
        Me.GbSeat29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    End Sub
End Class
