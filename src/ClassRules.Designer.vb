Partial Class ClassRules
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassRules))
        Me.NudPoints = New System.Windows.Forms.NumericUpDown()
        Me.PicExitGreen = New System.Windows.Forms.PictureBox()
        Me.PicExitYellow = New System.Windows.Forms.PictureBox()
        Me.PicExitRed = New System.Windows.Forms.PictureBox()
        Me.PicCellGreen = New System.Windows.Forms.PictureBox()
        Me.PicCellYellow = New System.Windows.Forms.PictureBox()
        Me.PicCellRed = New System.Windows.Forms.PictureBox()
        Me.PicFoodYellow = New System.Windows.Forms.PictureBox()
        Me.PicFoodGreen = New System.Windows.Forms.PictureBox()
        Me.PicFoodRed = New System.Windows.Forms.PictureBox()
        Me.PicTalkingG = New System.Windows.Forms.PictureBox()
        Me.PicTalking1 = New System.Windows.Forms.PictureBox()
        Me.PicTalkingRed = New System.Windows.Forms.PictureBox()
        Me.PicTalkingOk = New System.Windows.Forms.PictureBox()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.RtbRule = New System.Windows.Forms.RichTextBox()
        Me.LblPoints = New System.Windows.Forms.Label()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicCleanUp = New System.Windows.Forms.PictureBox()
        Me.PicOther = New System.Windows.Forms.PictureBox()
        Me.PicGoldStar = New System.Windows.Forms.PictureBox()
        Me.PicTask = New System.Windows.Forms.PictureBox()
        Me.PicPrepared = New System.Windows.Forms.PictureBox()
        Me.NudMinutes = New System.Windows.Forms.NumericUpDown()
        Me.NudTrigger = New System.Windows.Forms.NumericUpDown()
        Me.TxtConsequence1 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence2 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence3 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence4 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence5 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence6 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence7 = New System.Windows.Forms.TextBox()
        Me.TxtConsequence8 = New System.Windows.Forms.TextBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.RbNever = New System.Windows.Forms.RadioButton()
        Me.RbWhenAllowed = New System.Windows.Forms.RadioButton()
        Me.RbAlways = New System.Windows.Forms.RadioButton()
        Me.CbAutoBan = New System.Windows.Forms.CheckBox()
        Me.LblShowBorders = New System.Windows.Forms.Label()
        Me.CbApplyAll = New System.Windows.Forms.CheckBox()
        Me.LblPromptInternventions = New System.Windows.Forms.Label()
        Me.LblCustom = New System.Windows.Forms.Label()
        Me.BtnExport = New System.Windows.Forms.Button()
        Me.RtbExport = New System.Windows.Forms.RichTextBox()
        Me.PicCellBreak = New System.Windows.Forms.PictureBox()
        Me.PicFoodBreak = New System.Windows.Forms.PictureBox()
        Me.PicTalkBreak = New System.Windows.Forms.PictureBox()
        Me.PicExitBreak = New System.Windows.Forms.PictureBox()
        Me.PicSelected = New System.Windows.Forms.PictureBox()
        Me.CbPrompt = New System.Windows.Forms.CheckBox()
        Me.PicExitRestrictions = New System.Windows.Forms.PictureBox()
        Me.LblDoNotLeave = New System.Windows.Forms.Label()
        Me.TxtCustom2 = New System.Windows.Forms.TextBox()
        Me.LblBreakIcons = New System.Windows.Forms.Label()
        Me.PicTardy = New System.Windows.Forms.PictureBox()
        Me.TxtCustom4 = New System.Windows.Forms.TextBox()
        Me.TxtCustom1 = New System.Windows.Forms.TextBox()
        Me.TxtCustom0 = New System.Windows.Forms.TextBox()
        Me.TxtCustom3 = New System.Windows.Forms.TextBox()
        Me.CbTeachable = New System.Windows.Forms.CheckBox()
        Me.CbAddPoint = New System.Windows.Forms.CheckBox()
        Me.TxtTitle = New System.Windows.Forms.TextBox()
        Me.LblDescription = New System.Windows.Forms.Label()
        Me.PanCell = New System.Windows.Forms.Panel()
        Me.PanFood = New System.Windows.Forms.Panel()
        Me.PanTalk = New System.Windows.Forms.Panel()
        Me.PanPrepClean = New System.Windows.Forms.Panel()
        Me.PanOther = New System.Windows.Forms.Panel()
        Me.PanGoldStar = New System.Windows.Forms.Panel()
        Me.PanBreak = New System.Windows.Forms.Panel()
        Me.CbPrepClean = New System.Windows.Forms.CheckBox()
        Me.PanExitRestrictions = New System.Windows.Forms.Panel()
        Me.PanExit = New System.Windows.Forms.Panel()
        Me.PanCustom = New System.Windows.Forms.Panel()
        Me.PanBorders = New System.Windows.Forms.Panel()
        Me.PanOptions = New System.Windows.Forms.Panel()
        Me.NudAdd = New System.Windows.Forms.NumericUpDown()
        Me.PanExport = New System.Windows.Forms.Panel()
        Me.PanDescription = New System.Windows.Forms.Panel()
        CType(Me.NudPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExitGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExitYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExitRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCellGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCellYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCellRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFoodYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFoodGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFoodRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalkingG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalking1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalkingRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalkingOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCleanUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoldStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrepared, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTrigger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCellBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFoodBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalkBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExitBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExitRestrictions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTardy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanCell.SuspendLayout()
        Me.PanFood.SuspendLayout()
        Me.PanTalk.SuspendLayout()
        Me.PanPrepClean.SuspendLayout()
        Me.PanOther.SuspendLayout()
        Me.PanGoldStar.SuspendLayout()
        Me.PanBreak.SuspendLayout()
        Me.PanExitRestrictions.SuspendLayout()
        Me.PanExit.SuspendLayout()
        Me.PanCustom.SuspendLayout()
        Me.PanBorders.SuspendLayout()
        Me.PanOptions.SuspendLayout()
        CType(Me.NudAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanExport.SuspendLayout()
        Me.PanDescription.SuspendLayout()
        Me.SuspendLayout()
        '
        'NudPoints
        '
        Me.NudPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudPoints.Location = New System.Drawing.Point(269, 186)
        Me.NudPoints.Margin = New System.Windows.Forms.Padding(4)
        Me.NudPoints.Name = "NudPoints"
        Me.NudPoints.Size = New System.Drawing.Size(66, 30)
        Me.NudPoints.TabIndex = 0
        Me.NudPoints.TabStop = False
        Me.NudPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudPoints.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PicExitGreen
        '
        Me.PicExitGreen.Image = My.Resources.Resources.ExitGreen
        Me.PicExitGreen.Location = New System.Drawing.Point(114, 5)
        Me.PicExitGreen.Margin = New System.Windows.Forms.Padding(4)
        Me.PicExitGreen.Name = "PicExitGreen"
        Me.PicExitGreen.Size = New System.Drawing.Size(50, 50)
        Me.PicExitGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExitGreen.TabIndex = 153
        Me.PicExitGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicExitGreen, "Bathroom OK")
        '
        'PicExitYellow
        '
        Me.PicExitYellow.Image = My.Resources.Resources.ExitYellow
        Me.PicExitYellow.Location = New System.Drawing.Point(56, 5)
        Me.PicExitYellow.Margin = New System.Windows.Forms.Padding(4)
        Me.PicExitYellow.Name = "PicExitYellow"
        Me.PicExitYellow.Size = New System.Drawing.Size(50, 50)
        Me.PicExitYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExitYellow.TabIndex = 153
        Me.PicExitYellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicExitYellow, "Responsible Use")
        '
        'PicExitRed
        '
        Me.PicExitRed.Image = My.Resources.Resources.ExitRed
        Me.PicExitRed.Location = New System.Drawing.Point(4, 5)
        Me.PicExitRed.Margin = New System.Windows.Forms.Padding(4)
        Me.PicExitRed.Name = "PicExitRed"
        Me.PicExitRed.Size = New System.Drawing.Size(50, 50)
        Me.PicExitRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExitRed.TabIndex = 153
        Me.PicExitRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicExitRed, "Emergency only")
        '
        'PicCellGreen
        '
        Me.PicCellGreen.BackColor = System.Drawing.SystemColors.Window
        Me.PicCellGreen.Image = CType(resources.GetObject("PicCellGreen.Image"), System.Drawing.Image)
        Me.PicCellGreen.Location = New System.Drawing.Point(115, 4)
        Me.PicCellGreen.Margin = New System.Windows.Forms.Padding(5)
        Me.PicCellGreen.Name = "PicCellGreen"
        Me.PicCellGreen.Size = New System.Drawing.Size(50, 50)
        Me.PicCellGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCellGreen.TabIndex = 145
        Me.PicCellGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCellGreen, "Cell Phones OK")
        '
        'PicCellYellow
        '
        Me.PicCellYellow.BackColor = System.Drawing.SystemColors.Window
        Me.PicCellYellow.Image = CType(resources.GetObject("PicCellYellow.Image"), System.Drawing.Image)
        Me.PicCellYellow.Location = New System.Drawing.Point(60, 4)
        Me.PicCellYellow.Margin = New System.Windows.Forms.Padding(5)
        Me.PicCellYellow.Name = "PicCellYellow"
        Me.PicCellYellow.Size = New System.Drawing.Size(50, 50)
        Me.PicCellYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCellYellow.TabIndex = 145
        Me.PicCellYellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCellYellow, "Responsible Cell Use")
        '
        'PicCellRed
        '
        Me.PicCellRed.BackColor = System.Drawing.SystemColors.Window
        Me.PicCellRed.Image = CType(resources.GetObject("PicCellRed.Image"), System.Drawing.Image)
        Me.PicCellRed.Location = New System.Drawing.Point(5, 4)
        Me.PicCellRed.Margin = New System.Windows.Forms.Padding(5)
        Me.PicCellRed.Name = "PicCellRed"
        Me.PicCellRed.Size = New System.Drawing.Size(50, 50)
        Me.PicCellRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCellRed.TabIndex = 145
        Me.PicCellRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCellRed, "No Cell Phones")
        '
        'PicFoodYellow
        '
        Me.PicFoodYellow.Image = CType(resources.GetObject("PicFoodYellow.Image"), System.Drawing.Image)
        Me.PicFoodYellow.Location = New System.Drawing.Point(60, 4)
        Me.PicFoodYellow.Margin = New System.Windows.Forms.Padding(4)
        Me.PicFoodYellow.Name = "PicFoodYellow"
        Me.PicFoodYellow.Size = New System.Drawing.Size(50, 50)
        Me.PicFoodYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFoodYellow.TabIndex = 149
        Me.PicFoodYellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFoodYellow, "Responsible" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Food/Drink")
        '
        'PicFoodGreen
        '
        Me.PicFoodGreen.Image = CType(resources.GetObject("PicFoodGreen.Image"), System.Drawing.Image)
        Me.PicFoodGreen.Location = New System.Drawing.Point(115, 4)
        Me.PicFoodGreen.Margin = New System.Windows.Forms.Padding(4)
        Me.PicFoodGreen.Name = "PicFoodGreen"
        Me.PicFoodGreen.Size = New System.Drawing.Size(50, 50)
        Me.PicFoodGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFoodGreen.TabIndex = 149
        Me.PicFoodGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFoodGreen, "Food/Drink OK")
        '
        'PicFoodRed
        '
        Me.PicFoodRed.Image = My.Resources.Resources.FoodRed
        Me.PicFoodRed.Location = New System.Drawing.Point(5, 4)
        Me.PicFoodRed.Margin = New System.Windows.Forms.Padding(4)
        Me.PicFoodRed.Name = "PicFoodRed"
        Me.PicFoodRed.Size = New System.Drawing.Size(50, 50)
        Me.PicFoodRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFoodRed.TabIndex = 149
        Me.PicFoodRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFoodRed, "No Food/Drink")
        '
        'PicTalkingG
        '
        Me.PicTalkingG.Image = CType(resources.GetObject("PicTalkingG.Image"), System.Drawing.Image)
        Me.PicTalkingG.Location = New System.Drawing.Point(115, 0)
        Me.PicTalkingG.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalkingG.Name = "PicTalkingG"
        Me.PicTalkingG.Size = New System.Drawing.Size(50, 50)
        Me.PicTalkingG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalkingG.TabIndex = 146
        Me.PicTalkingG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTalkingG, "Group work")
        '
        'PicTalking1
        '
        Me.PicTalking1.Image = CType(resources.GetObject("PicTalking1.Image"), System.Drawing.Image)
        Me.PicTalking1.Location = New System.Drawing.Point(60, 0)
        Me.PicTalking1.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalking1.Name = "PicTalking1"
        Me.PicTalking1.Size = New System.Drawing.Size(50, 50)
        Me.PicTalking1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalking1.TabIndex = 146
        Me.PicTalking1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTalking1, "One at a time")
        '
        'PicTalkingRed
        '
        Me.PicTalkingRed.Image = CType(resources.GetObject("PicTalkingRed.Image"), System.Drawing.Image)
        Me.PicTalkingRed.Location = New System.Drawing.Point(5, 1)
        Me.PicTalkingRed.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalkingRed.Name = "PicTalkingRed"
        Me.PicTalkingRed.Size = New System.Drawing.Size(50, 50)
        Me.PicTalkingRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalkingRed.TabIndex = 146
        Me.PicTalkingRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTalkingRed, "No Talking")
        '
        'PicTalkingOk
        '
        Me.PicTalkingOk.Image = CType(resources.GetObject("PicTalkingOk.Image"), System.Drawing.Image)
        Me.PicTalkingOk.Location = New System.Drawing.Point(170, 0)
        Me.PicTalkingOk.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalkingOk.Name = "PicTalkingOk"
        Me.PicTalkingOk.Size = New System.Drawing.Size(50, 50)
        Me.PicTalkingOk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalkingOk.TabIndex = 146
        Me.PicTalkingOk.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTalkingOk, "Talking OK")
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(6, 6)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(162, 29)
        Me.LblTitle.TabIndex = 160
        Me.LblTitle.Text = "Class Norms"
        '
        'RtbRule
        '
        Me.RtbRule.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbRule.Location = New System.Drawing.Point(345, 42)
        Me.RtbRule.Margin = New System.Windows.Forms.Padding(4)
        Me.RtbRule.MaxLength = 150
        Me.RtbRule.Name = "RtbRule"
        Me.RtbRule.Size = New System.Drawing.Size(630, 170)
        Me.RtbRule.TabIndex = 1
        Me.RtbRule.Text = ""
        '
        'LblPoints
        '
        Me.LblPoints.AutoSize = True
        Me.LblPoints.BackColor = System.Drawing.SystemColors.Info
        Me.LblPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoints.Location = New System.Drawing.Point(182, 181)
        Me.LblPoints.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPoints.Name = "LblPoints"
        Me.LblPoints.Size = New System.Drawing.Size(66, 25)
        Me.LblPoints.TabIndex = 160
        Me.LblPoints.Text = "Points"
        '
        'BtnOk
        '
        Me.BtnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Location = New System.Drawing.Point(22, 12)
        Me.BtnOk.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(109, 36)
        Me.BtnOk.TabIndex = 22
        Me.BtnOk.Text = "Ok"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'PicCleanUp
        '
        Me.PicCleanUp.BackColor = System.Drawing.SystemColors.Window
        Me.PicCleanUp.Image = My.Resources.Resources.BackPack
        Me.PicCleanUp.Location = New System.Drawing.Point(59, 5)
        Me.PicCleanUp.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCleanUp.Name = "PicCleanUp"
        Me.PicCleanUp.Size = New System.Drawing.Size(50, 50)
        Me.PicCleanUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCleanUp.TabIndex = 154
        Me.PicCleanUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCleanUp, "Clean Up")
        '
        'PicOther
        '
        Me.PicOther.Image = My.Resources.Resources.other
        Me.PicOther.Location = New System.Drawing.Point(16, 4)
        Me.PicOther.Margin = New System.Windows.Forms.Padding(4)
        Me.PicOther.Name = "PicOther"
        Me.PicOther.Size = New System.Drawing.Size(160, 50)
        Me.PicOther.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOther.TabIndex = 152
        Me.PicOther.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicOther, "Other")
        '
        'PicGoldStar
        '
        Me.PicGoldStar.Image = CType(resources.GetObject("PicGoldStar.Image"), System.Drawing.Image)
        Me.PicGoldStar.Location = New System.Drawing.Point(119, 1)
        Me.PicGoldStar.Margin = New System.Windows.Forms.Padding(4)
        Me.PicGoldStar.Name = "PicGoldStar"
        Me.PicGoldStar.Size = New System.Drawing.Size(50, 50)
        Me.PicGoldStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGoldStar.TabIndex = 151
        Me.PicGoldStar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoldStar, "Gold Stars")
        '
        'PicTask
        '
        Me.PicTask.Image = CType(resources.GetObject("PicTask.Image"), System.Drawing.Image)
        Me.PicTask.Location = New System.Drawing.Point(455, 88)
        Me.PicTask.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTask.Name = "PicTask"
        Me.PicTask.Size = New System.Drawing.Size(62, 62)
        Me.PicTask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTask.TabIndex = 147
        Me.PicTask.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTask, "On Task")
        Me.PicTask.Visible = False
        '
        'PicPrepared
        '
        Me.PicPrepared.BackColor = System.Drawing.SystemColors.Window
        Me.PicPrepared.Image = CType(resources.GetObject("PicPrepared.Image"), System.Drawing.Image)
        Me.PicPrepared.Location = New System.Drawing.Point(4, 5)
        Me.PicPrepared.Margin = New System.Windows.Forms.Padding(4)
        Me.PicPrepared.Name = "PicPrepared"
        Me.PicPrepared.Size = New System.Drawing.Size(50, 50)
        Me.PicPrepared.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPrepared.TabIndex = 150
        Me.PicPrepared.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrepared, "Prepared for Class")
        '
        'NudMinutes
        '
        Me.NudMinutes.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NudMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudMinutes.Location = New System.Drawing.Point(259, 16)
        Me.NudMinutes.Margin = New System.Windows.Forms.Padding(4)
        Me.NudMinutes.Name = "NudMinutes"
        Me.NudMinutes.Size = New System.Drawing.Size(66, 30)
        Me.NudMinutes.TabIndex = 16
        Me.NudMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NudMinutes, "0 = not used")
        Me.NudMinutes.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NudTrigger
        '
        Me.NudTrigger.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NudTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudTrigger.Location = New System.Drawing.Point(383, 357)
        Me.NudTrigger.Margin = New System.Windows.Forms.Padding(4)
        Me.NudTrigger.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NudTrigger.Name = "NudTrigger"
        Me.NudTrigger.Size = New System.Drawing.Size(64, 30)
        Me.NudTrigger.TabIndex = 15
        Me.NudTrigger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NudTrigger, "0 = never prompt")
        Me.NudTrigger.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'TxtConsequence1
        '
        Me.TxtConsequence1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence1.Location = New System.Drawing.Point(4, 34)
        Me.TxtConsequence1.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence1.MaxLength = 50
        Me.TxtConsequence1.Name = "TxtConsequence1"
        Me.TxtConsequence1.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence1.TabIndex = 7
        '
        'TxtConsequence2
        '
        Me.TxtConsequence2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence2.Location = New System.Drawing.Point(4, 74)
        Me.TxtConsequence2.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence2.MaxLength = 50
        Me.TxtConsequence2.Name = "TxtConsequence2"
        Me.TxtConsequence2.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence2.TabIndex = 8
        '
        'TxtConsequence3
        '
        Me.TxtConsequence3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence3.Location = New System.Drawing.Point(4, 114)
        Me.TxtConsequence3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence3.MaxLength = 50
        Me.TxtConsequence3.Name = "TxtConsequence3"
        Me.TxtConsequence3.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence3.TabIndex = 9
        '
        'TxtConsequence4
        '
        Me.TxtConsequence4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence4.Location = New System.Drawing.Point(4, 154)
        Me.TxtConsequence4.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence4.MaxLength = 50
        Me.TxtConsequence4.Name = "TxtConsequence4"
        Me.TxtConsequence4.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence4.TabIndex = 10
        '
        'TxtConsequence5
        '
        Me.TxtConsequence5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence5.Location = New System.Drawing.Point(4, 194)
        Me.TxtConsequence5.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence5.MaxLength = 50
        Me.TxtConsequence5.Name = "TxtConsequence5"
        Me.TxtConsequence5.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence5.TabIndex = 11
        '
        'TxtConsequence6
        '
        Me.TxtConsequence6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence6.Location = New System.Drawing.Point(4, 234)
        Me.TxtConsequence6.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence6.MaxLength = 50
        Me.TxtConsequence6.Name = "TxtConsequence6"
        Me.TxtConsequence6.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence6.TabIndex = 12
        '
        'TxtConsequence7
        '
        Me.TxtConsequence7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence7.Location = New System.Drawing.Point(4, 274)
        Me.TxtConsequence7.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence7.MaxLength = 50
        Me.TxtConsequence7.Name = "TxtConsequence7"
        Me.TxtConsequence7.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence7.TabIndex = 13
        '
        'TxtConsequence8
        '
        Me.TxtConsequence8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtConsequence8.Location = New System.Drawing.Point(4, 314)
        Me.TxtConsequence8.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtConsequence8.MaxLength = 50
        Me.TxtConsequence8.Name = "TxtConsequence8"
        Me.TxtConsequence8.Size = New System.Drawing.Size(465, 34)
        Me.TxtConsequence8.TabIndex = 14
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(22, 53)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(109, 36)
        Me.BtnCancel.TabIndex = 23
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'RbNever
        '
        Me.RbNever.AutoSize = True
        Me.RbNever.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbNever.Location = New System.Drawing.Point(305, 50)
        Me.RbNever.Margin = New System.Windows.Forms.Padding(4)
        Me.RbNever.Name = "RbNever"
        Me.RbNever.Size = New System.Drawing.Size(85, 29)
        Me.RbNever.TabIndex = 18
        Me.RbNever.TabStop = True
        Me.RbNever.Text = "Never"
        Me.RbNever.UseVisualStyleBackColor = True
        '
        'RbWhenAllowed
        '
        Me.RbWhenAllowed.AutoSize = True
        Me.RbWhenAllowed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbWhenAllowed.Location = New System.Drawing.Point(305, 78)
        Me.RbWhenAllowed.Margin = New System.Windows.Forms.Padding(4)
        Me.RbWhenAllowed.Name = "RbWhenAllowed"
        Me.RbWhenAllowed.Size = New System.Drawing.Size(160, 29)
        Me.RbWhenAllowed.TabIndex = 19
        Me.RbWhenAllowed.TabStop = True
        Me.RbWhenAllowed.Text = "When Allowed"
        Me.RbWhenAllowed.UseVisualStyleBackColor = True
        '
        'RbAlways
        '
        Me.RbAlways.AutoSize = True
        Me.RbAlways.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbAlways.Location = New System.Drawing.Point(305, 105)
        Me.RbAlways.Margin = New System.Windows.Forms.Padding(4)
        Me.RbAlways.Name = "RbAlways"
        Me.RbAlways.Size = New System.Drawing.Size(96, 29)
        Me.RbAlways.TabIndex = 20
        Me.RbAlways.TabStop = True
        Me.RbAlways.Text = "Always"
        Me.RbAlways.UseVisualStyleBackColor = True
        '
        'CbAutoBan
        '
        Me.CbAutoBan.AutoSize = True
        Me.CbAutoBan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAutoBan.Location = New System.Drawing.Point(11, 20)
        Me.CbAutoBan.Margin = New System.Windows.Forms.Padding(4)
        Me.CbAutoBan.Name = "CbAutoBan"
        Me.CbAutoBan.Size = New System.Drawing.Size(411, 29)
        Me.CbAutoBan.TabIndex = 161
        Me.CbAutoBan.Text = "Add 1 day to ban for each cell/food violation"
        Me.CbAutoBan.UseVisualStyleBackColor = True
        '
        'LblShowBorders
        '
        Me.LblShowBorders.AutoSize = True
        Me.LblShowBorders.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblShowBorders.Location = New System.Drawing.Point(6, 53)
        Me.LblShowBorders.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblShowBorders.Name = "LblShowBorders"
        Me.LblShowBorders.Size = New System.Drawing.Size(291, 75)
        Me.LblShowBorders.TabIndex = 160
        Me.LblShowBorders.Text = "Show border colors on student " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pictures if banned for cell phone " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(red) or food (black" &
    ")"
        '
        'CbApplyAll
        '
        Me.CbApplyAll.AutoSize = True
        Me.CbApplyAll.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CbApplyAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbApplyAll.Location = New System.Drawing.Point(4, 268)
        Me.CbApplyAll.Margin = New System.Windows.Forms.Padding(4)
        Me.CbApplyAll.Name = "CbApplyAll"
        Me.CbApplyAll.Size = New System.Drawing.Size(124, 54)
        Me.CbApplyAll.TabIndex = 21
        Me.CbApplyAll.Text = "Apply to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "all classes"
        Me.CbApplyAll.UseVisualStyleBackColor = True
        '
        'LblPromptInternventions
        '
        Me.LblPromptInternventions.AutoSize = True
        Me.LblPromptInternventions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPromptInternventions.Location = New System.Drawing.Point(7, 349)
        Me.LblPromptInternventions.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPromptInternventions.Name = "LblPromptInternventions"
        Me.LblPromptInternventions.Size = New System.Drawing.Size(358, 50)
        Me.LblPromptInternventions.TabIndex = 160
        Me.LblPromptInternventions.Text = "Prompt for interventions.  Incidents/day: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          (0 = not used)"
        '
        'LblCustom
        '
        Me.LblCustom.AutoSize = True
        Me.LblCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCustom.Location = New System.Drawing.Point(118, 4)
        Me.LblCustom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblCustom.Name = "LblCustom"
        Me.LblCustom.Size = New System.Drawing.Size(237, 29)
        Me.LblCustom.TabIndex = 160
        Me.LblCustom.Text = "Custom interventions"
        '
        'BtnExport
        '
        Me.BtnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Location = New System.Drawing.Point(8, 97)
        Me.BtnExport.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(143, 95)
        Me.BtnExport.TabIndex = 173
        Me.BtnExport.TabStop = False
        Me.BtnExport.Text = "Open As " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rich Text File"
        Me.BtnExport.UseVisualStyleBackColor = True
        '
        'RtbExport
        '
        Me.RtbExport.EnableAutoDragDrop = True
        Me.RtbExport.Location = New System.Drawing.Point(661, 100)
        Me.RtbExport.Margin = New System.Windows.Forms.Padding(4)
        Me.RtbExport.Name = "RtbExport"
        Me.RtbExport.Size = New System.Drawing.Size(64, 46)
        Me.RtbExport.TabIndex = 174
        Me.RtbExport.Text = ""
        Me.RtbExport.Visible = False
        '
        'PicCellBreak
        '
        Me.PicCellBreak.BackColor = System.Drawing.SystemColors.Window
        Me.PicCellBreak.Image = CType(resources.GetObject("PicCellBreak.Image"), System.Drawing.Image)
        Me.PicCellBreak.Location = New System.Drawing.Point(172, 7)
        Me.PicCellBreak.Margin = New System.Windows.Forms.Padding(5)
        Me.PicCellBreak.Name = "PicCellBreak"
        Me.PicCellBreak.Size = New System.Drawing.Size(50, 50)
        Me.PicCellBreak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCellBreak.TabIndex = 145
        Me.PicCellBreak.TabStop = False
        '
        'PicFoodBreak
        '
        Me.PicFoodBreak.Image = CType(resources.GetObject("PicFoodBreak.Image"), System.Drawing.Image)
        Me.PicFoodBreak.Location = New System.Drawing.Point(227, 6)
        Me.PicFoodBreak.Margin = New System.Windows.Forms.Padding(4)
        Me.PicFoodBreak.Name = "PicFoodBreak"
        Me.PicFoodBreak.Size = New System.Drawing.Size(50, 50)
        Me.PicFoodBreak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFoodBreak.TabIndex = 149
        Me.PicFoodBreak.TabStop = False
        '
        'PicTalkBreak
        '
        Me.PicTalkBreak.Image = CType(resources.GetObject("PicTalkBreak.Image"), System.Drawing.Image)
        Me.PicTalkBreak.Location = New System.Drawing.Point(282, 6)
        Me.PicTalkBreak.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalkBreak.Name = "PicTalkBreak"
        Me.PicTalkBreak.Size = New System.Drawing.Size(50, 50)
        Me.PicTalkBreak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalkBreak.TabIndex = 146
        Me.PicTalkBreak.TabStop = False
        '
        'PicExitBreak
        '
        Me.PicExitBreak.Image = My.Resources.Resources.ExitGreen
        Me.PicExitBreak.Location = New System.Drawing.Point(117, 6)
        Me.PicExitBreak.Margin = New System.Windows.Forms.Padding(4)
        Me.PicExitBreak.Name = "PicExitBreak"
        Me.PicExitBreak.Size = New System.Drawing.Size(50, 50)
        Me.PicExitBreak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExitBreak.TabIndex = 153
        Me.PicExitBreak.TabStop = False
        '
        'PicSelected
        '
        Me.PicSelected.Location = New System.Drawing.Point(170, 6)
        Me.PicSelected.Margin = New System.Windows.Forms.Padding(4)
        Me.PicSelected.Name = "PicSelected"
        Me.PicSelected.Size = New System.Drawing.Size(170, 170)
        Me.PicSelected.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSelected.TabIndex = 163
        Me.PicSelected.TabStop = False
        '
        'CbPrompt
        '
        Me.CbPrompt.AutoSize = True
        Me.CbPrompt.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CbPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbPrompt.Location = New System.Drawing.Point(1, 54)
        Me.CbPrompt.Margin = New System.Windows.Forms.Padding(4)
        Me.CbPrompt.Name = "CbPrompt"
        Me.CbPrompt.Size = New System.Drawing.Size(309, 29)
        Me.CbPrompt.TabIndex = 17
        Me.CbPrompt.Text = "Prompt for additional info on exit"
        Me.CbPrompt.UseVisualStyleBackColor = False
        '
        'PicExitRestrictions
        '
        Me.PicExitRestrictions.Image = My.Resources.Resources.ExitRed
        Me.PicExitRestrictions.Location = New System.Drawing.Point(0, 0)
        Me.PicExitRestrictions.Margin = New System.Windows.Forms.Padding(4)
        Me.PicExitRestrictions.Name = "PicExitRestrictions"
        Me.PicExitRestrictions.Size = New System.Drawing.Size(50, 50)
        Me.PicExitRestrictions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicExitRestrictions.TabIndex = 153
        Me.PicExitRestrictions.TabStop = False
        '
        'LblDoNotLeave
        '
        Me.LblDoNotLeave.AutoSize = True
        Me.LblDoNotLeave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoNotLeave.Location = New System.Drawing.Point(55, 0)
        Me.LblDoNotLeave.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDoNotLeave.Name = "LblDoNotLeave"
        Me.LblDoNotLeave.Size = New System.Drawing.Size(206, 50)
        Me.LblDoNotLeave.TabIndex = 160
        Me.LblDoNotLeave.Text = "Exit restrictions during " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "first and last minutes:"
        '
        'TxtCustom2
        '
        Me.TxtCustom2.BackColor = System.Drawing.Color.White
        Me.TxtCustom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom2.Location = New System.Drawing.Point(4, 138)
        Me.TxtCustom2.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom2.MaxLength = 40
        Me.TxtCustom2.Name = "TxtCustom2"
        Me.TxtCustom2.Size = New System.Drawing.Size(335, 34)
        Me.TxtCustom2.TabIndex = 4
        Me.TxtCustom2.Text = "Repect for learning"
        '
        'LblBreakIcons
        '
        Me.LblBreakIcons.AutoSize = True
        Me.LblBreakIcons.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBreakIcons.Location = New System.Drawing.Point(4, 2)
        Me.LblBreakIcons.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblBreakIcons.Name = "LblBreakIcons"
        Me.LblBreakIcons.Size = New System.Drawing.Size(82, 58)
        Me.LblBreakIcons.TabIndex = 160
        Me.LblBreakIcons.Text = "Break " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "icons"
        '
        'PicTardy
        '
        Me.PicTardy.Image = My.Resources.Resources.TardyBell
        Me.PicTardy.Location = New System.Drawing.Point(60, 2)
        Me.PicTardy.Name = "PicTardy"
        Me.PicTardy.Size = New System.Drawing.Size(55, 50)
        Me.PicTardy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTardy.TabIndex = 161
        Me.PicTardy.TabStop = False
        '
        'TxtCustom4
        '
        Me.TxtCustom4.BackColor = System.Drawing.Color.White
        Me.TxtCustom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom4.Location = New System.Drawing.Point(4, 218)
        Me.TxtCustom4.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom4.MaxLength = 40
        Me.TxtCustom4.Name = "TxtCustom4"
        Me.TxtCustom4.Size = New System.Drawing.Size(335, 34)
        Me.TxtCustom4.TabIndex = 6
        '
        'TxtCustom1
        '
        Me.TxtCustom1.BackColor = System.Drawing.Color.White
        Me.TxtCustom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom1.Location = New System.Drawing.Point(4, 98)
        Me.TxtCustom1.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom1.MaxLength = 40
        Me.TxtCustom1.Name = "TxtCustom1"
        Me.TxtCustom1.Size = New System.Drawing.Size(335, 34)
        Me.TxtCustom1.TabIndex = 3
        Me.TxtCustom1.Text = "Respect for property"
        '
        'TxtCustom0
        '
        Me.TxtCustom0.BackColor = System.Drawing.Color.White
        Me.TxtCustom0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom0.Location = New System.Drawing.Point(4, 58)
        Me.TxtCustom0.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom0.MaxLength = 40
        Me.TxtCustom0.Name = "TxtCustom0"
        Me.TxtCustom0.Size = New System.Drawing.Size(335, 34)
        Me.TxtCustom0.TabIndex = 2
        Me.TxtCustom0.Text = "Respect for others"
        '
        'TxtCustom3
        '
        Me.TxtCustom3.BackColor = System.Drawing.Color.White
        Me.TxtCustom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustom3.Location = New System.Drawing.Point(4, 178)
        Me.TxtCustom3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCustom3.MaxLength = 40
        Me.TxtCustom3.Name = "TxtCustom3"
        Me.TxtCustom3.Size = New System.Drawing.Size(335, 34)
        Me.TxtCustom3.TabIndex = 5
        Me.TxtCustom3.Text = "Be Safe"
        '
        'CbTeachable
        '
        Me.CbTeachable.AutoSize = True
        Me.CbTeachable.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CbTeachable.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbTeachable.Location = New System.Drawing.Point(4, 4)
        Me.CbTeachable.Margin = New System.Windows.Forms.Padding(4)
        Me.CbTeachable.Name = "CbTeachable"
        Me.CbTeachable.Size = New System.Drawing.Size(141, 79)
        Me.CbTeachable.TabIndex = 181
        Me.CbTeachable.Text = "Display " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "teachable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "moment box"
        Me.CbTeachable.UseVisualStyleBackColor = True
        '
        'CbAddPoint
        '
        Me.CbAddPoint.AutoSize = True
        Me.CbAddPoint.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CbAddPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAddPoint.ForeColor = System.Drawing.Color.Purple
        Me.CbAddPoint.Location = New System.Drawing.Point(4, 97)
        Me.CbAddPoint.Margin = New System.Windows.Forms.Padding(4)
        Me.CbAddPoint.Name = "CbAddPoint"
        Me.CbAddPoint.Size = New System.Drawing.Size(161, 154)
        Me.CbAddPoint.TabIndex = 181
        Me.CbAddPoint.Text = "Add" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "points per day " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to all who had " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "no behaviors " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "track" &
    "ed on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "previous day."
        Me.CbAddPoint.UseVisualStyleBackColor = True
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Location = New System.Drawing.Point(145, 0)
        Me.TxtTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.ReadOnly = True
        Me.TxtTitle.Size = New System.Drawing.Size(488, 34)
        Me.TxtTitle.TabIndex = 183
        Me.TxtTitle.TabStop = False
        '
        'LblDescription
        '
        Me.LblDescription.AutoSize = True
        Me.LblDescription.BackColor = System.Drawing.SystemColors.Info
        Me.LblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescription.Location = New System.Drawing.Point(3, 4)
        Me.LblDescription.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDescription.Name = "LblDescription"
        Me.LblDescription.Size = New System.Drawing.Size(141, 29)
        Me.LblDescription.TabIndex = 182
        Me.LblDescription.Text = "Description:"
        '
        'PanCell
        '
        Me.PanCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.PanCell.Controls.Add(Me.PicCellGreen)
        Me.PanCell.Controls.Add(Me.PicCellRed)
        Me.PanCell.Controls.Add(Me.PicCellYellow)
        Me.PanCell.Location = New System.Drawing.Point(-1, 98)
        Me.PanCell.Name = "PanCell"
        Me.PanCell.Size = New System.Drawing.Size(161, 55)
        Me.PanCell.TabIndex = 185
        '
        'PanFood
        '
        Me.PanFood.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanFood.Controls.Add(Me.PicFoodYellow)
        Me.PanFood.Controls.Add(Me.PicFoodRed)
        Me.PanFood.Controls.Add(Me.PicFoodGreen)
        Me.PanFood.Location = New System.Drawing.Point(-1, 153)
        Me.PanFood.Name = "PanFood"
        Me.PanFood.Size = New System.Drawing.Size(161, 55)
        Me.PanFood.TabIndex = 185
        '
        'PanTalk
        '
        Me.PanTalk.BackColor = System.Drawing.Color.SkyBlue
        Me.PanTalk.Controls.Add(Me.PicTalkingG)
        Me.PanTalk.Controls.Add(Me.PicTalkingRed)
        Me.PanTalk.Controls.Add(Me.PicTalking1)
        Me.PanTalk.Controls.Add(Me.PicTalkingOk)
        Me.PanTalk.Location = New System.Drawing.Point(-1, 218)
        Me.PanTalk.Name = "PanTalk"
        Me.PanTalk.Size = New System.Drawing.Size(229, 55)
        Me.PanTalk.TabIndex = 185
        '
        'PanPrepClean
        '
        Me.PanPrepClean.BackColor = System.Drawing.Color.Purple
        Me.PanPrepClean.Controls.Add(Me.PicCleanUp)
        Me.PanPrepClean.Controls.Add(Me.PicPrepared)
        Me.PanPrepClean.Location = New System.Drawing.Point(234, 219)
        Me.PanPrepClean.Name = "PanPrepClean"
        Me.PanPrepClean.Size = New System.Drawing.Size(109, 55)
        Me.PanPrepClean.TabIndex = 185
        '
        'PanOther
        '
        Me.PanOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanOther.Controls.Add(Me.PanGoldStar)
        Me.PanOther.Controls.Add(Me.TxtCustom4)
        Me.PanOther.Controls.Add(Me.PicOther)
        Me.PanOther.Controls.Add(Me.TxtCustom1)
        Me.PanOther.Controls.Add(Me.TxtCustom0)
        Me.PanOther.Controls.Add(Me.TxtCustom2)
        Me.PanOther.Controls.Add(Me.TxtCustom3)
        Me.PanOther.Location = New System.Drawing.Point(-1, 281)
        Me.PanOther.Name = "PanOther"
        Me.PanOther.Size = New System.Drawing.Size(344, 251)
        Me.PanOther.TabIndex = 185
        '
        'PanGoldStar
        '
        Me.PanGoldStar.BackColor = System.Drawing.SystemColors.Info
        Me.PanGoldStar.Controls.Add(Me.PicTardy)
        Me.PanGoldStar.Controls.Add(Me.PicGoldStar)
        Me.PanGoldStar.Location = New System.Drawing.Point(172, 0)
        Me.PanGoldStar.Name = "PanGoldStar"
        Me.PanGoldStar.Size = New System.Drawing.Size(172, 55)
        Me.PanGoldStar.TabIndex = 185
        '
        'PanBreak
        '
        Me.PanBreak.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanBreak.Controls.Add(Me.CbPrepClean)
        Me.PanBreak.Controls.Add(Me.PicCellBreak)
        Me.PanBreak.Controls.Add(Me.LblBreakIcons)
        Me.PanBreak.Controls.Add(Me.PicExitBreak)
        Me.PanBreak.Controls.Add(Me.PicFoodBreak)
        Me.PanBreak.Controls.Add(Me.PicTalkBreak)
        Me.PanBreak.Location = New System.Drawing.Point(-1, 542)
        Me.PanBreak.Name = "PanBreak"
        Me.PanBreak.Size = New System.Drawing.Size(344, 96)
        Me.PanBreak.TabIndex = 185
        '
        'CbPrepClean
        '
        Me.CbPrepClean.AutoSize = True
        Me.CbPrepClean.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbPrepClean.Location = New System.Drawing.Point(10, 63)
        Me.CbPrepClean.Name = "CbPrepClean"
        Me.CbPrepClean.Size = New System.Drawing.Size(316, 29)
        Me.CbPrepClean.TabIndex = 162
        Me.CbPrepClean.Text = "Use these for Prep/Cleanup time"
        Me.CbPrepClean.UseVisualStyleBackColor = True
        '
        'PanExitRestrictions
        '
        Me.PanExitRestrictions.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanExitRestrictions.Controls.Add(Me.NudMinutes)
        Me.PanExitRestrictions.Controls.Add(Me.LblDoNotLeave)
        Me.PanExitRestrictions.Controls.Add(Me.CbPrompt)
        Me.PanExitRestrictions.Controls.Add(Me.PicExitRestrictions)
        Me.PanExitRestrictions.Location = New System.Drawing.Point(4, 645)
        Me.PanExitRestrictions.Name = "PanExitRestrictions"
        Me.PanExitRestrictions.Size = New System.Drawing.Size(344, 95)
        Me.PanExitRestrictions.TabIndex = 185
        '
        'PanExit
        '
        Me.PanExit.BackColor = System.Drawing.Color.MistyRose
        Me.PanExit.Controls.Add(Me.PicExitGreen)
        Me.PanExit.Controls.Add(Me.PicExitRed)
        Me.PanExit.Controls.Add(Me.PicExitYellow)
        Me.PanExit.Location = New System.Drawing.Point(-1, 38)
        Me.PanExit.Name = "PanExit"
        Me.PanExit.Size = New System.Drawing.Size(161, 55)
        Me.PanExit.TabIndex = 185
        '
        'PanCustom
        '
        Me.PanCustom.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanCustom.Controls.Add(Me.NudTrigger)
        Me.PanCustom.Controls.Add(Me.LblCustom)
        Me.PanCustom.Controls.Add(Me.LblPromptInternventions)
        Me.PanCustom.Controls.Add(Me.TxtConsequence8)
        Me.PanCustom.Controls.Add(Me.TxtConsequence4)
        Me.PanCustom.Controls.Add(Me.TxtConsequence1)
        Me.PanCustom.Controls.Add(Me.TxtConsequence7)
        Me.PanCustom.Controls.Add(Me.TxtConsequence5)
        Me.PanCustom.Controls.Add(Me.TxtConsequence3)
        Me.PanCustom.Controls.Add(Me.TxtConsequence2)
        Me.PanCustom.Controls.Add(Me.TxtConsequence6)
        Me.PanCustom.Location = New System.Drawing.Point(349, 212)
        Me.PanCustom.Name = "PanCustom"
        Me.PanCustom.Size = New System.Drawing.Size(468, 400)
        Me.PanCustom.TabIndex = 186
        '
        'PanBorders
        '
        Me.PanBorders.BackColor = System.Drawing.SystemColors.Info
        Me.PanBorders.Controls.Add(Me.CbAutoBan)
        Me.PanBorders.Controls.Add(Me.RbAlways)
        Me.PanBorders.Controls.Add(Me.LblShowBorders)
        Me.PanBorders.Controls.Add(Me.RbWhenAllowed)
        Me.PanBorders.Controls.Add(Me.RbNever)
        Me.PanBorders.Location = New System.Drawing.Point(349, 612)
        Me.PanBorders.Name = "PanBorders"
        Me.PanBorders.Size = New System.Drawing.Size(465, 146)
        Me.PanBorders.TabIndex = 187
        '
        'PanOptions
        '
        Me.PanOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanOptions.Controls.Add(Me.NudAdd)
        Me.PanOptions.Controls.Add(Me.CbTeachable)
        Me.PanOptions.Controls.Add(Me.CbApplyAll)
        Me.PanOptions.Controls.Add(Me.CbAddPoint)
        Me.PanOptions.Location = New System.Drawing.Point(825, 212)
        Me.PanOptions.Name = "PanOptions"
        Me.PanOptions.Size = New System.Drawing.Size(160, 333)
        Me.PanOptions.TabIndex = 188
        '
        'NudAdd
        '
        Me.NudAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudAdd.ForeColor = System.Drawing.Color.Purple
        Me.NudAdd.Location = New System.Drawing.Point(75, 97)
        Me.NudAdd.Name = "NudAdd"
        Me.NudAdd.Size = New System.Drawing.Size(75, 30)
        Me.NudAdd.TabIndex = 182
        Me.NudAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanExport
        '
        Me.PanExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanExport.Controls.Add(Me.BtnExport)
        Me.PanExport.Controls.Add(Me.BtnOk)
        Me.PanExport.Controls.Add(Me.BtnCancel)
        Me.PanExport.Location = New System.Drawing.Point(821, 551)
        Me.PanExport.Name = "PanExport"
        Me.PanExport.Size = New System.Drawing.Size(163, 207)
        Me.PanExport.TabIndex = 188
        '
        'PanDescription
        '
        Me.PanDescription.BackColor = System.Drawing.SystemColors.Info
        Me.PanDescription.Controls.Add(Me.TxtTitle)
        Me.PanDescription.Controls.Add(Me.LblDescription)
        Me.PanDescription.Location = New System.Drawing.Point(337, 2)
        Me.PanDescription.Name = "PanDescription"
        Me.PanDescription.Size = New System.Drawing.Size(642, 37)
        Me.PanDescription.TabIndex = 189
        '
        'ClassRules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(988, 784)
        Me.Controls.Add(Me.PanDescription)
        Me.Controls.Add(Me.PanExport)
        Me.Controls.Add(Me.PanOptions)
        Me.Controls.Add(Me.PanBorders)
        Me.Controls.Add(Me.PanCustom)
        Me.Controls.Add(Me.PanOther)
        Me.Controls.Add(Me.PanExitRestrictions)
        Me.Controls.Add(Me.PanBreak)
        Me.Controls.Add(Me.PanPrepClean)
        Me.Controls.Add(Me.PanTalk)
        Me.Controls.Add(Me.PanFood)
        Me.Controls.Add(Me.PanExit)
        Me.Controls.Add(Me.PanCell)
        Me.Controls.Add(Me.PicSelected)
        Me.Controls.Add(Me.RtbRule)
        Me.Controls.Add(Me.NudPoints)
        Me.Controls.Add(Me.LblPoints)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.RtbExport)
        Me.Controls.Add(Me.PicTask)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ClassRules"
        Me.Text = "Co-Created Norms"
        CType(Me.NudPoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExitGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExitYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExitRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCellGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCellYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCellRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFoodYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFoodGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFoodRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalkingG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalking1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalkingRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalkingOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCleanUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoldStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrepared, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTrigger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCellBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFoodBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalkBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExitBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExitRestrictions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTardy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanCell.ResumeLayout(False)
        Me.PanFood.ResumeLayout(False)
        Me.PanTalk.ResumeLayout(False)
        Me.PanPrepClean.ResumeLayout(False)
        Me.PanOther.ResumeLayout(False)
        Me.PanOther.PerformLayout()
        Me.PanGoldStar.ResumeLayout(False)
        Me.PanBreak.ResumeLayout(False)
        Me.PanBreak.PerformLayout()
        Me.PanExitRestrictions.ResumeLayout(False)
        Me.PanExitRestrictions.PerformLayout()
        Me.PanExit.ResumeLayout(False)
        Me.PanCustom.ResumeLayout(False)
        Me.PanCustom.PerformLayout()
        Me.PanBorders.ResumeLayout(False)
        Me.PanBorders.PerformLayout()
        Me.PanOptions.ResumeLayout(False)
        Me.PanOptions.PerformLayout()
        CType(Me.NudAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanExport.ResumeLayout(False)
        Me.PanDescription.ResumeLayout(False)
        Me.PanDescription.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
