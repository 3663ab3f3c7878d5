Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'lblName11
        '
        Me.lblName11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName11.Location = New System.Drawing.Point(0, 70)
        Me.lblName11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName11.Name = "lblName11"
        Me.lblName11.Size = New System.Drawing.Size(45, 17)
        Me.lblName11.TabIndex = 41
        Me.lblName11.Text = "Name"
        Me.lblName11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName11.Visible = False
        '
        'lblName10
        '
        Me.lblName10.AutoSize = True
        Me.lblName10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName10.Location = New System.Drawing.Point(0, 70)
        Me.lblName10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(45, 17)
        Me.lblName10.TabIndex = 33
        Me.lblName10.Text = "Name"
        Me.lblName10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName10.Visible = False
        '
        'lblName39
        '
        Me.lblName39.AutoSize = True
        Me.lblName39.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName39.Location = New System.Drawing.Point(0, 70)
        Me.lblName39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName39.Name = "lblName39"
        Me.lblName39.Size = New System.Drawing.Size(45, 17)
        Me.lblName39.TabIndex = 82
        Me.lblName39.Text = "Name"
        Me.lblName39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName39.Visible = False
        '
        'lblName38
        '
        Me.lblName38.AutoSize = True
        Me.lblName38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName38.Location = New System.Drawing.Point(0, 70)
        Me.lblName38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName38.Name = "lblName38"
        Me.lblName38.Size = New System.Drawing.Size(45, 17)
        Me.lblName38.TabIndex = 65
        Me.lblName38.Text = "Name"
        Me.lblName38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName38.Visible = False
        '
        'lblName29
        '
        Me.lblName29.AutoSize = True
        Me.lblName29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName29.Location = New System.Drawing.Point(0, 70)
        Me.lblName29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName29.Name = "lblName29"
        Me.lblName29.Size = New System.Drawing.Size(45, 17)
        Me.lblName29.TabIndex = 66
        Me.lblName29.Text = "Name"
        Me.lblName29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName29.Visible = False
        '
        'lblName28
        '
        Me.lblName28.AutoSize = True
        Me.lblName28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName28.Location = New System.Drawing.Point(0, 70)
        Me.lblName28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName28.Name = "lblName28"
        Me.lblName28.Size = New System.Drawing.Size(45, 17)
        Me.lblName28.TabIndex = 67
        Me.lblName28.Text = "Name"
        Me.lblName28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName28.Visible = False
        '
        'lblName37
        '
        Me.lblName37.AutoSize = True
        Me.lblName37.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName37.Location = New System.Drawing.Point(0, 70)
        Me.lblName37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName37.Name = "lblName37"
        Me.lblName37.Size = New System.Drawing.Size(45, 17)
        Me.lblName37.TabIndex = 68
        Me.lblName37.Text = "Name"
        Me.lblName37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName37.Visible = False
        '
        'lblName27
        '
        Me.lblName27.AutoSize = True
        Me.lblName27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName27.Location = New System.Drawing.Point(0, 70)
        Me.lblName27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName27.Name = "lblName27"
        Me.lblName27.Size = New System.Drawing.Size(45, 17)
        Me.lblName27.TabIndex = 69
        Me.lblName27.Text = "Name"
        Me.lblName27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName27.Visible = False
        '
        'lblName36
        '
        Me.lblName36.AutoSize = True
        Me.lblName36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName36.Location = New System.Drawing.Point(0, 70)
        Me.lblName36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName36.Name = "lblName36"
        Me.lblName36.Size = New System.Drawing.Size(45, 17)
        Me.lblName36.TabIndex = 70
        Me.lblName36.Text = "Name"
        Me.lblName36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName36.Visible = False
        '
        'lblName26
        '
        Me.lblName26.AutoSize = True
        Me.lblName26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName26.Location = New System.Drawing.Point(0, 70)
        Me.lblName26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName26.Name = "lblName26"
        Me.lblName26.Size = New System.Drawing.Size(45, 17)
        Me.lblName26.TabIndex = 71
        Me.lblName26.Text = "Name"
        Me.lblName26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName26.Visible = False
        '
        'lblName35
        '
        Me.lblName35.AutoSize = True
        Me.lblName35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName35.Location = New System.Drawing.Point(0, 70)
        Me.lblName35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName35.Name = "lblName35"
        Me.lblName35.Size = New System.Drawing.Size(45, 17)
        Me.lblName35.TabIndex = 73
        Me.lblName35.Text = "Name"
        Me.lblName35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName35.Visible = False
        '
        'lblName25
        '
        Me.lblName25.AutoSize = True
        Me.lblName25.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName25.Location = New System.Drawing.Point(0, 70)
        Me.lblName25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName25.Name = "lblName25"
        Me.lblName25.Size = New System.Drawing.Size(45, 17)
        Me.lblName25.TabIndex = 81
        Me.lblName25.Text = "Name"
        Me.lblName25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName25.Visible = False
        '
        'lblName34
        '
        Me.lblName34.AutoSize = True
        Me.lblName34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName34.Location = New System.Drawing.Point(0, 70)
        Me.lblName34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName34.Name = "lblName34"
        Me.lblName34.Size = New System.Drawing.Size(45, 17)
        Me.lblName34.TabIndex = 74
        Me.lblName34.Text = "Name"
        Me.lblName34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName34.Visible = False
        '
        'lblName24
        '
        Me.lblName24.AutoSize = True
        Me.lblName24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName24.Location = New System.Drawing.Point(0, 70)
        Me.lblName24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName24.Name = "lblName24"
        Me.lblName24.Size = New System.Drawing.Size(45, 17)
        Me.lblName24.TabIndex = 75
        Me.lblName24.Text = "Name"
        Me.lblName24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName24.Visible = False
        '
        'lblName33
        '
        Me.lblName33.AutoSize = True
        Me.lblName33.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName33.Location = New System.Drawing.Point(0, 70)
        Me.lblName33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName33.Name = "lblName33"
        Me.lblName33.Size = New System.Drawing.Size(45, 17)
        Me.lblName33.TabIndex = 76
        Me.lblName33.Text = "Name"
        Me.lblName33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName33.Visible = False
        '
        'lblName23
        '
        Me.lblName23.AutoSize = True
        Me.lblName23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName23.Location = New System.Drawing.Point(0, 70)
        Me.lblName23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName23.Name = "lblName23"
        Me.lblName23.Size = New System.Drawing.Size(45, 17)
        Me.lblName23.TabIndex = 77
        Me.lblName23.Text = "Name"
        Me.lblName23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName23.Visible = False
        '
        'lblName32
        '
        Me.lblName32.AutoSize = True
        Me.lblName32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName32.Location = New System.Drawing.Point(0, 70)
        Me.lblName32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName32.Name = "lblName32"
        Me.lblName32.Size = New System.Drawing.Size(45, 17)
        Me.lblName32.TabIndex = 78
        Me.lblName32.Text = "Name"
        Me.lblName32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName32.Visible = False
        '
        'lblName22
        '
        Me.lblName22.AutoSize = True
        Me.lblName22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName22.Location = New System.Drawing.Point(0, 70)
        Me.lblName22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName22.Name = "lblName22"
        Me.lblName22.Size = New System.Drawing.Size(45, 17)
        Me.lblName22.TabIndex = 79
        Me.lblName22.Text = "Name"
        Me.lblName22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName22.Visible = False
        '
        'lblName31
        '
        Me.lblName31.AutoSize = True
        Me.lblName31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName31.Location = New System.Drawing.Point(0, 70)
        Me.lblName31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName31.Name = "lblName31"
        Me.lblName31.Size = New System.Drawing.Size(45, 17)
        Me.lblName31.TabIndex = 80
        Me.lblName31.Text = "Name"
        Me.lblName31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName31.Visible = False
        '
        'lblName21
        '
        Me.lblName21.AutoSize = True
        Me.lblName21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName21.Location = New System.Drawing.Point(0, 70)
        Me.lblName21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName21.Name = "lblName21"
        Me.lblName21.Size = New System.Drawing.Size(45, 17)
        Me.lblName21.TabIndex = 64
        Me.lblName21.Text = "Name"
        Me.lblName21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName21.Visible = False
        '
        'lblName30
        '
        Me.lblName30.AutoSize = True
        Me.lblName30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName30.Location = New System.Drawing.Point(0, 70)
        Me.lblName30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName30.Name = "lblName30"
        Me.lblName30.Size = New System.Drawing.Size(45, 17)
        Me.lblName30.TabIndex = 72
        Me.lblName30.Text = "Name"
        Me.lblName30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName30.Visible = False
        '
        'lblName20
        '
        Me.lblName20.AutoSize = True
        Me.lblName20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName20.Location = New System.Drawing.Point(0, 70)
        Me.lblName20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName20.Name = "lblName20"
        Me.lblName20.Size = New System.Drawing.Size(45, 17)
        Me.lblName20.TabIndex = 63
        Me.lblName20.Text = "Name"
        Me.lblName20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName20.Visible = False
        '
        'lblPart00
        '
        Me.lblPart00.AutoSize = True
        Me.lblPart00.BackColor = System.Drawing.Color.White
        Me.lblPart00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart00.Location = New System.Drawing.Point(0, 0)
        Me.lblPart00.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart00.Name = "lblPart00"
        Me.lblPart00.Size = New System.Drawing.Size(24, 17)
        Me.lblPart00.TabIndex = 83
        Me.lblPart00.Text = "99"
        Me.lblPart00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart00, "Left + /Right -")
        Me.lblPart00.Visible = False
        '
        'lblPart02
        '
        Me.lblPart02.AutoSize = True
        Me.lblPart02.BackColor = System.Drawing.Color.White
        Me.lblPart02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart02.Location = New System.Drawing.Point(0, 0)
        Me.lblPart02.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart02.Name = "lblPart02"
        Me.lblPart02.Size = New System.Drawing.Size(24, 17)
        Me.lblPart02.TabIndex = 83
        Me.lblPart02.Text = "99"
        Me.lblPart02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart02, "Left + /Right -")
        Me.lblPart02.Visible = False
        '
        'lblPart03
        '
        Me.lblPart03.AutoSize = True
        Me.lblPart03.BackColor = System.Drawing.Color.White
        Me.lblPart03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart03.Location = New System.Drawing.Point(0, 0)
        Me.lblPart03.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart03.Name = "lblPart03"
        Me.lblPart03.Size = New System.Drawing.Size(24, 17)
        Me.lblPart03.TabIndex = 83
        Me.lblPart03.Text = "99"
        Me.lblPart03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart03, "Left + /Right -")
        Me.lblPart03.Visible = False
        '
        'lblPart04
        '
        Me.lblPart04.AutoSize = True
        Me.lblPart04.BackColor = System.Drawing.Color.White
        Me.lblPart04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart04.Location = New System.Drawing.Point(0, 0)
        Me.lblPart04.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart04.Name = "lblPart04"
        Me.lblPart04.Size = New System.Drawing.Size(24, 17)
        Me.lblPart04.TabIndex = 83
        Me.lblPart04.Text = "99"
        Me.lblPart04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart04, "Left + /Right -")
        Me.lblPart04.Visible = False
        '
        'lblPart05
        '
        Me.lblPart05.AutoSize = True
        Me.lblPart05.BackColor = System.Drawing.Color.White
        Me.lblPart05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart05.Location = New System.Drawing.Point(0, 0)
        Me.lblPart05.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart05.Name = "lblPart05"
        Me.lblPart05.Size = New System.Drawing.Size(24, 17)
        Me.lblPart05.TabIndex = 83
        Me.lblPart05.Text = "99"
        Me.lblPart05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart05, "Left + /Right -")
        Me.lblPart05.Visible = False
        '
        'lblPart06
        '
        Me.lblPart06.AutoSize = True
        Me.lblPart06.BackColor = System.Drawing.Color.White
        Me.lblPart06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart06.Location = New System.Drawing.Point(0, 0)
        Me.lblPart06.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart06.Name = "lblPart06"
        Me.lblPart06.Size = New System.Drawing.Size(24, 17)
        Me.lblPart06.TabIndex = 83
        Me.lblPart06.Text = "99"
        Me.lblPart06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart06, "Left + /Right -")
        Me.lblPart06.Visible = False
        '
        'lblPart07
        '
        Me.lblPart07.AutoSize = True
        Me.lblPart07.BackColor = System.Drawing.Color.White
        Me.lblPart07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart07.Location = New System.Drawing.Point(0, 0)
        Me.lblPart07.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart07.Name = "lblPart07"
        Me.lblPart07.Size = New System.Drawing.Size(24, 17)
        Me.lblPart07.TabIndex = 83
        Me.lblPart07.Text = "99"
        Me.lblPart07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart07, "Left + /Right -")
        Me.lblPart07.Visible = False
        '
        'lblPart09
        '
        Me.lblPart09.AutoSize = True
        Me.lblPart09.BackColor = System.Drawing.Color.White
        Me.lblPart09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart09.Location = New System.Drawing.Point(0, 0)
        Me.lblPart09.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart09.Name = "lblPart09"
        Me.lblPart09.Size = New System.Drawing.Size(24, 17)
        Me.lblPart09.TabIndex = 83
        Me.lblPart09.Text = "99"
        Me.lblPart09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart09, "Left + /Right -")
        Me.lblPart09.Visible = False
        '
        'lblPart10
        '
        Me.lblPart10.AutoSize = True
        Me.lblPart10.BackColor = System.Drawing.Color.White
        Me.lblPart10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart10.Location = New System.Drawing.Point(0, 0)
        Me.lblPart10.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart10.Name = "lblPart10"
        Me.lblPart10.Size = New System.Drawing.Size(24, 17)
        Me.lblPart10.TabIndex = 83
        Me.lblPart10.Text = "99"
        Me.lblPart10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart10, "Left + /Right -")
        Me.lblPart10.Visible = False
        '
        'lblPart11
        '
        Me.lblPart11.AutoSize = True
        Me.lblPart11.BackColor = System.Drawing.Color.White
        Me.lblPart11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart11.Location = New System.Drawing.Point(0, 0)
        Me.lblPart11.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart11.Name = "lblPart11"
        Me.lblPart11.Size = New System.Drawing.Size(24, 17)
        Me.lblPart11.TabIndex = 83
        Me.lblPart11.Text = "99"
        Me.lblPart11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart11, "Left + /Right -")
        Me.lblPart11.Visible = False
        '
        'lblPart12
        '
        Me.lblPart12.AutoSize = True
        Me.lblPart12.BackColor = System.Drawing.Color.White
        Me.lblPart12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart12.Location = New System.Drawing.Point(0, 0)
        Me.lblPart12.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart12.Name = "lblPart12"
        Me.lblPart12.Size = New System.Drawing.Size(24, 17)
        Me.lblPart12.TabIndex = 83
        Me.lblPart12.Text = "99"
        Me.lblPart12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart12, "Left + /Right -")
        Me.lblPart12.Visible = False
        '
        'lblPart13
        '
        Me.lblPart13.AutoSize = True
        Me.lblPart13.BackColor = System.Drawing.Color.White
        Me.lblPart13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart13.Location = New System.Drawing.Point(0, 0)
        Me.lblPart13.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart13.Name = "lblPart13"
        Me.lblPart13.Size = New System.Drawing.Size(24, 17)
        Me.lblPart13.TabIndex = 83
        Me.lblPart13.Text = "99"
        Me.lblPart13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart13, "Left + /Right -")
        Me.lblPart13.Visible = False
        '
        'lblPart14
        '
        Me.lblPart14.AutoSize = True
        Me.lblPart14.BackColor = System.Drawing.Color.White
        Me.lblPart14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart14.Location = New System.Drawing.Point(0, 0)
        Me.lblPart14.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart14.Name = "lblPart14"
        Me.lblPart14.Size = New System.Drawing.Size(24, 17)
        Me.lblPart14.TabIndex = 83
        Me.lblPart14.Text = "99"
        Me.lblPart14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart14, "Left + /Right -")
        Me.lblPart14.Visible = False
        '
        'lblPart15
        '
        Me.lblPart15.AutoSize = True
        Me.lblPart15.BackColor = System.Drawing.Color.White
        Me.lblPart15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart15.Location = New System.Drawing.Point(0, 0)
        Me.lblPart15.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart15.Name = "lblPart15"
        Me.lblPart15.Size = New System.Drawing.Size(24, 17)
        Me.lblPart15.TabIndex = 83
        Me.lblPart15.Text = "99"
        Me.lblPart15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart15, "Left + /Right -")
        Me.lblPart15.Visible = False
        '
        'lblPart16
        '
        Me.lblPart16.AutoSize = True
        Me.lblPart16.BackColor = System.Drawing.Color.White
        Me.lblPart16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart16.Location = New System.Drawing.Point(0, 0)
        Me.lblPart16.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart16.Name = "lblPart16"
        Me.lblPart16.Size = New System.Drawing.Size(24, 17)
        Me.lblPart16.TabIndex = 83
        Me.lblPart16.Text = "99"
        Me.lblPart16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart16, "Left + /Right -")
        Me.lblPart16.Visible = False
        '
        'lblPart17
        '
        Me.lblPart17.AutoSize = True
        Me.lblPart17.BackColor = System.Drawing.Color.White
        Me.lblPart17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart17.Location = New System.Drawing.Point(0, 0)
        Me.lblPart17.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart17.Name = "lblPart17"
        Me.lblPart17.Size = New System.Drawing.Size(24, 17)
        Me.lblPart17.TabIndex = 83
        Me.lblPart17.Text = "99"
        Me.lblPart17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart17, "Left + /Right -")
        Me.lblPart17.Visible = False
        '
        'lblPart18
        '
        Me.lblPart18.AutoSize = True
        Me.lblPart18.BackColor = System.Drawing.Color.White
        Me.lblPart18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart18.Location = New System.Drawing.Point(0, 0)
        Me.lblPart18.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart18.Name = "lblPart18"
        Me.lblPart18.Size = New System.Drawing.Size(24, 17)
        Me.lblPart18.TabIndex = 83
        Me.lblPart18.Text = "99"
        Me.lblPart18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart18, "Left + /Right -")
        Me.lblPart18.Visible = False
        '
        'lblPart19
        '
        Me.lblPart19.AutoSize = True
        Me.lblPart19.BackColor = System.Drawing.Color.White
        Me.lblPart19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart19.Location = New System.Drawing.Point(0, 0)
        Me.lblPart19.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart19.Name = "lblPart19"
        Me.lblPart19.Size = New System.Drawing.Size(24, 17)
        Me.lblPart19.TabIndex = 83
        Me.lblPart19.Text = "99"
        Me.lblPart19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart19, "Left + /Right -")
        Me.lblPart19.Visible = False
        '
        'lblPart20
        '
        Me.lblPart20.AutoSize = True
        Me.lblPart20.BackColor = System.Drawing.Color.White
        Me.lblPart20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart20.Location = New System.Drawing.Point(0, 0)
        Me.lblPart20.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart20.Name = "lblPart20"
        Me.lblPart20.Size = New System.Drawing.Size(24, 17)
        Me.lblPart20.TabIndex = 83
        Me.lblPart20.Text = "99"
        Me.lblPart20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart20, "Left + /Right -")
        Me.lblPart20.Visible = False
        '
        'lblPart21
        '
        Me.lblPart21.AutoSize = True
        Me.lblPart21.BackColor = System.Drawing.Color.White
        Me.lblPart21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart21.Location = New System.Drawing.Point(0, 0)
        Me.lblPart21.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart21.Name = "lblPart21"
        Me.lblPart21.Size = New System.Drawing.Size(24, 17)
        Me.lblPart21.TabIndex = 83
        Me.lblPart21.Text = "99"
        Me.lblPart21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart21, "Left + /Right -")
        Me.lblPart21.Visible = False
        '
        'lblPart22
        '
        Me.lblPart22.AutoSize = True
        Me.lblPart22.BackColor = System.Drawing.Color.White
        Me.lblPart22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart22.Location = New System.Drawing.Point(0, 0)
        Me.lblPart22.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart22.Name = "lblPart22"
        Me.lblPart22.Size = New System.Drawing.Size(24, 17)
        Me.lblPart22.TabIndex = 83
        Me.lblPart22.Text = "99"
        Me.lblPart22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart22, "Left + /Right -")
        Me.lblPart22.Visible = False
        '
        'lblPart23
        '
        Me.lblPart23.AutoSize = True
        Me.lblPart23.BackColor = System.Drawing.Color.White
        Me.lblPart23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart23.Location = New System.Drawing.Point(0, 0)
        Me.lblPart23.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart23.Name = "lblPart23"
        Me.lblPart23.Size = New System.Drawing.Size(24, 17)
        Me.lblPart23.TabIndex = 83
        Me.lblPart23.Text = "99"
        Me.lblPart23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart23, "Left + /Right -")
        Me.lblPart23.Visible = False
        '
        'lblPart24
        '
        Me.lblPart24.AutoSize = True
        Me.lblPart24.BackColor = System.Drawing.Color.White
        Me.lblPart24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart24.Location = New System.Drawing.Point(0, 0)
        Me.lblPart24.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart24.Name = "lblPart24"
        Me.lblPart24.Size = New System.Drawing.Size(24, 17)
        Me.lblPart24.TabIndex = 83
        Me.lblPart24.Text = "99"
        Me.lblPart24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart24, "Left + /Right -")
        Me.lblPart24.Visible = False
        '
        'lblPart25
        '
        Me.lblPart25.AutoSize = True
        Me.lblPart25.BackColor = System.Drawing.Color.White
        Me.lblPart25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart25.Location = New System.Drawing.Point(0, 0)
        Me.lblPart25.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart25.Name = "lblPart25"
        Me.lblPart25.Size = New System.Drawing.Size(24, 17)
        Me.lblPart25.TabIndex = 83
        Me.lblPart25.Text = "99"
        Me.lblPart25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart25, "Left + /Right -")
        Me.lblPart25.Visible = False
        '
        'lblPart26
        '
        Me.lblPart26.AutoSize = True
        Me.lblPart26.BackColor = System.Drawing.Color.White
        Me.lblPart26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart26.Location = New System.Drawing.Point(0, 0)
        Me.lblPart26.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart26.Name = "lblPart26"
        Me.lblPart26.Size = New System.Drawing.Size(24, 17)
        Me.lblPart26.TabIndex = 83
        Me.lblPart26.Text = "99"
        Me.lblPart26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart26, "Left + /Right -")
        Me.lblPart26.Visible = False
        '
        'lblPart27
        '
        Me.lblPart27.AutoSize = True
        Me.lblPart27.BackColor = System.Drawing.Color.White
        Me.lblPart27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart27.Location = New System.Drawing.Point(0, 0)
        Me.lblPart27.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart27.Name = "lblPart27"
        Me.lblPart27.Size = New System.Drawing.Size(24, 17)
        Me.lblPart27.TabIndex = 83
        Me.lblPart27.Text = "99"
        Me.lblPart27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart27, "Left + /Right -")
        Me.lblPart27.Visible = False
        '
        'lblPart28
        '
        Me.lblPart28.AutoSize = True
        Me.lblPart28.BackColor = System.Drawing.Color.White
        Me.lblPart28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart28.Location = New System.Drawing.Point(0, 0)
        Me.lblPart28.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart28.Name = "lblPart28"
        Me.lblPart28.Size = New System.Drawing.Size(24, 17)
        Me.lblPart28.TabIndex = 83
        Me.lblPart28.Text = "99"
        Me.lblPart28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart28, "Left + /Right -")
        Me.lblPart28.Visible = False
        '
        'lblPart29
        '
        Me.lblPart29.AutoSize = True
        Me.lblPart29.BackColor = System.Drawing.Color.White
        Me.lblPart29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart29.Location = New System.Drawing.Point(0, 0)
        Me.lblPart29.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart29.Name = "lblPart29"
        Me.lblPart29.Size = New System.Drawing.Size(24, 17)
        Me.lblPart29.TabIndex = 83
        Me.lblPart29.Text = "99"
        Me.lblPart29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart29, "Left + /Right -")
        Me.lblPart29.Visible = False
        '
        'lblPart30
        '
        Me.lblPart30.AutoSize = True
        Me.lblPart30.BackColor = System.Drawing.Color.White
        Me.lblPart30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart30.Location = New System.Drawing.Point(0, 0)
        Me.lblPart30.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart30.Name = "lblPart30"
        Me.lblPart30.Size = New System.Drawing.Size(24, 17)
        Me.lblPart30.TabIndex = 83
        Me.lblPart30.Text = "99"
        Me.lblPart30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart30, "Left + /Right -")
        Me.lblPart30.Visible = False
        '
        'lblPart31
        '
        Me.lblPart31.AutoSize = True
        Me.lblPart31.BackColor = System.Drawing.Color.White
        Me.lblPart31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart31.Location = New System.Drawing.Point(0, 0)
        Me.lblPart31.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart31.Name = "lblPart31"
        Me.lblPart31.Size = New System.Drawing.Size(24, 17)
        Me.lblPart31.TabIndex = 83
        Me.lblPart31.Text = "99"
        Me.lblPart31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart31, "Left + /Right -")
        Me.lblPart31.Visible = False
        '
        'lblPart32
        '
        Me.lblPart32.AutoSize = True
        Me.lblPart32.BackColor = System.Drawing.Color.White
        Me.lblPart32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart32.Location = New System.Drawing.Point(0, 0)
        Me.lblPart32.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart32.Name = "lblPart32"
        Me.lblPart32.Size = New System.Drawing.Size(24, 17)
        Me.lblPart32.TabIndex = 83
        Me.lblPart32.Text = "99"
        Me.lblPart32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart32, "Left + /Right -")
        Me.lblPart32.Visible = False
        '
        'lblPart33
        '
        Me.lblPart33.AutoSize = True
        Me.lblPart33.BackColor = System.Drawing.Color.White
        Me.lblPart33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart33.Location = New System.Drawing.Point(0, 0)
        Me.lblPart33.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart33.Name = "lblPart33"
        Me.lblPart33.Size = New System.Drawing.Size(24, 17)
        Me.lblPart33.TabIndex = 83
        Me.lblPart33.Text = "99"
        Me.lblPart33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart33, "Left + /Right -")
        Me.lblPart33.Visible = False
        '
        'lblPart34
        '
        Me.lblPart34.AutoSize = True
        Me.lblPart34.BackColor = System.Drawing.Color.White
        Me.lblPart34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart34.Location = New System.Drawing.Point(0, 0)
        Me.lblPart34.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart34.Name = "lblPart34"
        Me.lblPart34.Size = New System.Drawing.Size(24, 17)
        Me.lblPart34.TabIndex = 83
        Me.lblPart34.Text = "99"
        Me.lblPart34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart34, "Left + /Right -")
        Me.lblPart34.Visible = False
        '
        'lblPart35
        '
        Me.lblPart35.AutoSize = True
        Me.lblPart35.BackColor = System.Drawing.Color.White
        Me.lblPart35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart35.Location = New System.Drawing.Point(0, 0)
        Me.lblPart35.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart35.Name = "lblPart35"
        Me.lblPart35.Size = New System.Drawing.Size(24, 17)
        Me.lblPart35.TabIndex = 83
        Me.lblPart35.Text = "99"
        Me.lblPart35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart35, "Left + /Right -")
        Me.lblPart35.Visible = False
        '
        'lblPart36
        '
        Me.lblPart36.AutoSize = True
        Me.lblPart36.BackColor = System.Drawing.Color.White
        Me.lblPart36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart36.Location = New System.Drawing.Point(0, 0)
        Me.lblPart36.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart36.Name = "lblPart36"
        Me.lblPart36.Size = New System.Drawing.Size(24, 17)
        Me.lblPart36.TabIndex = 83
        Me.lblPart36.Text = "99"
        Me.lblPart36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart36, "Left + /Right -")
        Me.lblPart36.Visible = False
        '
        'lblPart37
        '
        Me.lblPart37.AutoSize = True
        Me.lblPart37.BackColor = System.Drawing.Color.White
        Me.lblPart37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart37.Location = New System.Drawing.Point(0, 0)
        Me.lblPart37.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart37.Name = "lblPart37"
        Me.lblPart37.Size = New System.Drawing.Size(24, 17)
        Me.lblPart37.TabIndex = 83
        Me.lblPart37.Text = "99"
        Me.lblPart37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart37, "Left + /Right -")
        Me.lblPart37.Visible = False
        '
        'lblPart38
        '
        Me.lblPart38.AutoSize = True
        Me.lblPart38.BackColor = System.Drawing.Color.White
        Me.lblPart38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart38.Location = New System.Drawing.Point(0, 0)
        Me.lblPart38.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart38.Name = "lblPart38"
        Me.lblPart38.Size = New System.Drawing.Size(24, 17)
        Me.lblPart38.TabIndex = 83
        Me.lblPart38.Text = "99"
        Me.lblPart38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart38, "Left + /Right -")
        Me.lblPart38.Visible = False
        '
        'lblPart39
        '
        Me.lblPart39.AutoSize = True
        Me.lblPart39.BackColor = System.Drawing.Color.White
        Me.lblPart39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPart39.Location = New System.Drawing.Point(0, 0)
        Me.lblPart39.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPart39.Name = "lblPart39"
        Me.lblPart39.Size = New System.Drawing.Size(24, 17)
        Me.lblPart39.TabIndex = 83
        Me.lblPart39.Text = "99"
        Me.lblPart39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPart39, "Left + /Right -")
        Me.lblPart39.Visible = False
        '
        'lblSelected00
        '
        Me.lblSelected00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected00.AutoSize = True
        Me.lblSelected00.BackColor = System.Drawing.Color.White
        Me.lblSelected00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected00.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected00.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected00.Name = "lblSelected00"
        Me.lblSelected00.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected00.TabIndex = 83
        Me.lblSelected00.Text = "11"
        Me.lblSelected00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected00, "Left + /Right -")
        Me.lblSelected00.Visible = False
        '
        'lblSelected01
        '
        Me.lblSelected01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected01.AutoSize = True
        Me.lblSelected01.BackColor = System.Drawing.Color.White
        Me.lblSelected01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected01.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected01.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected01.Name = "lblSelected01"
        Me.lblSelected01.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected01.TabIndex = 83
        Me.lblSelected01.Text = "11"
        Me.lblSelected01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected01, "Left + /Right -")
        Me.lblSelected01.Visible = False
        '
        'lblSelected02
        '
        Me.lblSelected02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected02.AutoSize = True
        Me.lblSelected02.BackColor = System.Drawing.Color.White
        Me.lblSelected02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected02.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected02.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected02.Name = "lblSelected02"
        Me.lblSelected02.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected02.TabIndex = 83
        Me.lblSelected02.Text = "11"
        Me.lblSelected02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected02, "Left + /Right -")
        Me.lblSelected02.Visible = False
        '
        'lblSelected03
        '
        Me.lblSelected03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected03.AutoSize = True
        Me.lblSelected03.BackColor = System.Drawing.Color.White
        Me.lblSelected03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected03.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected03.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected03.Name = "lblSelected03"
        Me.lblSelected03.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected03.TabIndex = 83
        Me.lblSelected03.Text = "11"
        Me.lblSelected03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected03, "Left + /Right -")
        Me.lblSelected03.Visible = False
        '
        'lblSelected04
        '
        Me.lblSelected04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected04.AutoSize = True
        Me.lblSelected04.BackColor = System.Drawing.Color.White
        Me.lblSelected04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected04.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected04.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected04.Name = "lblSelected04"
        Me.lblSelected04.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected04.TabIndex = 83
        Me.lblSelected04.Text = "11"
        Me.lblSelected04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected04, "Left + /Right -")
        Me.lblSelected04.Visible = False
        '
        'lblSelected05
        '
        Me.lblSelected05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected05.AutoSize = True
        Me.lblSelected05.BackColor = System.Drawing.Color.White
        Me.lblSelected05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected05.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected05.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected05.Name = "lblSelected05"
        Me.lblSelected05.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected05.TabIndex = 83
        Me.lblSelected05.Text = "11"
        Me.lblSelected05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected05, "Left + /Right -")
        Me.lblSelected05.Visible = False
        '
        'lblSelected06
        '
        Me.lblSelected06.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected06.AutoSize = True
        Me.lblSelected06.BackColor = System.Drawing.Color.White
        Me.lblSelected06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected06.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected06.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected06.Name = "lblSelected06"
        Me.lblSelected06.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected06.TabIndex = 83
        Me.lblSelected06.Text = "11"
        Me.lblSelected06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected06, "Left + /Right -")
        Me.lblSelected06.Visible = False
        '
        'lblSelected07
        '
        Me.lblSelected07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected07.AutoSize = True
        Me.lblSelected07.BackColor = System.Drawing.Color.White
        Me.lblSelected07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected07.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected07.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected07.Name = "lblSelected07"
        Me.lblSelected07.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected07.TabIndex = 83
        Me.lblSelected07.Text = "11"
        Me.lblSelected07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected07, "Left + /Right -")
        Me.lblSelected07.Visible = False
        '
        'lblSelected09
        '
        Me.lblSelected09.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected09.AutoSize = True
        Me.lblSelected09.BackColor = System.Drawing.Color.White
        Me.lblSelected09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected09.Location = New System.Drawing.Point(39, 0)
        Me.lblSelected09.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected09.Name = "lblSelected09"
        Me.lblSelected09.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected09.TabIndex = 83
        Me.lblSelected09.Text = "11"
        Me.lblSelected09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected09, "Left + /Right -")
        Me.lblSelected09.Visible = False
        '
        'lblSelected10
        '
        Me.lblSelected10.AutoSize = True
        Me.lblSelected10.BackColor = System.Drawing.Color.White
        Me.lblSelected10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected10.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected10.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected10.Name = "lblSelected10"
        Me.lblSelected10.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected10.TabIndex = 83
        Me.lblSelected10.Text = "11"
        Me.lblSelected10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected10, "Left + /Right -")
        Me.lblSelected10.Visible = False
        '
        'lblSelected11
        '
        Me.lblSelected11.AutoSize = True
        Me.lblSelected11.BackColor = System.Drawing.Color.White
        Me.lblSelected11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected11.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected11.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected11.Name = "lblSelected11"
        Me.lblSelected11.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected11.TabIndex = 83
        Me.lblSelected11.Text = "11"
        Me.lblSelected11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected11, "Left + /Right -")
        Me.lblSelected11.Visible = False
        '
        'lblSelected14
        '
        Me.lblSelected14.AutoSize = True
        Me.lblSelected14.BackColor = System.Drawing.Color.White
        Me.lblSelected14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected14.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected14.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected14.Name = "lblSelected14"
        Me.lblSelected14.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected14.TabIndex = 83
        Me.lblSelected14.Text = "11"
        Me.lblSelected14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected14, "Left + /Right -")
        Me.lblSelected14.Visible = False
        '
        'lblSelected12
        '
        Me.lblSelected12.AutoSize = True
        Me.lblSelected12.BackColor = System.Drawing.Color.White
        Me.lblSelected12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected12.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected12.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected12.Name = "lblSelected12"
        Me.lblSelected12.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected12.TabIndex = 83
        Me.lblSelected12.Text = "11"
        Me.lblSelected12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected12, "Left + /Right -")
        Me.lblSelected12.Visible = False
        '
        'lblSelected15
        '
        Me.lblSelected15.AutoSize = True
        Me.lblSelected15.BackColor = System.Drawing.Color.White
        Me.lblSelected15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected15.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected15.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected15.Name = "lblSelected15"
        Me.lblSelected15.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected15.TabIndex = 83
        Me.lblSelected15.Text = "11"
        Me.lblSelected15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected15, "Left + /Right -")
        Me.lblSelected15.Visible = False
        '
        'lblSelected13
        '
        Me.lblSelected13.AutoSize = True
        Me.lblSelected13.BackColor = System.Drawing.Color.White
        Me.lblSelected13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected13.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected13.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected13.Name = "lblSelected13"
        Me.lblSelected13.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected13.TabIndex = 83
        Me.lblSelected13.Text = "11"
        Me.lblSelected13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected13, "Left + /Right -")
        Me.lblSelected13.Visible = False
        '
        'lblSelected16
        '
        Me.lblSelected16.AutoSize = True
        Me.lblSelected16.BackColor = System.Drawing.Color.White
        Me.lblSelected16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected16.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected16.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected16.Name = "lblSelected16"
        Me.lblSelected16.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected16.TabIndex = 83
        Me.lblSelected16.Text = "11"
        Me.lblSelected16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected16, "Left + /Right -")
        Me.lblSelected16.Visible = False
        '
        'lblSelected17
        '
        Me.lblSelected17.AutoSize = True
        Me.lblSelected17.BackColor = System.Drawing.Color.White
        Me.lblSelected17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected17.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected17.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected17.Name = "lblSelected17"
        Me.lblSelected17.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected17.TabIndex = 83
        Me.lblSelected17.Text = "11"
        Me.lblSelected17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected17, "Left + /Right -")
        Me.lblSelected17.Visible = False
        '
        'lblSelected18
        '
        Me.lblSelected18.AutoSize = True
        Me.lblSelected18.BackColor = System.Drawing.Color.White
        Me.lblSelected18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected18.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected18.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected18.Name = "lblSelected18"
        Me.lblSelected18.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected18.TabIndex = 83
        Me.lblSelected18.Text = "11"
        Me.lblSelected18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected18, "Left + /Right -")
        Me.lblSelected18.Visible = False
        '
        'lblSelected19
        '
        Me.lblSelected19.AutoSize = True
        Me.lblSelected19.BackColor = System.Drawing.Color.White
        Me.lblSelected19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected19.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected19.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected19.Name = "lblSelected19"
        Me.lblSelected19.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected19.TabIndex = 83
        Me.lblSelected19.Text = "11"
        Me.lblSelected19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected19, "Left + /Right -")
        Me.lblSelected19.Visible = False
        '
        'lblSelected20
        '
        Me.lblSelected20.AutoSize = True
        Me.lblSelected20.BackColor = System.Drawing.Color.White
        Me.lblSelected20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected20.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected20.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected20.Name = "lblSelected20"
        Me.lblSelected20.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected20.TabIndex = 83
        Me.lblSelected20.Text = "11"
        Me.lblSelected20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected20, "Left + /Right -")
        Me.lblSelected20.Visible = False
        '
        'lblSelected21
        '
        Me.lblSelected21.AutoSize = True
        Me.lblSelected21.BackColor = System.Drawing.Color.White
        Me.lblSelected21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected21.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected21.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected21.Name = "lblSelected21"
        Me.lblSelected21.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected21.TabIndex = 83
        Me.lblSelected21.Text = "11"
        Me.lblSelected21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblSelected21, "Left + /Right -")
        Me.lblSelected21.Visible = False
        '
        'lblSelected24
        '
        Me.lblSelected24.AutoSize = True
        Me.lblSelected24.BackColor = System.Drawing.Color.White
        Me.lblSelected24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelected24.Location = New System.Drawing.Point(35, 0)
        Me.lblSelected24.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelected24.Name = "lblSelected24"
        Me.lblSelected24.Size = New System.Drawing.Size(24, 17)
        Me.lblSelected24.TabIndex = 83
        Me.lblSelected24.Text = "11"
        '
    End Sub

End Class
