Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(main))
        Me.picCollapse.BackColor = System.Drawing.SystemColors.Window
        Me.picCollapse.Image = Global.GartaZo.My.Resources.Resources.collapse2
        Me.picCollapse.Location = New System.Drawing.Point(59, 41)
        Me.picCollapse.Margin = New System.Windows.Forms.Padding(4)
        Me.picCollapse.Name = "picCollapse"
        Me.picCollapse.Size = New System.Drawing.Size(37, 60)
        Me.picCollapse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCollapse.TabIndex = 125
        Me.picCollapse.TabStop = False
        Me.picCollapse.Tag = "expanded"
        Me.ToolTip.SetToolTip(Me.picCollapse, "Collapse/Expand")
        Me.picCollapse.Visible = False
        '
        'picBell
        '
        Me.picBell.BackColor = System.Drawing.SystemColors.Window
        Me.picBell.Image = CType(resources.GetObject("picBell.Image"), System.Drawing.Image)
        Me.picBell.Location = New System.Drawing.Point(361, 37)
        Me.picBell.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.picBell.Name = "picBell"
        Me.picBell.Size = New System.Drawing.Size(58, 60)
        Me.picBell.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBell.TabIndex = 109
        Me.picBell.TabStop = False
        Me.ToolTip.SetToolTip(Me.picBell, "Bells On/Off")
        Me.picBell.Visible = False
        '
        'picCellPhone
        '
        Me.picCellPhone.BackColor = System.Drawing.SystemColors.Window
        Me.picCellPhone.Image = CType(resources.GetObject("picCellPhone.Image"), System.Drawing.Image)
        Me.picCellPhone.Location = New System.Drawing.Point(973, 43)
        Me.picCellPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.picCellPhone.Name = "picCellPhone"
        Me.picCellPhone.Size = New System.Drawing.Size(58, 60)
        Me.picCellPhone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCellPhone.TabIndex = 97
        Me.picCellPhone.TabStop = False
        Me.ToolTip.SetToolTip(Me.picCellPhone, "Toggle Cell/RC-track")
        Me.picCellPhone.Visible = False
        '
        'PicTimer
        '
        Me.PicTimer.BackColor = System.Drawing.SystemColors.Window
        Me.PicTimer.Image = CType(resources.GetObject("PicTimer.Image"), System.Drawing.Image)
        Me.PicTimer.Location = New System.Drawing.Point(527, 43)
        Me.PicTimer.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTimer.Name = "PicTimer"
        Me.PicTimer.Size = New System.Drawing.Size(32, 60)
        Me.PicTimer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTimer.TabIndex = 97
        Me.PicTimer.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicTimer, "Pause/Restart")
        Me.PicTimer.Visible = False
        '
        'picBalloons
        '
        Me.picBalloons.BackColor = System.Drawing.SystemColors.Window
        Me.picBalloons.Image = CType(resources.GetObject("picBalloons.Image"), System.Drawing.Image)
        Me.picBalloons.Location = New System.Drawing.Point(791, 1009)
        Me.picBalloons.Margin = New System.Windows.Forms.Padding(4)
        Me.picBalloons.Name = "picBalloons"
        Me.picBalloons.Size = New System.Drawing.Size(61, 60)
        Me.picBalloons.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBalloons.TabIndex = 97
        Me.picBalloons.TabStop = False
        Me.ToolTip.SetToolTip(Me.picBalloons, "L-C Start/Stop Rotation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R-C Start/Stop Pic Flash")
        Me.picBalloons.Visible = False
        '
        'picWuStud5x
        '
        Me.picWuStud5x.BackColor = System.Drawing.Color.Lavender
        Me.picWuStud5x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud5x.Image = CType(resources.GetObject("picWuStud5x.Image"), System.Drawing.Image)
        Me.picWuStud5x.Location = New System.Drawing.Point(1499, 798)
        Me.picWuStud5x.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud5x.Name = "picWuStud5x"
        Me.picWuStud5x.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud5x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud5x.TabIndex = 134
        Me.picWuStud5x.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud5x, "Select student")
        Me.picWuStud5x.Visible = False
        '
        'picWuStud4x
        '
        Me.picWuStud4x.BackColor = System.Drawing.Color.Lavender
        Me.picWuStud4x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud4x.Image = CType(resources.GetObject("picWuStud4x.Image"), System.Drawing.Image)
        Me.picWuStud4x.Location = New System.Drawing.Point(1494, 740)
        Me.picWuStud4x.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud4x.Name = "picWuStud4x"
        Me.picWuStud4x.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud4x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud4x.TabIndex = 134
        Me.picWuStud4x.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud4x, "Select student")
        Me.picWuStud4x.Visible = False
        '
        'picWuStud3x
        '
        Me.picWuStud3x.BackColor = System.Drawing.Color.Lavender
        Me.picWuStud3x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud3x.Image = CType(resources.GetObject("picWuStud3x.Image"), System.Drawing.Image)
        Me.picWuStud3x.Location = New System.Drawing.Point(1494, 684)
        Me.picWuStud3x.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud3x.Name = "picWuStud3x"
        Me.picWuStud3x.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud3x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud3x.TabIndex = 134
        Me.picWuStud3x.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud3x, "Select student")
        Me.picWuStud3x.Visible = False
        '
        'picWuStud2x
        '
        Me.picWuStud2x.BackColor = System.Drawing.Color.Lavender
        Me.picWuStud2x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud2x.Image = CType(resources.GetObject("picWuStud2x.Image"), System.Drawing.Image)
        Me.picWuStud2x.Location = New System.Drawing.Point(1494, 629)
        Me.picWuStud2x.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud2x.Name = "picWuStud2x"
        Me.picWuStud2x.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud2x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud2x.TabIndex = 134
        Me.picWuStud2x.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud2x, "Select student")
        Me.picWuStud2x.Visible = False
        '
        'picWuStud1x
        '
        Me.picWuStud1x.BackColor = System.Drawing.Color.Lavender
        Me.picWuStud1x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWuStud1x.Image = CType(resources.GetObject("picWuStud1x.Image"), System.Drawing.Image)
        Me.picWuStud1x.Location = New System.Drawing.Point(1499, 573)
        Me.picWuStud1x.Margin = New System.Windows.Forms.Padding(4)
        Me.picWuStud1x.Name = "picWuStud1x"
        Me.picWuStud1x.Size = New System.Drawing.Size(44, 46)
        Me.picWuStud1x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWuStud1x.TabIndex = 134
        Me.picWuStud1x.TabStop = False
        Me.ToolTip.SetToolTip(Me.picWuStud1x, "Select student")
        Me.picWuStud1x.Visible = False
        '
        'PicFont
        '
        Me.PicFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFont.Image = CType(resources.GetObject("PicFont.Image"), System.Drawing.Image)
        Me.PicFont.Location = New System.Drawing.Point(1513, 107)
        Me.PicFont.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicFont.Name = "PicFont"
        Me.PicFont.Size = New System.Drawing.Size(41, 67)
        Me.PicFont.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFont.TabIndex = 151
        Me.PicFont.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicFont, "Font  R/C decrease")
        Me.PicFont.Visible = False
        '
        'LblActTimer
        '
        Me.LblActTimer.AutoSize = True
        Me.LblActTimer.BackColor = System.Drawing.SystemColors.Window
        Me.LblActTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActTimer.Location = New System.Drawing.Point(428, 711)
        Me.LblActTimer.Name = "LblActTimer"
        Me.LblActTimer.Size = New System.Drawing.Size(119, 46)
        Me.LblActTimer.TabIndex = 0
        Me.LblActTimer.Text = "00:00"
        Me.LblActTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.LblActTimer, "Left--Start/Stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right--Reset")
        Me.LblActTimer.Visible = False
        '
        'PicEditF2
        '
        Me.PicEditF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditF2.Image = CType(resources.GetObject("PicEditF2.Image"), System.Drawing.Image)
        Me.PicEditF2.Location = New System.Drawing.Point(1474, 102)
        Me.PicEditF2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditF2.Name = "PicEditF2"
        Me.PicEditF2.Size = New System.Drawing.Size(28, 67)
        Me.PicEditF2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditF2.TabIndex = 150
        Me.PicEditF2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditF2, "Edit")
        Me.PicEditF2.Visible = False
        '
        'PicEditF1
        '
        Me.PicEditF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditF1.Image = CType(resources.GetObject("PicEditF1.Image"), System.Drawing.Image)
        Me.PicEditF1.Location = New System.Drawing.Point(893, 102)
        Me.PicEditF1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditF1.Name = "PicEditF1"
        Me.PicEditF1.Size = New System.Drawing.Size(35, 67)
        Me.PicEditF1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditF1.TabIndex = 150
        Me.PicEditF1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditF1, "Edit")
        Me.PicEditF1.Visible = False
        '
        'PicEditW1
        '
        Me.PicEditW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditW1.Image = CType(resources.GetObject("PicEditW1.Image"), System.Drawing.Image)
        Me.PicEditW1.Location = New System.Drawing.Point(1144, 732)
        Me.PicEditW1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditW1.Name = "PicEditW1"
        Me.PicEditW1.Size = New System.Drawing.Size(44, 49)
        Me.PicEditW1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditW1.TabIndex = 150
        Me.PicEditW1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditW1, "Edit")
        Me.PicEditW1.Visible = False
        '
        'PicEditW2
        '
        Me.PicEditW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditW2.Image = CType(resources.GetObject("PicEditW2.Image"), System.Drawing.Image)
        Me.PicEditW2.Location = New System.Drawing.Point(1199, 732)
        Me.PicEditW2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditW2.Name = "PicEditW2"
        Me.PicEditW2.Size = New System.Drawing.Size(44, 49)
        Me.PicEditW2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditW2.TabIndex = 150
        Me.PicEditW2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditW2, "Edit")
        Me.PicEditW2.Visible = False
        '
        'PicEditW3
        '
        Me.PicEditW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditW3.Image = CType(resources.GetObject("PicEditW3.Image"), System.Drawing.Image)
        Me.PicEditW3.Location = New System.Drawing.Point(1248, 732)
        Me.PicEditW3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditW3.Name = "PicEditW3"
        Me.PicEditW3.Size = New System.Drawing.Size(44, 49)
        Me.PicEditW3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditW3.TabIndex = 150
        Me.PicEditW3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditW3, "Edit")
        Me.PicEditW3.Visible = False
        '
        'PicEditW4
        '
        Me.PicEditW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditW4.Image = CType(resources.GetObject("PicEditW4.Image"), System.Drawing.Image)
        Me.PicEditW4.Location = New System.Drawing.Point(1300, 732)
        Me.PicEditW4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditW4.Name = "PicEditW4"
        Me.PicEditW4.Size = New System.Drawing.Size(44, 49)
        Me.PicEditW4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditW4.TabIndex = 150
        Me.PicEditW4.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditW4, "Edit")
        Me.PicEditW4.Visible = False
        '
        'PicEditW5
        '
        Me.PicEditW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditW5.Image = CType(resources.GetObject("PicEditW5.Image"), System.Drawing.Image)
        Me.PicEditW5.Location = New System.Drawing.Point(1350, 732)
        Me.PicEditW5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditW5.Name = "PicEditW5"
        Me.PicEditW5.Size = New System.Drawing.Size(44, 49)
        Me.PicEditW5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditW5.TabIndex = 150
        Me.PicEditW5.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditW5, "Edit")
        Me.PicEditW5.Visible = False
        '
        'PicEditA1
        '
        Me.PicEditA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditA1.Image = CType(resources.GetObject("PicEditA1.Image"), System.Drawing.Image)
        Me.PicEditA1.Location = New System.Drawing.Point(1144, 787)
        Me.PicEditA1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditA1.Name = "PicEditA1"
        Me.PicEditA1.Size = New System.Drawing.Size(44, 49)
        Me.PicEditA1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditA1.TabIndex = 150
        Me.PicEditA1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditA1, "Edit")
        Me.PicEditA1.Visible = False
        '
        'PicEditA2
        '
        Me.PicEditA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditA2.Image = CType(resources.GetObject("PicEditA2.Image"), System.Drawing.Image)
        Me.PicEditA2.Location = New System.Drawing.Point(1196, 787)
        Me.PicEditA2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditA2.Name = "PicEditA2"
        Me.PicEditA2.Size = New System.Drawing.Size(44, 49)
        Me.PicEditA2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditA2.TabIndex = 150
        Me.PicEditA2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditA2, "Edit")
        Me.PicEditA2.Visible = False
        '
        'PicEditA3
        '
        Me.PicEditA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditA3.Image = CType(resources.GetObject("PicEditA3.Image"), System.Drawing.Image)
        Me.PicEditA3.Location = New System.Drawing.Point(1248, 787)
        Me.PicEditA3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditA3.Name = "PicEditA3"
        Me.PicEditA3.Size = New System.Drawing.Size(44, 49)
        Me.PicEditA3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditA3.TabIndex = 150
        Me.PicEditA3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditA3, "Edit")
        Me.PicEditA3.Visible = False
        '
        'PicEditA4
        '
        Me.PicEditA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditA4.Image = CType(resources.GetObject("PicEditA4.Image"), System.Drawing.Image)
        Me.PicEditA4.Location = New System.Drawing.Point(1300, 787)
        Me.PicEditA4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditA4.Name = "PicEditA4"
        Me.PicEditA4.Size = New System.Drawing.Size(44, 49)
        Me.PicEditA4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditA4.TabIndex = 150
        Me.PicEditA4.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditA4, "Edit")
        Me.PicEditA4.Visible = False
        '
        'PicEditA5
        '
        Me.PicEditA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEditA5.Image = CType(resources.GetObject("PicEditA5.Image"), System.Drawing.Image)
        Me.PicEditA5.Location = New System.Drawing.Point(1350, 787)
        Me.PicEditA5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicEditA5.Name = "PicEditA5"
        Me.PicEditA5.Size = New System.Drawing.Size(44, 49)
        Me.PicEditA5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEditA5.TabIndex = 150
        Me.PicEditA5.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicEditA5, "Edit")
        Me.PicEditA5.Visible = False
        '
        'PicFontPractice
        '
        Me.PicFontPractice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFontPractice.Image = CType(resources.GetObject("PicFontPractice.Image"), System.Drawing.Image)
        Me.PicFontPractice.Location = New System.Drawing.Point(1435, 175)
        Me.PicFontPractice.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicFontPractice.Name = "PicFontPractice"
        Me.PicFontPractice.Size = New System.Drawing.Size(41, 67)
        Me.PicFontPractice.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFontPractice.TabIndex = 151
        Me.PicFontPractice.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicFontPractice, "Font  R/C decrease")
        Me.PicFontPractice.Visible = False
        '
        'PicExit
        '
        Me.PicExit.BackColor = System.Drawing.SystemColors.Window
        Me.PicExit.Image = CType(resources.GetObject("PicExit.Image"), System.Drawing.Image)
        Me.PicExit.Location = New System.Drawing.Point(202, 37)
        Me.PicExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicExit.Name = "PicExit"
        Me.PicExit.Padding = New System.Windows.Forms.Padding(4)
        Me.PicExit.Size = New System.Drawing.Size(58, 60)
        Me.PicExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExit.TabIndex = 142
        Me.PicExit.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicExit, "RC--Log in/out")
        Me.PicExit.Visible = False
        '
        'lblSelected08
        '
        Me.lblSelected08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected08.AutoSize = True
        Me.lblSelected08.BackColor = System.Drawing.Color.White
        Me.lblSelected08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected08.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected08.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected08.Name = "lblSelected08"
        Me.lblSelected08.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected08.TabIndex = 83
        Me.lblSelected08.Text = "11"
        Me.lblSelected08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected08, "Left + /Right -")
        Me.lblSelected08.Visible = False
        '
        'lblPart08
        '
        Me.lblPart08.AutoSize = True
        Me.lblPart08.BackColor = System.Drawing.Color.White
        Me.lblPart08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart08.Location = New System.Drawing.Point(0, 0)
        Me.lblPart08.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart08.Name = "lblPart08"
        Me.lblPart08.Size = New System.Drawing.Size(24, 17)
        Me.lblPart08.TabIndex = 83
        Me.lblPart08.Text = "99"
        Me.lblPart08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart08, "Left + /Right -")
        Me.lblPart08.Visible = False
        '
        'picFillTarget
        '
        Me.picFillTarget.BackColor = System.Drawing.Color.LightYellow
        Me.picFillTarget.Location = New System.Drawing.Point(25, 878)
        Me.picFillTarget.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.picFillTarget.Name = "picFillTarget"
        Me.picFillTarget.Size = New System.Drawing.Size(779, 82)
        Me.picFillTarget.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFillTarget.TabIndex = 119
        Me.picFillTarget.TabStop = False
        Me.ToolTip.SetToolTip(Me.picFillTarget, "Collapse")
        Me.picFillTarget.Visible = False
        '
        'PicFillCalendar
        '
        Me.PicFillCalendar.BackColor = System.Drawing.Color.LightYellow
        Me.PicFillCalendar.Location = New System.Drawing.Point(798, 878)
        Me.PicFillCalendar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicFillCalendar.Name = "PicFillCalendar"
        Me.PicFillCalendar.Size = New System.Drawing.Size(779, 82)
        Me.PicFillCalendar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFillCalendar.TabIndex = 119
        Me.PicFillCalendar.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicFillCalendar, "Collapse")
        Me.PicFillCalendar.Visible = False
        '
        'PicFillBdays
        '
        Me.PicFillBdays.BackColor = System.Drawing.SystemColors.Window
        Me.PicFillBdays.Location = New System.Drawing.Point(786, 1015)
        Me.PicFillBdays.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicFillBdays.Name = "PicFillBdays"
        Me.PicFillBdays.Size = New System.Drawing.Size(757, 82)
        Me.PicFillBdays.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFillBdays.TabIndex = 119
        Me.PicFillBdays.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicFillBdays, "Collapse")
        Me.PicFillBdays.Visible = False
        '
        'PicFillActivities
        '
        Me.PicFillActivities.BackColor = System.Drawing.SystemColors.Window
        Me.PicFillActivities.Location = New System.Drawing.Point(61, 1009)
        Me.PicFillActivities.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicFillActivities.Name = "PicFillActivities"
        Me.PicFillActivities.Size = New System.Drawing.Size(757, 82)
        Me.PicFillActivities.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFillActivities.TabIndex = 119
        Me.PicFillActivities.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicFillActivities, "Collapse")
        Me.PicFillActivities.Visible = False
        '
        'rtbWhiteBoard
        '
        Me.rtbWhiteBoard.AcceptsTab = True
        Me.rtbWhiteBoard.ContextMenuStrip = Me.CmsCopyPaste
        Me.rtbWhiteBoard.EnableAutoDragDrop = True
        Me.rtbWhiteBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbWhiteBoard.Location = New System.Drawing.Point(1153, 582)
        Me.rtbWhiteBoard.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rtbWhiteBoard.Name = "rtbWhiteBoard"
        Me.rtbWhiteBoard.Size = New System.Drawing.Size(67, 86)
        Me.rtbWhiteBoard.TabIndex = 140
        Me.rtbWhiteBoard.TabStop = False
        Me.rtbWhiteBoard.Text = ""
        Me.ToolTip.SetToolTip(Me.rtbWhiteBoard, "Whiteboard")
        Me.rtbWhiteBoard.Visible = False
        '
        'CmsCopyPaste
        '
        Me.CmsCopyPaste.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsCopyPaste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.CmsCopyPaste.Name = "CmsCopyPaste"
        Me.CmsCopyPaste.Size = New System.Drawing.Size(113, 76)
        Me.CmsCopyPaste.Text = "CopyPaste"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'Btn5050
        '
        Me.Btn5050.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Btn5050.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn5050.BackgroundImage = Global.GartaZo.My.Resources.Resources._5050
        Me.Btn5050.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn5050.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn5050.Location = New System.Drawing.Point(1344, 507)
        Me.Btn5050.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn5050.Name = "Btn5050"
        Me.Btn5050.Size = New System.Drawing.Size(92, 74)
        Me.Btn5050.TabIndex = 196
        Me.ToolTip.SetToolTip(Me.Btn5050, "Eliminate 2")
        Me.Btn5050.UseVisualStyleBackColor = False
        Me.Btn5050.Visible = False
        '
        'RtfFlash2
        '
        Me.RtfFlash2.BackColor = System.Drawing.Color.LightYellow
        Me.RtfFlash2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RtfFlash2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfFlash2.Location = New System.Drawing.Point(922, 101)
        Me.RtfFlash2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.RtfFlash2.Name = "RtfFlash2"
        Me.RtfFlash2.Size = New System.Drawing.Size(558, 67)
        Me.RtfFlash2.TabIndex = 135
        Me.RtfFlash2.TabStop = False
        Me.RtfFlash2.Text = ""
        Me.RtfFlash2.Visible = False
        '
        'CmsTimer
        '
        Me.CmsTimer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsTimer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiSetTimersRc, Me.TmiCountUpRc, Me.TmiCountDownRc, Me.TmiIntervalRc, Me.TmiResetRc, Me.TmiBreakNowRc, Me.TmiEndBreakRc, Me.TmiSkipBreak})
        Me.CmsTimer.Name = "ContextMenuStrip1"
        Me.CmsTimer.Size = New System.Drawing.Size(204, 228)
        '
        'TmiSetTimersRc
        '
        Me.TmiSetTimersRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiSetTimersRc.Name = "TmiSetTimersRc"
        Me.TmiSetTimersRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiSetTimersRc.Text = "Set Timers"
        '
        'TmiCountUpRc
        '
        Me.TmiCountUpRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiCountUpRc.Name = "TmiCountUpRc"
        Me.TmiCountUpRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiCountUpRc.Text = "Count up"
        '
        'TmiCountDownRc
        '
        Me.TmiCountDownRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiCountDownRc.Name = "TmiCountDownRc"
        Me.TmiCountDownRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiCountDownRc.Text = "Count Down"
        '
        'TmiIntervalRc
        '
        Me.TmiIntervalRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiIntervalRc.Name = "TmiIntervalRc"
        Me.TmiIntervalRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiIntervalRc.Text = "Interval"
        '
        'TmiResetRc
        '
        Me.TmiResetRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiResetRc.Name = "TmiResetRc"
        Me.TmiResetRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiResetRc.Text = "Reset"
        '
        'TmiBreakNowRc
        '
        Me.TmiBreakNowRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiBreakNowRc.Name = "TmiBreakNowRc"
        Me.TmiBreakNowRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiBreakNowRc.Text = "Break Time Now"
        '
        'TmiEndBreakRc
        '
        Me.TmiEndBreakRc.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.TmiEndBreakRc.Name = "TmiEndBreakRc"
        Me.TmiEndBreakRc.Size = New System.Drawing.Size(203, 28)
        Me.TmiEndBreakRc.Text = "End Break Now"
        '
        'TmiSkipBreak
        '
        Me.TmiSkipBreak.Name = "TmiSkipBreak"
        Me.TmiSkipBreak.Size = New System.Drawing.Size(203, 28)
        Me.TmiSkipBreak.Text = "Skip Break Today"
        '
        'CmsEdit
        '
        Me.CmsEdit.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsEdit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiEnableEdit, Me.TmiSaveEdit})
        Me.CmsEdit.Name = "CmsEdit"
        Me.CmsEdit.Size = New System.Drawing.Size(175, 52)
        '
        'TmiEnableEdit
        '
        Me.TmiEnableEdit.Name = "TmiEnableEdit"
        Me.TmiEnableEdit.Size = New System.Drawing.Size(174, 24)
        Me.TmiEnableEdit.Text = "Enable editing"
        '
        'TmiSaveEdit
        '
        Me.TmiSaveEdit.Name = "TmiSaveEdit"
        Me.TmiSaveEdit.Size = New System.Drawing.Size(174, 24)
        Me.TmiSaveEdit.Text = "Save Changes"
        '
        'RtfFlash1
        '
        Me.RtfFlash1.BackColor = System.Drawing.Color.LightYellow
        Me.RtfFlash1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RtfFlash1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfFlash1.Location = New System.Drawing.Point(205, 107)
        Me.RtfFlash1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.RtfFlash1.Name = "RtfFlash1"
        Me.RtfFlash1.Size = New System.Drawing.Size(690, 67)
        Me.RtfFlash1.TabIndex = 135
        Me.RtfFlash1.TabStop = False
        Me.RtfFlash1.Text = ""
        Me.RtfFlash1.Visible = False
        '
        'CmsDeduct
        '
        Me.CmsDeduct.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsDeduct.Name = "CmsDeduct"
        Me.CmsDeduct.Size = New System.Drawing.Size(61, 4)
        '
        'tmrDates
        '
        Me.tmrDates.Interval = 1000
        '
        'rtbExport
        '
        Me.rtbExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbExport.HideSelection = False
        Me.rtbExport.Location = New System.Drawing.Point(1444, 315)
        Me.rtbExport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rtbExport.Name = "rtbExport"
        Me.rtbExport.Size = New System.Drawing.Size(97, 92)
        Me.rtbExport.TabIndex = 136
        Me.rtbExport.Text = ""
        Me.rtbExport.Visible = False
        '
        'ofdRTF
        '
        Me.ofdRTF.FileName = "OpenFileDialog1"
        '
        'rtbTextArea
        '
        Me.rtbTextArea.AcceptsTab = True
        Me.rtbTextArea.BackColor = System.Drawing.SystemColors.Window
        Me.rtbTextArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbTextArea.Location = New System.Drawing.Point(1244, 575)
        Me.rtbTextArea.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rtbTextArea.Name = "rtbTextArea"
        Me.rtbTextArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtbTextArea.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtbTextArea.ShowSelectionMargin = True
        Me.rtbTextArea.Size = New System.Drawing.Size(106, 101)
        Me.rtbTextArea.TabIndex = 94
        Me.rtbTextArea.TabStop = False
        Me.rtbTextArea.Text = ""
        Me.rtbTextArea.Visible = False
        '
        'rtbBehindTools
        '
        Me.rtbBehindTools.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbBehindTools.Location = New System.Drawing.Point(-10, 37)
        Me.rtbBehindTools.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rtbBehindTools.Name = "rtbBehindTools"
        Me.rtbBehindTools.Size = New System.Drawing.Size(1512, 60)
        Me.rtbBehindTools.TabIndex = 139
        Me.rtbBehindTools.Text = ""
        Me.rtbBehindTools.Visible = False
        '
        'RtbTemp
        '
        Me.RtbTemp.AcceptsTab = True
        Me.RtbTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.RtbTemp.Location = New System.Drawing.Point(1369, 315)
        Me.RtbTemp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RtbTemp.Name = "RtbTemp"
        Me.RtbTemp.Size = New System.Drawing.Size(67, 86)
        Me.RtbTemp.TabIndex = 140
        Me.RtbTemp.TabStop = False
        Me.RtbTemp.Text = ""
        Me.RtbTemp.Visible = False
        '
        'TmrBreak
        '
        Me.TmrBreak.Interval = 1000
        '
        'TmrMoveSeats
        '
        Me.TmrMoveSeats.Interval = 10
        '
        'BtnSkip
        '
        Me.BtnSkip.BackColor = System.Drawing.Color.Lavender
        Me.BtnSkip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSkip.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSkip.Location = New System.Drawing.Point(1420, 252)
        Me.BtnSkip.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnSkip.Name = "BtnSkip"
        Me.BtnSkip.Size = New System.Drawing.Size(120, 58)
        Me.BtnSkip.TabIndex = 141
        Me.BtnSkip.Text = "Skip"
        Me.BtnSkip.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSkip.UseVisualStyleBackColor = False
        Me.BtnSkip.Visible = False
        '
        'TmrTargets
        '
        Me.TmrTargets.Interval = 1000
        '
        'TmrActivities
        '
        Me.TmrActivities.Interval = 1000
        '
        'LblBegBell
        '
        Me.LblBegBell.AutoSize = True
        Me.LblBegBell.BackColor = System.Drawing.SystemColors.Window
        Me.LblBegBell.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBegBell.Location = New System.Drawing.Point(999, 353)
        Me.LblBegBell.Name = "LblBegBell"
        Me.LblBegBell.Size = New System.Drawing.Size(85, 46)
        Me.LblBegBell.TabIndex = 0
        Me.LblBegBell.Text = "-----"
        Me.LblBegBell.Visible = False
        '
        'CmsExit
        '
        Me.CmsExit.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsExit.Name = "CmsBath"
        Me.CmsExit.Size = New System.Drawing.Size(61, 4)
        '
        'PicHidden
        '
        Me.PicHidden.BackColor = System.Drawing.SystemColors.Window
        Me.PicHidden.Image = CType(resources.GetObject("PicHidden.Image"), System.Drawing.Image)
        Me.PicHidden.Location = New System.Drawing.Point(1444, 45)
        Me.PicHidden.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicHidden.Name = "PicHidden"
        Me.PicHidden.Size = New System.Drawing.Size(38, 55)
        Me.PicHidden.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHidden.TabIndex = 148
        Me.PicHidden.TabStop = False
        Me.PicHidden.Visible = False
        '
        'picCalendar
        '
        Me.picCalendar.Image = CType(resources.GetObject("picCalendar.Image"), System.Drawing.Image)
        Me.picCalendar.Location = New System.Drawing.Point(793, 942)
        Me.picCalendar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.picCalendar.Name = "picCalendar"
        Me.picCalendar.Size = New System.Drawing.Size(61, 65)
        Me.picCalendar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCalendar.TabIndex = 118
        Me.picCalendar.TabStop = False
        Me.picCalendar.Visible = False
        '
        'picTarget
        '
        Me.picTarget.Image = Global.GartaZo.My.Resources.Resources.QuiverQ1
        Me.picTarget.InitialImage = Nothing
        Me.picTarget.Location = New System.Drawing.Point(11, 942)
        Me.picTarget.Margin = New System.Windows.Forms.Padding(4)
        Me.picTarget.Name = "picTarget"
        Me.picTarget.Size = New System.Drawing.Size(61, 65)
        Me.picTarget.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTarget.TabIndex = 101
        Me.picTarget.TabStop = False
        Me.picTarget.Visible = False
        '
        'seat36
        '
        Me.seat36.BackColor = System.Drawing.SystemColors.Control
        Me.seat36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat36.Location = New System.Drawing.Point(30, 25)
        Me.seat36.Margin = New System.Windows.Forms.Padding(0)
        Me.seat36.Name = "seat36"
        Me.seat36.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat36.Size = New System.Drawing.Size(30, 40)
        Me.seat36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat36.TabIndex = 61
        Me.seat36.TabStop = False
        Me.seat36.Visible = False
        '
        'seat26
        '
        Me.seat26.BackColor = System.Drawing.SystemColors.Control
        Me.seat26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat26.Location = New System.Drawing.Point(30, 25)
        Me.seat26.Margin = New System.Windows.Forms.Padding(0)
        Me.seat26.Name = "seat26"
        Me.seat26.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat26.Size = New System.Drawing.Size(30, 40)
        Me.seat26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat26.TabIndex = 44
        Me.seat26.TabStop = False
        Me.seat26.Visible = False
        '
        'seat35
        '
        Me.seat35.BackColor = System.Drawing.SystemColors.Control
        Me.seat35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat35.Location = New System.Drawing.Point(30, 25)
        Me.seat35.Margin = New System.Windows.Forms.Padding(0)
        Me.seat35.Name = "seat35"
        Me.seat35.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat35.Size = New System.Drawing.Size(30, 40)
        Me.seat35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat35.TabIndex = 45
        Me.seat35.TabStop = False
        Me.seat35.Visible = False
        '
        'seat25
        '
        Me.seat25.BackColor = System.Drawing.SystemColors.Control
        Me.seat25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat25.Location = New System.Drawing.Point(30, 25)
        Me.seat25.Margin = New System.Windows.Forms.Padding(0)
        Me.seat25.Name = "seat25"
        Me.seat25.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat25.Size = New System.Drawing.Size(30, 40)
        Me.seat25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat25.TabIndex = 46
        Me.seat25.TabStop = False
        Me.seat25.Visible = False
        '
        'seat34
        '
        Me.seat34.BackColor = System.Drawing.SystemColors.Control
        Me.seat34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat34.Location = New System.Drawing.Point(30, 25)
        Me.seat34.Margin = New System.Windows.Forms.Padding(0)
        Me.seat34.Name = "seat34"
        Me.seat34.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat34.Size = New System.Drawing.Size(30, 40)
        Me.seat34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat34.TabIndex = 47
        Me.seat34.TabStop = False
        Me.seat34.Visible = False
        '
        'seat24
        '
        Me.seat24.BackColor = System.Drawing.SystemColors.Control
        Me.seat24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat24.Location = New System.Drawing.Point(30, 25)
        Me.seat24.Margin = New System.Windows.Forms.Padding(0)
        Me.seat24.Name = "seat24"
        Me.seat24.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat24.Size = New System.Drawing.Size(30, 40)
        Me.seat24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat24.TabIndex = 48
        Me.seat24.TabStop = False
        Me.seat24.Visible = False
        '
        'seat39
        '
        Me.seat39.BackColor = System.Drawing.SystemColors.Control
        Me.seat39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat39.Location = New System.Drawing.Point(30, 25)
        Me.seat39.Margin = New System.Windows.Forms.Padding(0)
        Me.seat39.Name = "seat39"
        Me.seat39.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat39.Size = New System.Drawing.Size(30, 40)
        Me.seat39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat39.TabIndex = 49
        Me.seat39.TabStop = False
        Me.seat39.Visible = False
        '
        'seat33
        '
        Me.seat33.BackColor = System.Drawing.SystemColors.Control
        Me.seat33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat33.Location = New System.Drawing.Point(30, 25)
        Me.seat33.Margin = New System.Windows.Forms.Padding(0)
        Me.seat33.Name = "seat33"
        Me.seat33.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat33.Size = New System.Drawing.Size(30, 40)
        Me.seat33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat33.TabIndex = 50
        Me.seat33.TabStop = False
        Me.seat33.Visible = False
        '
        'seat29
        '
        Me.seat29.BackColor = System.Drawing.SystemColors.Control
        Me.seat29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat29.Location = New System.Drawing.Point(30, 25)
        Me.seat29.Margin = New System.Windows.Forms.Padding(0)
        Me.seat29.Name = "seat29"
        Me.seat29.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat29.Size = New System.Drawing.Size(30, 40)
        Me.seat29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat29.TabIndex = 51
        Me.seat29.TabStop = False
        Me.seat29.Visible = False
        '
        'seat23
        '
        Me.seat23.BackColor = System.Drawing.SystemColors.Control
        Me.seat23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat23.Location = New System.Drawing.Point(30, 25)
        Me.seat23.Margin = New System.Windows.Forms.Padding(0)
        Me.seat23.Name = "seat23"
        Me.seat23.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat23.Size = New System.Drawing.Size(30, 40)
        Me.seat23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat23.TabIndex = 52
        Me.seat23.TabStop = False
        Me.seat23.Visible = False
        '
        'seat38
        '
        Me.seat38.BackColor = System.Drawing.SystemColors.Control
        Me.seat38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat38.Location = New System.Drawing.Point(30, 25)
        Me.seat38.Margin = New System.Windows.Forms.Padding(0)
        Me.seat38.Name = "seat38"
        Me.seat38.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat38.Size = New System.Drawing.Size(30, 40)
        Me.seat38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat38.TabIndex = 53
        Me.seat38.TabStop = False
        Me.seat38.Visible = False
        '
        'seat32
        '
        Me.seat32.BackColor = System.Drawing.SystemColors.Control
        Me.seat32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat32.Location = New System.Drawing.Point(30, 25)
        Me.seat32.Margin = New System.Windows.Forms.Padding(0)
        Me.seat32.Name = "seat32"
        Me.seat32.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat32.Size = New System.Drawing.Size(30, 40)
        Me.seat32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat32.TabIndex = 54
        Me.seat32.TabStop = False
        Me.seat32.Visible = False
        '
        'seat28
        '
        Me.seat28.BackColor = System.Drawing.SystemColors.Control
        Me.seat28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat28.Location = New System.Drawing.Point(30, 25)
        Me.seat28.Margin = New System.Windows.Forms.Padding(0)
        Me.seat28.Name = "seat28"
        Me.seat28.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat28.Size = New System.Drawing.Size(30, 40)
        Me.seat28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat28.TabIndex = 55
        Me.seat28.TabStop = False
        Me.seat28.Visible = False
        '
        'seat22
        '
        Me.seat22.BackColor = System.Drawing.SystemColors.Control
        Me.seat22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat22.Location = New System.Drawing.Point(30, 25)
        Me.seat22.Margin = New System.Windows.Forms.Padding(0)
        Me.seat22.Name = "seat22"
        Me.seat22.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat22.Size = New System.Drawing.Size(30, 40)
        Me.seat22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat22.TabIndex = 56
        Me.seat22.TabStop = False
        Me.seat22.Visible = False
        '
        'seat37
        '
        Me.seat37.BackColor = System.Drawing.SystemColors.Control
        Me.seat37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat37.Location = New System.Drawing.Point(30, 25)
        Me.seat37.Margin = New System.Windows.Forms.Padding(0)
        Me.seat37.Name = "seat37"
        Me.seat37.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat37.Size = New System.Drawing.Size(30, 40)
        Me.seat37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat37.TabIndex = 57
        Me.seat37.TabStop = False
        Me.seat37.Visible = False
        '
        'seat27
        '
        Me.seat27.BackColor = System.Drawing.SystemColors.Control
        Me.seat27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat27.Location = New System.Drawing.Point(30, 25)
        Me.seat27.Margin = New System.Windows.Forms.Padding(0)
        Me.seat27.Name = "seat27"
        Me.seat27.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat27.Size = New System.Drawing.Size(30, 40)
        Me.seat27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat27.TabIndex = 58
        Me.seat27.TabStop = False
        Me.seat27.Visible = False
        '
        'seat16
        '
        Me.seat16.BackColor = System.Drawing.SystemColors.Control
        Me.seat16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat16.Location = New System.Drawing.Point(30, 25)
        Me.seat16.Margin = New System.Windows.Forms.Padding(0)
        Me.seat16.Name = "seat16"
        Me.seat16.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat16.Size = New System.Drawing.Size(30, 40)
        Me.seat16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat16.TabIndex = 31
        Me.seat16.TabStop = False
        Me.seat16.Visible = False
        '
        'seat15
        '
        Me.seat15.BackColor = System.Drawing.SystemColors.Control
        Me.seat15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat15.Location = New System.Drawing.Point(30, 25)
        Me.seat15.Margin = New System.Windows.Forms.Padding(0)
        Me.seat15.Name = "seat15"
        Me.seat15.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat15.Size = New System.Drawing.Size(30, 40)
        Me.seat15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat15.TabIndex = 30
        Me.seat15.TabStop = False
        Me.seat15.Visible = False
        '
        'seat14
        '
        Me.seat14.BackColor = System.Drawing.SystemColors.Control
        Me.seat14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat14.Location = New System.Drawing.Point(30, 25)
        Me.seat14.Margin = New System.Windows.Forms.Padding(0)
        Me.seat14.Name = "seat14"
        Me.seat14.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat14.Size = New System.Drawing.Size(30, 40)
        Me.seat14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat14.TabIndex = 29
        Me.seat14.TabStop = False
        Me.seat14.Visible = False
        '
        'seat19
        '
        Me.seat19.BackColor = System.Drawing.SystemColors.Control
        Me.seat19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat19.Location = New System.Drawing.Point(30, 25)
        Me.seat19.Margin = New System.Windows.Forms.Padding(0)
        Me.seat19.Name = "seat19"
        Me.seat19.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat19.Size = New System.Drawing.Size(30, 40)
        Me.seat19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat19.TabIndex = 28
        Me.seat19.TabStop = False
        Me.seat19.Visible = False
        '
        'seat13
        '
        Me.seat13.BackColor = System.Drawing.SystemColors.Control
        Me.seat13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat13.Location = New System.Drawing.Point(30, 25)
        Me.seat13.Margin = New System.Windows.Forms.Padding(0)
        Me.seat13.Name = "seat13"
        Me.seat13.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat13.Size = New System.Drawing.Size(30, 40)
        Me.seat13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat13.TabIndex = 27
        Me.seat13.TabStop = False
        Me.seat13.Visible = False
        '
        'seat18
        '
        Me.seat18.BackColor = System.Drawing.SystemColors.Control
        Me.seat18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat18.Location = New System.Drawing.Point(30, 25)
        Me.seat18.Margin = New System.Windows.Forms.Padding(0)
        Me.seat18.Name = "seat18"
        Me.seat18.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat18.Size = New System.Drawing.Size(30, 40)
        Me.seat18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat18.TabIndex = 26
        Me.seat18.TabStop = False
        Me.seat18.Visible = False
        '
        'seat12
        '
        Me.seat12.BackColor = System.Drawing.SystemColors.Control
        Me.seat12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat12.Location = New System.Drawing.Point(30, 25)
        Me.seat12.Margin = New System.Windows.Forms.Padding(0)
        Me.seat12.Name = "seat12"
        Me.seat12.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat12.Size = New System.Drawing.Size(30, 40)
        Me.seat12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat12.TabIndex = 25
        Me.seat12.TabStop = False
        Me.seat12.Visible = False
        '
        'seat17
        '
        Me.seat17.BackColor = System.Drawing.SystemColors.Control
        Me.seat17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat17.Location = New System.Drawing.Point(30, 25)
        Me.seat17.Margin = New System.Windows.Forms.Padding(0)
        Me.seat17.Name = "seat17"
        Me.seat17.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat17.Size = New System.Drawing.Size(30, 40)
        Me.seat17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat17.TabIndex = 24
        Me.seat17.TabStop = False
        Me.seat17.Visible = False
        '
        'seat06
        '
        Me.seat06.BackColor = System.Drawing.SystemColors.Control
        Me.seat06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat06.Location = New System.Drawing.Point(30, 25)
        Me.seat06.Margin = New System.Windows.Forms.Padding(0)
        Me.seat06.Name = "seat06"
        Me.seat06.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat06.Size = New System.Drawing.Size(30, 40)
        Me.seat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat06.TabIndex = 11
        Me.seat06.TabStop = False
        Me.seat06.Visible = False
        '
        'seat05
        '
        Me.seat05.BackColor = System.Drawing.SystemColors.Control
        Me.seat05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat05.Location = New System.Drawing.Point(30, 25)
        Me.seat05.Margin = New System.Windows.Forms.Padding(0)
        Me.seat05.Name = "seat05"
        Me.seat05.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat05.Size = New System.Drawing.Size(30, 40)
        Me.seat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat05.TabIndex = 10
        Me.seat05.TabStop = False
        Me.seat05.Visible = False
        '
        'seat04
        '
        Me.seat04.BackColor = System.Drawing.SystemColors.Control
        Me.seat04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat04.Location = New System.Drawing.Point(30, 25)
        Me.seat04.Margin = New System.Windows.Forms.Padding(0)
        Me.seat04.Name = "seat04"
        Me.seat04.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat04.Size = New System.Drawing.Size(30, 40)
        Me.seat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat04.TabIndex = 8
        Me.seat04.TabStop = False
        Me.seat04.Visible = False
        '
        'seat09
        '
        Me.seat09.BackColor = System.Drawing.SystemColors.Control
        Me.seat09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat09.Location = New System.Drawing.Point(30, 25)
        Me.seat09.Margin = New System.Windows.Forms.Padding(0)
        Me.seat09.Name = "seat09"
        Me.seat09.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat09.Size = New System.Drawing.Size(30, 40)
        Me.seat09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat09.TabIndex = 7
        Me.seat09.TabStop = False
        Me.seat09.Visible = False
        '
        'seat03
        '
        Me.seat03.BackColor = System.Drawing.SystemColors.Control
        Me.seat03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat03.Location = New System.Drawing.Point(30, 25)
        Me.seat03.Margin = New System.Windows.Forms.Padding(0)
        Me.seat03.Name = "seat03"
        Me.seat03.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat03.Size = New System.Drawing.Size(30, 40)
        Me.seat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat03.TabIndex = 6
        Me.seat03.TabStop = False
        Me.seat03.Visible = False
        '
        'seat02
        '
        Me.seat02.BackColor = System.Drawing.SystemColors.Control
        Me.seat02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat02.Location = New System.Drawing.Point(30, 25)
        Me.seat02.Margin = New System.Windows.Forms.Padding(0)
        Me.seat02.Name = "seat02"
        Me.seat02.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat02.Size = New System.Drawing.Size(30, 40)
        Me.seat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat02.TabIndex = 4
        Me.seat02.TabStop = False
        Me.seat02.Visible = False
        '
        'seat07
        '
        Me.seat07.BackColor = System.Drawing.SystemColors.Control
        Me.seat07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat07.Location = New System.Drawing.Point(30, 25)
        Me.seat07.Margin = New System.Windows.Forms.Padding(0)
        Me.seat07.Name = "seat07"
        Me.seat07.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat07.Size = New System.Drawing.Size(30, 40)
        Me.seat07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat07.TabIndex = 12
        Me.seat07.TabStop = False
        Me.seat07.Visible = False
        '
        'seat01
        '
        Me.seat01.BackColor = System.Drawing.SystemColors.Control
        Me.seat01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat01.Location = New System.Drawing.Point(30, 25)
        Me.seat01.Margin = New System.Windows.Forms.Padding(0)
        Me.seat01.Name = "seat01"
        Me.seat01.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat01.Size = New System.Drawing.Size(30, 40)
        Me.seat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat01.TabIndex = 3
        Me.seat01.TabStop = False
        Me.seat01.Visible = False
        '
        'seat31
        '
        Me.seat31.BackColor = System.Drawing.SystemColors.Control
        Me.seat31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat31.Location = New System.Drawing.Point(30, 25)
        Me.seat31.Margin = New System.Windows.Forms.Padding(0)
        Me.seat31.Name = "seat31"
        Me.seat31.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat31.Size = New System.Drawing.Size(30, 40)
        Me.seat31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat31.TabIndex = 60
        Me.seat31.TabStop = False
        Me.seat31.Visible = False
        '
        'seat21
        '
        Me.seat21.BackColor = System.Drawing.SystemColors.Control
        Me.seat21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat21.Location = New System.Drawing.Point(30, 25)
        Me.seat21.Margin = New System.Windows.Forms.Padding(0)
        Me.seat21.Name = "seat21"
        Me.seat21.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat21.Size = New System.Drawing.Size(30, 40)
        Me.seat21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat21.TabIndex = 62
        Me.seat21.TabStop = False
        Me.seat21.Visible = False
        '
        'seat11
        '
        Me.seat11.BackColor = System.Drawing.SystemColors.Control
        Me.seat11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat11.Location = New System.Drawing.Point(30, 25)
        Me.seat11.Margin = New System.Windows.Forms.Padding(0)
        Me.seat11.Name = "seat11"
        Me.seat11.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat11.Size = New System.Drawing.Size(30, 40)
        Me.seat11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat11.TabIndex = 32
        Me.seat11.TabStop = False
        Me.seat11.Visible = False
        '
        'seat00
        '
        Me.seat00.BackColor = System.Drawing.SystemColors.Control
        Me.seat00.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat00.Location = New System.Drawing.Point(30, 25)
        Me.seat00.Margin = New System.Windows.Forms.Padding(0)
        Me.seat00.Name = "seat00"
        Me.seat00.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat00.Size = New System.Drawing.Size(30, 40)
        Me.seat00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat00.TabIndex = 9
        Me.seat00.TabStop = False
        Me.seat00.Visible = False
        '
        'seat10
        '
        Me.seat10.BackColor = System.Drawing.SystemColors.Control
        Me.seat10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat10.Location = New System.Drawing.Point(30, 25)
        Me.seat10.Margin = New System.Windows.Forms.Padding(0)
        Me.seat10.Name = "seat10"
        Me.seat10.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat10.Size = New System.Drawing.Size(30, 40)
        Me.seat10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat10.TabIndex = 23
        Me.seat10.TabStop = False
        Me.seat10.Visible = False
        '
        'seat20
        '
        Me.seat20.BackColor = System.Drawing.SystemColors.Control
        Me.seat20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat20.Location = New System.Drawing.Point(30, 25)
        Me.seat20.Margin = New System.Windows.Forms.Padding(0)
        Me.seat20.Name = "seat20"
        Me.seat20.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat20.Size = New System.Drawing.Size(30, 40)
        Me.seat20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat20.TabIndex = 43
        Me.seat20.TabStop = False
        Me.seat20.Visible = False
        '
        'seat30
        '
        Me.seat30.BackColor = System.Drawing.SystemColors.Control
        Me.seat30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.seat30.Location = New System.Drawing.Point(30, 25)
        Me.seat30.Margin = New System.Windows.Forms.Padding(0)
        Me.seat30.Name = "seat30"
        Me.seat30.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.seat30.Size = New System.Drawing.Size(30, 40)
        Me.seat30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seat30.TabIndex = 59
        Me.seat30.TabStop = False
        Me.seat30.Visible = False
        '
        'PicMove
        '
        Me.PicMove.BackColor = System.Drawing.SystemColors.Window
        Me.PicMove.Image = CType(resources.GetObject("PicMove.Image"), System.Drawing.Image)
        Me.PicMove.Location = New System.Drawing.Point(5, 37)
        Me.PicMove.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicMove.Name = "PicMove"
        Me.PicMove.Size = New System.Drawing.Size(42, 60)
        Me.PicMove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicMove.TabIndex = 149
        Me.PicMove.TabStop = False
        Me.PicMove.Visible = False
        '
        'TmrExit
        '
        Me.TmrExit.Interval = 1000
        '
        'RtbT1
        '
        Me.RtbT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RtbT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RtbT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbT1.Location = New System.Drawing.Point(282, 110)
        Me.RtbT1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RtbT1.Name = "RtbT1"
        Me.RtbT1.Size = New System.Drawing.Size(1112, 71)

    End Sub

End Class
