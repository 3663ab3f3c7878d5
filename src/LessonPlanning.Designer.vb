Partial Class LessonPlanning
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LessonPlanning))
        Me.BtnSaveClose = New System.Windows.Forms.Button()
        Me.LblCourse = New System.Windows.Forms.Label()
        Me.LblLesson = New System.Windows.Forms.Label()
        Me.LblTargets = New System.Windows.Forms.Label()
        Me.LblDescriptions = New System.Windows.Forms.Label()
        Me.RtbActivity0 = New System.Windows.Forms.RichTextBox()
        Me.CmsDescriptions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RtbTarget = New System.Windows.Forms.RichTextBox()
        Me.RtbReflection = New System.Windows.Forms.RichTextBox()
        Me.LblReflection = New System.Windows.Forms.Label()
        Me.RtbActivity1 = New System.Windows.Forms.RichTextBox()
        Me.RtbActivity2 = New System.Windows.Forms.RichTextBox()
        Me.RtbActivity3 = New System.Windows.Forms.RichTextBox()
        Me.RtbActivity4 = New System.Windows.Forms.RichTextBox()
        Me.RtbActivity5 = New System.Windows.Forms.RichTextBox()
        Me.LblActivities = New System.Windows.Forms.Label()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.CmbLesson = New System.Windows.Forms.ComboBox()
        Me.LblUnit = New System.Windows.Forms.Label()
        Me.CmbUnit = New System.Windows.Forms.ComboBox()
        Me.BtnNew = New System.Windows.Forms.Button()
        Me.RtbDates = New System.Windows.Forms.RichTextBox()
        Me.LblDates = New System.Windows.Forms.Label()
        Me.LblFlashFile = New System.Windows.Forms.Label()
        Me.LblPracticeFile = New System.Windows.Forms.Label()
        Me.ofdLesson = New System.Windows.Forms.OpenFileDialog()
        Me.sfdSave = New System.Windows.Forms.SaveFileDialog()
        Me.fbdCourseFiles = New System.Windows.Forms.FolderBrowserDialog()
        Me.LblPracticeInstructions = New System.Windows.Forms.Label()
        Me.LblFlashInstructions = New System.Windows.Forms.Label()
        Me.RtbFlashInstructions = New System.Windows.Forms.RichTextBox()
        Me.RtbPracticeInstructions = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RtbActivity6 = New System.Windows.Forms.RichTextBox()
        Me.RtbActivity7 = New System.Windows.Forms.RichTextBox()
        Me.NudAct0 = New System.Windows.Forms.NumericUpDown()
        Me.NudAct1 = New System.Windows.Forms.NumericUpDown()
        Me.NudAct2 = New System.Windows.Forms.NumericUpDown()
        Me.NudAct3 = New System.Windows.Forms.NumericUpDown()
        Me.NudAct4 = New System.Windows.Forms.NumericUpDown()
        Me.NudAct5 = New System.Windows.Forms.NumericUpDown()
        Me.LblActTime = New System.Windows.Forms.Label()
        Me.NudAct6 = New System.Windows.Forms.NumericUpDown()
        Me.NudAct7 = New System.Windows.Forms.NumericUpDown()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.picBrowseWarmups = New System.Windows.Forms.PictureBox()
        Me.picBrowseFlash = New System.Windows.Forms.PictureBox()
        Me.CbActivity0 = New System.Windows.Forms.ComboBox()
        Me.CbActivity1 = New System.Windows.Forms.ComboBox()
        Me.CbActivity2 = New System.Windows.Forms.ComboBox()
        Me.CbActivity3 = New System.Windows.Forms.ComboBox()
        Me.CbActivity4 = New System.Windows.Forms.ComboBox()
        Me.CbActivity5 = New System.Windows.Forms.ComboBox()
        Me.CbActivity6 = New System.Windows.Forms.ComboBox()
        Me.CbActivity7 = New System.Windows.Forms.ComboBox()
        Me.PicTalk0 = New System.Windows.Forms.PictureBox()
        Me.PicTalk1 = New System.Windows.Forms.PictureBox()
        Me.PicTalk2 = New System.Windows.Forms.PictureBox()
        Me.PicTalk3 = New System.Windows.Forms.PictureBox()
        Me.PicTalk4 = New System.Windows.Forms.PictureBox()
        Me.PicTalk5 = New System.Windows.Forms.PictureBox()
        Me.PicTalk6 = New System.Windows.Forms.PictureBox()
        Me.PicTalk7 = New System.Windows.Forms.PictureBox()
        Me.BtnImport = New System.Windows.Forms.Button()
        Me.BtnExport = New System.Windows.Forms.Button()
        Me.TxtCourse = New System.Windows.Forms.TextBox()
        Me.PicCell0 = New System.Windows.Forms.PictureBox()
        Me.PicCell1 = New System.Windows.Forms.PictureBox()
        Me.PicCell2 = New System.Windows.Forms.PictureBox()
        Me.PicCell3 = New System.Windows.Forms.PictureBox()
        Me.PicCell4 = New System.Windows.Forms.PictureBox()
        Me.PicCell5 = New System.Windows.Forms.PictureBox()
        Me.PicCell6 = New System.Windows.Forms.PictureBox()
        Me.PicCell7 = New System.Windows.Forms.PictureBox()
        Me.CbAutoCell = New System.Windows.Forms.CheckBox()
        Me.CbAutoTalk = New System.Windows.Forms.CheckBox()
        Me.RtbFlashFile = New System.Windows.Forms.RichTextBox()
        Me.RtbPracticeFile = New System.Windows.Forms.RichTextBox()
        Me.BtnRenameDelete = New System.Windows.Forms.Button()
        Me.LblWarning = New System.Windows.Forms.Label()
        Me.PanSwitch = New System.Windows.Forms.Panel()
        Me.BtnDelete = New System.Windows.Forms.Button()
        CType(Me.NudAct0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudAct7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBrowseWarmups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBrowseFlash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTalk7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCell7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanSwitch.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnSaveClose
        '
        Me.BtnSaveClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveClose.Location = New System.Drawing.Point(769, 680)
        Me.BtnSaveClose.Margin = New System.Windows.Forms.Padding(8)
        Me.BtnSaveClose.Name = "BtnSaveClose"
        Me.BtnSaveClose.Size = New System.Drawing.Size(129, 36)
        Me.BtnSaveClose.TabIndex = 31
        Me.BtnSaveClose.Text = "Save/Close"
        Me.BtnSaveClose.UseVisualStyleBackColor = True
        '
        'LblCourse
        '
        Me.LblCourse.AutoSize = True
        Me.LblCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCourse.Location = New System.Drawing.Point(8, 9)
        Me.LblCourse.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LblCourse.Name = "LblCourse"
        Me.LblCourse.Size = New System.Drawing.Size(82, 25)
        Me.LblCourse.TabIndex = 23
        Me.LblCourse.Text = "Course"
        Me.LblCourse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLesson
        '
        Me.LblLesson.AutoSize = True
        Me.LblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLesson.Location = New System.Drawing.Point(433, 8)
        Me.LblLesson.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LblLesson.Name = "LblLesson"
        Me.LblLesson.Size = New System.Drawing.Size(82, 25)
        Me.LblLesson.TabIndex = 22
        Me.LblLesson.Text = "Lesson"
        Me.LblLesson.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTargets
        '
        Me.LblTargets.AutoSize = True
        Me.LblTargets.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTargets.Location = New System.Drawing.Point(5, 50)
        Me.LblTargets.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LblTargets.Name = "LblTargets"
        Me.LblTargets.Size = New System.Drawing.Size(348, 25)
        Me.LblTargets.TabIndex = 34
        Me.LblTargets.Text = "Learning Targets--separate with ""|"""
        Me.LblTargets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDescriptions
        '
        Me.LblDescriptions.AutoSize = True
        Me.LblDescriptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescriptions.Location = New System.Drawing.Point(859, 125)
        Me.LblDescriptions.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LblDescriptions.Name = "LblDescriptions"
        Me.LblDescriptions.Size = New System.Drawing.Size(131, 25)
        Me.LblDescriptions.TabIndex = 41
        Me.LblDescriptions.Text = "Descriptions"
        '
        'RtbActivity0
        '
        Me.RtbActivity0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity0.Location = New System.Drawing.Point(410, 160)
        Me.RtbActivity0.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity0.Name = "RtbActivity0"
        Me.RtbActivity0.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity0.TabIndex = 8
        Me.RtbActivity0.TabStop = False
        Me.RtbActivity0.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity0, "Double-Click Enlarge")
        '
        'CmsDescriptions
        '
        Me.CmsDescriptions.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CmsDescriptions.Name = "CmsDescriptions"
        Me.CmsDescriptions.Size = New System.Drawing.Size(61, 4)
        '
        'RtbTarget
        '
        Me.RtbTarget.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RtbTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbTarget.Location = New System.Drawing.Point(369, 45)
        Me.RtbTarget.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbTarget.Name = "RtbTarget"
        Me.RtbTarget.Size = New System.Drawing.Size(626, 36)
        Me.RtbTarget.TabIndex = 5
        Me.RtbTarget.Text = ""
        '
        'RtbReflection
        '
        Me.RtbReflection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbReflection.Location = New System.Drawing.Point(259, 480)
        Me.RtbReflection.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbReflection.Name = "RtbReflection"
        Me.RtbReflection.Size = New System.Drawing.Size(736, 36)
        Me.RtbReflection.TabIndex = 23
        Me.RtbReflection.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbReflection, "Right-Click Enlarge")
        '
        'LblReflection
        '
        Me.LblReflection.AutoSize = True
        Me.LblReflection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReflection.Location = New System.Drawing.Point(25, 484)
        Me.LblReflection.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LblReflection.Name = "LblReflection"
        Me.LblReflection.Size = New System.Drawing.Size(222, 25)
        Me.LblReflection.TabIndex = 42
        Me.LblReflection.Text = "Reflection--Changes?"
        Me.LblReflection.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RtbActivity1
        '
        Me.RtbActivity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity1.Location = New System.Drawing.Point(410, 200)
        Me.RtbActivity1.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity1.Name = "RtbActivity1"
        Me.RtbActivity1.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity1.TabIndex = 10
        Me.RtbActivity1.TabStop = False
        Me.RtbActivity1.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity1, "Double-Click Enlarge")
        '
        'RtbActivity2
        '
        Me.RtbActivity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity2.Location = New System.Drawing.Point(410, 240)
        Me.RtbActivity2.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity2.Name = "RtbActivity2"
        Me.RtbActivity2.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity2.TabIndex = 12
        Me.RtbActivity2.TabStop = False
        Me.RtbActivity2.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity2, "Double-Click Enlarge")
        '
        'RtbActivity3
        '
        Me.RtbActivity3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity3.Location = New System.Drawing.Point(410, 280)
        Me.RtbActivity3.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity3.Name = "RtbActivity3"
        Me.RtbActivity3.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity3.TabIndex = 14
        Me.RtbActivity3.TabStop = False
        Me.RtbActivity3.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity3, "Double-Click Enlarge")
        '
        'RtbActivity4
        '
        Me.RtbActivity4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity4.Location = New System.Drawing.Point(410, 320)
        Me.RtbActivity4.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity4.Name = "RtbActivity4"
        Me.RtbActivity4.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity4.TabIndex = 16
        Me.RtbActivity4.TabStop = False
        Me.RtbActivity4.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity4, "Double-Click Enlarge")
        '
        'RtbActivity5
        '
        Me.RtbActivity5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity5.Location = New System.Drawing.Point(410, 360)
        Me.RtbActivity5.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity5.Name = "RtbActivity5"
        Me.RtbActivity5.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity5.TabIndex = 18
        Me.RtbActivity5.TabStop = False
        Me.RtbActivity5.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity5, "Double-Click Enlarge")
        '
        'LblActivities
        '
        Me.LblActivities.AutoSize = True
        Me.LblActivities.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActivities.Location = New System.Drawing.Point(34, 129)
        Me.LblActivities.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblActivities.Name = "LblActivities"
        Me.LblActivities.Size = New System.Drawing.Size(159, 25)
        Me.LblActivities.TabIndex = 46
        Me.LblActivities.Text = "Activity Name *"
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(905, 680)
        Me.BtnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(90, 36)
        Me.BtnCancel.TabIndex = 32
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'CmbLesson
        '
        Me.CmbLesson.FormattingEnabled = True
        Me.CmbLesson.Location = New System.Drawing.Point(538, 3)
        Me.CmbLesson.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbLesson.Name = "CmbLesson"
        Me.CmbLesson.Size = New System.Drawing.Size(129, 33)
        Me.CmbLesson.Sorted = True
        Me.CmbLesson.TabIndex = 2
        '
        'LblUnit
        '
        Me.LblUnit.AutoSize = True
        Me.LblUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUnit.Location = New System.Drawing.Point(230, 9)
        Me.LblUnit.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LblUnit.Name = "LblUnit"
        Me.LblUnit.Size = New System.Drawing.Size(50, 25)
        Me.LblUnit.TabIndex = 22
        Me.LblUnit.Text = "Unit"
        Me.LblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbUnit
        '
        Me.CmbUnit.FormattingEnabled = True
        Me.CmbUnit.Location = New System.Drawing.Point(292, 3)
        Me.CmbUnit.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbUnit.Name = "CmbUnit"
        Me.CmbUnit.Size = New System.Drawing.Size(129, 33)
        Me.CmbUnit.Sorted = True
        Me.CmbUnit.TabIndex = 1
        '
        'BtnNew
        '
        Me.BtnNew.Location = New System.Drawing.Point(675, 3)
        Me.BtnNew.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(155, 37)
        Me.BtnNew.TabIndex = 4
        Me.BtnNew.TabStop = False
        Me.BtnNew.Text = "New Lesson"
        Me.BtnNew.UseVisualStyleBackColor = True
        '
        'RtbDates
        '
        Me.RtbDates.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RtbDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbDates.Location = New System.Drawing.Point(369, 85)
        Me.RtbDates.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbDates.Name = "RtbDates"
        Me.RtbDates.Size = New System.Drawing.Size(626, 36)
        Me.RtbDates.TabIndex = 6
        Me.RtbDates.Text = ""
        '
        'LblDates
        '
        Me.LblDates.AutoSize = True
        Me.LblDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDates.Location = New System.Drawing.Point(5, 89)
        Me.LblDates.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDates.Name = "LblDates"
        Me.LblDates.Size = New System.Drawing.Size(336, 25)
        Me.LblDates.TabIndex = 54
        Me.LblDates.Text = "Important Dates--separate with ""|"""
        Me.LblDates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFlashFile
        '
        Me.LblFlashFile.AutoSize = True
        Me.LblFlashFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFlashFile.Location = New System.Drawing.Point(67, 523)
        Me.LblFlashFile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblFlashFile.Name = "LblFlashFile"
        Me.LblFlashFile.Size = New System.Drawing.Size(170, 25)
        Me.LblFlashFile.TabIndex = 55
        Me.LblFlashFile.Text = "Flash Cards File"
        Me.LblFlashFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPracticeFile
        '
        Me.LblPracticeFile.AutoSize = True
        Me.LblPracticeFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPracticeFile.Location = New System.Drawing.Point(108, 601)
        Me.LblPracticeFile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPracticeFile.Name = "LblPracticeFile"
        Me.LblPracticeFile.Size = New System.Drawing.Size(131, 25)
        Me.LblPracticeFile.TabIndex = 55
        Me.LblPracticeFile.Text = "Practice File"
        Me.LblPracticeFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ofdLesson
        '
        Me.ofdLesson.Title = "Open Lesson File"
        '
        'sfdSave
        '
        Me.sfdSave.DefaultExt = "lp"
        '
        'fbdCourseFiles
        '
        Me.fbdCourseFiles.Description = "Change default files folder"
        '
        'LblPracticeInstructions
        '
        Me.LblPracticeInstructions.AutoSize = True
        Me.LblPracticeInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPracticeInstructions.Location = New System.Drawing.Point(30, 640)
        Me.LblPracticeInstructions.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPracticeInstructions.Name = "LblPracticeInstructions"
        Me.LblPracticeInstructions.Size = New System.Drawing.Size(216, 25)
        Me.LblPracticeInstructions.TabIndex = 65
        Me.LblPracticeInstructions.Text = "Practice Instructions*"
        Me.LblPracticeInstructions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFlashInstructions
        '
        Me.LblFlashInstructions.AutoSize = True
        Me.LblFlashInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFlashInstructions.Location = New System.Drawing.Point(3, 562)
        Me.LblFlashInstructions.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblFlashInstructions.Name = "LblFlashInstructions"
        Me.LblFlashInstructions.Size = New System.Drawing.Size(244, 25)
        Me.LblFlashInstructions.TabIndex = 65
        Me.LblFlashInstructions.Text = "Flash Card Instructions*"
        Me.LblFlashInstructions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RtbFlashInstructions
        '
        Me.RtbFlashInstructions.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RtbFlashInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbFlashInstructions.Location = New System.Drawing.Point(259, 560)
        Me.RtbFlashInstructions.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbFlashInstructions.Name = "RtbFlashInstructions"
        Me.RtbFlashInstructions.Size = New System.Drawing.Size(736, 36)
        Me.RtbFlashInstructions.TabIndex = 25
        Me.RtbFlashInstructions.Text = ""
        '
        'RtbPracticeInstructions
        '
        Me.RtbPracticeInstructions.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RtbPracticeInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbPracticeInstructions.Location = New System.Drawing.Point(259, 640)
        Me.RtbPracticeInstructions.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbPracticeInstructions.Name = "RtbPracticeInstructions"
        Me.RtbPracticeInstructions.Size = New System.Drawing.Size(736, 36)
        Me.RtbPracticeInstructions.TabIndex = 27
        Me.RtbPracticeInstructions.Text = ""
        '
        'RtbActivity6
        '
        Me.RtbActivity6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity6.Location = New System.Drawing.Point(410, 400)
        Me.RtbActivity6.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity6.Name = "RtbActivity6"
        Me.RtbActivity6.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity6.TabIndex = 20
        Me.RtbActivity6.TabStop = False
        Me.RtbActivity6.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity6, "Double-Click Enlarge")
        '
        'RtbActivity7
        '
        Me.RtbActivity7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbActivity7.Location = New System.Drawing.Point(410, 440)
        Me.RtbActivity7.Margin = New System.Windows.Forms.Padding(8)
        Me.RtbActivity7.Name = "RtbActivity7"
        Me.RtbActivity7.Size = New System.Drawing.Size(585, 36)
        Me.RtbActivity7.TabIndex = 22
        Me.RtbActivity7.TabStop = False
        Me.RtbActivity7.Text = ""
        Me.ToolTip1.SetToolTip(Me.RtbActivity7, "Double-Click Enlarge")
        '
        'NudAct0
        '
        Me.NudAct0.Location = New System.Drawing.Point(258, 163)
        Me.NudAct0.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct0.Name = "NudAct0"
        Me.NudAct0.Size = New System.Drawing.Size(65, 30)
        Me.NudAct0.TabIndex = 66
        Me.NudAct0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudAct1
        '
        Me.NudAct1.Location = New System.Drawing.Point(258, 203)
        Me.NudAct1.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct1.Name = "NudAct1"
        Me.NudAct1.Size = New System.Drawing.Size(65, 30)
        Me.NudAct1.TabIndex = 66
        Me.NudAct1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudAct2
        '
        Me.NudAct2.Location = New System.Drawing.Point(259, 243)
        Me.NudAct2.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct2.Name = "NudAct2"
        Me.NudAct2.Size = New System.Drawing.Size(65, 30)
        Me.NudAct2.TabIndex = 66
        Me.NudAct2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudAct3
        '
        Me.NudAct3.Location = New System.Drawing.Point(258, 283)
        Me.NudAct3.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct3.Name = "NudAct3"
        Me.NudAct3.Size = New System.Drawing.Size(65, 30)
        Me.NudAct3.TabIndex = 66
        Me.NudAct3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudAct4
        '
        Me.NudAct4.Location = New System.Drawing.Point(258, 323)
        Me.NudAct4.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct4.Name = "NudAct4"
        Me.NudAct4.Size = New System.Drawing.Size(65, 30)
        Me.NudAct4.TabIndex = 66
        Me.NudAct4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudAct5
        '
        Me.NudAct5.Location = New System.Drawing.Point(259, 363)
        Me.NudAct5.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct5.Name = "NudAct5"
        Me.NudAct5.Size = New System.Drawing.Size(65, 30)
        Me.NudAct5.TabIndex = 66
        Me.NudAct5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblActTime
        '
        Me.LblActTime.AutoSize = True
        Me.LblActTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActTime.Location = New System.Drawing.Point(266, 127)
        Me.LblActTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblActTime.Name = "LblActTime"
        Me.LblActTime.Size = New System.Drawing.Size(47, 25)
        Me.LblActTime.TabIndex = 46
        Me.LblActTime.Text = "Min"
        '
        'NudAct6
        '
        Me.NudAct6.Location = New System.Drawing.Point(258, 403)
        Me.NudAct6.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct6.Name = "NudAct6"
        Me.NudAct6.Size = New System.Drawing.Size(65, 30)
        Me.NudAct6.TabIndex = 66
        Me.NudAct6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudAct7
        '
        Me.NudAct7.Location = New System.Drawing.Point(258, 443)
        Me.NudAct7.Margin = New System.Windows.Forms.Padding(4)
        Me.NudAct7.Name = "NudAct7"
        Me.NudAct7.Size = New System.Drawing.Size(65, 30)
        Me.NudAct7.TabIndex = 66
        Me.NudAct7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(655, 680)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(102, 36)
        Me.BtnSave.TabIndex = 30
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'picBrowseWarmups
        '
        Me.picBrowseWarmups.Image = CType(resources.GetObject("picBrowseWarmups.Image"), System.Drawing.Image)
        Me.picBrowseWarmups.Location = New System.Drawing.Point(957, 599)
        Me.picBrowseWarmups.Margin = New System.Windows.Forms.Padding(4)
        Me.picBrowseWarmups.Name = "picBrowseWarmups"
        Me.picBrowseWarmups.Size = New System.Drawing.Size(38, 38)
        Me.picBrowseWarmups.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBrowseWarmups.TabIndex = 57
        Me.picBrowseWarmups.TabStop = False
        '
        'picBrowseFlash
        '
        Me.picBrowseFlash.Image = CType(resources.GetObject("picBrowseFlash.Image"), System.Drawing.Image)
        Me.picBrowseFlash.Location = New System.Drawing.Point(957, 519)
        Me.picBrowseFlash.Margin = New System.Windows.Forms.Padding(4)
        Me.picBrowseFlash.Name = "picBrowseFlash"
        Me.picBrowseFlash.Size = New System.Drawing.Size(38, 38)
        Me.picBrowseFlash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBrowseFlash.TabIndex = 57
        Me.picBrowseFlash.TabStop = False
        '
        'CbActivity0
        '
        Me.CbActivity0.FormattingEnabled = True
        Me.CbActivity0.Location = New System.Drawing.Point(5, 162)
        Me.CbActivity0.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity0.Name = "CbActivity0"
        Me.CbActivity0.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity0.Sorted = True
        Me.CbActivity0.TabIndex = 7
        '
        'CbActivity1
        '
        Me.CbActivity1.FormattingEnabled = True
        Me.CbActivity1.Location = New System.Drawing.Point(5, 202)
        Me.CbActivity1.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity1.Name = "CbActivity1"
        Me.CbActivity1.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity1.Sorted = True
        Me.CbActivity1.TabIndex = 9
        '
        'CbActivity2
        '
        Me.CbActivity2.FormattingEnabled = True
        Me.CbActivity2.Location = New System.Drawing.Point(5, 242)
        Me.CbActivity2.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity2.Name = "CbActivity2"
        Me.CbActivity2.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity2.Sorted = True
        Me.CbActivity2.TabIndex = 11
        '
        'CbActivity3
        '
        Me.CbActivity3.FormattingEnabled = True
        Me.CbActivity3.Location = New System.Drawing.Point(5, 282)
        Me.CbActivity3.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity3.Name = "CbActivity3"
        Me.CbActivity3.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity3.Sorted = True
        Me.CbActivity3.TabIndex = 13
        '
        'CbActivity4
        '
        Me.CbActivity4.FormattingEnabled = True
        Me.CbActivity4.Location = New System.Drawing.Point(5, 322)
        Me.CbActivity4.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity4.Name = "CbActivity4"
        Me.CbActivity4.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity4.Sorted = True
        Me.CbActivity4.TabIndex = 15
        '
        'CbActivity5
        '
        Me.CbActivity5.FormattingEnabled = True
        Me.CbActivity5.Location = New System.Drawing.Point(5, 362)
        Me.CbActivity5.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity5.Name = "CbActivity5"
        Me.CbActivity5.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity5.Sorted = True
        Me.CbActivity5.TabIndex = 17
        '
        'CbActivity6
        '
        Me.CbActivity6.FormattingEnabled = True
        Me.CbActivity6.Location = New System.Drawing.Point(5, 402)
        Me.CbActivity6.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity6.Name = "CbActivity6"
        Me.CbActivity6.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity6.Sorted = True
        Me.CbActivity6.TabIndex = 19
        '
        'CbActivity7
        '
        Me.CbActivity7.FormattingEnabled = True
        Me.CbActivity7.Location = New System.Drawing.Point(5, 442)
        Me.CbActivity7.Margin = New System.Windows.Forms.Padding(4)
        Me.CbActivity7.Name = "CbActivity7"
        Me.CbActivity7.Size = New System.Drawing.Size(250, 33)
        Me.CbActivity7.Sorted = True
        Me.CbActivity7.TabIndex = 21
        '
        'PicTalk0
        '
        Me.PicTalk0.Image = CType(resources.GetObject("PicTalk0.Image"), System.Drawing.Image)
        Me.PicTalk0.Location = New System.Drawing.Point(369, 159)
        Me.PicTalk0.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk0.Name = "PicTalk0"
        Me.PicTalk0.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk0.TabIndex = 70
        Me.PicTalk0.TabStop = False
        '
        'PicTalk1
        '
        Me.PicTalk1.Image = CType(resources.GetObject("PicTalk1.Image"), System.Drawing.Image)
        Me.PicTalk1.Location = New System.Drawing.Point(369, 199)
        Me.PicTalk1.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk1.Name = "PicTalk1"
        Me.PicTalk1.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk1.TabIndex = 70
        Me.PicTalk1.TabStop = False
        '
        'PicTalk2
        '
        Me.PicTalk2.Image = CType(resources.GetObject("PicTalk2.Image"), System.Drawing.Image)
        Me.PicTalk2.Location = New System.Drawing.Point(369, 239)
        Me.PicTalk2.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk2.Name = "PicTalk2"
        Me.PicTalk2.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk2.TabIndex = 70
        Me.PicTalk2.TabStop = False
        '
        'PicTalk3
        '
        Me.PicTalk3.Image = CType(resources.GetObject("PicTalk3.Image"), System.Drawing.Image)
        Me.PicTalk3.Location = New System.Drawing.Point(369, 279)
        Me.PicTalk3.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk3.Name = "PicTalk3"
        Me.PicTalk3.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk3.TabIndex = 70
        Me.PicTalk3.TabStop = False
        '
        'PicTalk4
        '
        Me.PicTalk4.Image = CType(resources.GetObject("PicTalk4.Image"), System.Drawing.Image)
        Me.PicTalk4.Location = New System.Drawing.Point(369, 319)
        Me.PicTalk4.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk4.Name = "PicTalk4"
        Me.PicTalk4.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk4.TabIndex = 70
        Me.PicTalk4.TabStop = False
        '
        'PicTalk5
        '
        Me.PicTalk5.Image = CType(resources.GetObject("PicTalk5.Image"), System.Drawing.Image)
        Me.PicTalk5.Location = New System.Drawing.Point(369, 359)
        Me.PicTalk5.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk5.Name = "PicTalk5"
        Me.PicTalk5.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk5.TabIndex = 70
        Me.PicTalk5.TabStop = False
        '
        'PicTalk6
        '
        Me.PicTalk6.Image = CType(resources.GetObject("PicTalk6.Image"), System.Drawing.Image)
        Me.PicTalk6.Location = New System.Drawing.Point(369, 399)
        Me.PicTalk6.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk6.Name = "PicTalk6"
        Me.PicTalk6.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk6.TabIndex = 70
        Me.PicTalk6.TabStop = False
        '
        'PicTalk7
        '
        Me.PicTalk7.Image = CType(resources.GetObject("PicTalk7.Image"), System.Drawing.Image)
        Me.PicTalk7.Location = New System.Drawing.Point(369, 439)
        Me.PicTalk7.Margin = New System.Windows.Forms.Padding(4)
        Me.PicTalk7.Name = "PicTalk7"
        Me.PicTalk7.Size = New System.Drawing.Size(38, 38)
        Me.PicTalk7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTalk7.TabIndex = 70
        Me.PicTalk7.TabStop = False
        '
        'BtnImport
        '
        Me.BtnImport.Location = New System.Drawing.Point(260, 680)
        Me.BtnImport.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(151, 36)
        Me.BtnImport.TabIndex = 28
        Me.BtnImport.Text = "Import Course"
        Me.BtnImport.UseVisualStyleBackColor = True
        '
        'BtnExport
        '
        Me.BtnExport.Location = New System.Drawing.Point(419, 680)
        Me.BtnExport.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(162, 36)
        Me.BtnExport.TabIndex = 29
        Me.BtnExport.Text = "Export Course"
        Me.BtnExport.UseVisualStyleBackColor = True
        '
        'TxtCourse
        '
        Me.TxtCourse.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCourse.Location = New System.Drawing.Point(62, 6)
        Me.TxtCourse.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCourse.Name = "TxtCourse"
        Me.TxtCourse.ReadOnly = True
        Me.TxtCourse.Size = New System.Drawing.Size(158, 30)
        Me.TxtCourse.TabIndex = 0
        '
        'PicCell0
        '
        Me.PicCell0.Image = CType(resources.GetObject("PicCell0.Image"), System.Drawing.Image)
        Me.PicCell0.Location = New System.Drawing.Point(327, 159)
        Me.PicCell0.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell0.Name = "PicCell0"
        Me.PicCell0.Size = New System.Drawing.Size(38, 38)
        Me.PicCell0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell0.TabIndex = 70
        Me.PicCell0.TabStop = False
        '
        'PicCell1
        '
        Me.PicCell1.Image = CType(resources.GetObject("PicCell1.Image"), System.Drawing.Image)
        Me.PicCell1.Location = New System.Drawing.Point(327, 199)
        Me.PicCell1.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell1.Name = "PicCell1"
        Me.PicCell1.Size = New System.Drawing.Size(38, 38)
        Me.PicCell1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell1.TabIndex = 70
        Me.PicCell1.TabStop = False
        '
        'PicCell2
        '
        Me.PicCell2.Image = CType(resources.GetObject("PicCell2.Image"), System.Drawing.Image)
        Me.PicCell2.Location = New System.Drawing.Point(327, 239)
        Me.PicCell2.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell2.Name = "PicCell2"
        Me.PicCell2.Size = New System.Drawing.Size(38, 38)
        Me.PicCell2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell2.TabIndex = 70
        Me.PicCell2.TabStop = False
        '
        'PicCell3
        '
        Me.PicCell3.Image = CType(resources.GetObject("PicCell3.Image"), System.Drawing.Image)
        Me.PicCell3.Location = New System.Drawing.Point(327, 279)
        Me.PicCell3.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell3.Name = "PicCell3"
        Me.PicCell3.Size = New System.Drawing.Size(38, 38)
        Me.PicCell3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell3.TabIndex = 70
        Me.PicCell3.TabStop = False
        '
        'PicCell4
        '
        Me.PicCell4.Image = CType(resources.GetObject("PicCell4.Image"), System.Drawing.Image)
        Me.PicCell4.Location = New System.Drawing.Point(327, 319)
        Me.PicCell4.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell4.Name = "PicCell4"
        Me.PicCell4.Size = New System.Drawing.Size(38, 38)
        Me.PicCell4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell4.TabIndex = 70
        Me.PicCell4.TabStop = False
        '
        'PicCell5
        '
        Me.PicCell5.Image = CType(resources.GetObject("PicCell5.Image"), System.Drawing.Image)
        Me.PicCell5.Location = New System.Drawing.Point(327, 359)
        Me.PicCell5.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell5.Name = "PicCell5"
        Me.PicCell5.Size = New System.Drawing.Size(38, 38)
        Me.PicCell5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell5.TabIndex = 70
        Me.PicCell5.TabStop = False
        '
        'PicCell6
        '
        Me.PicCell6.Image = CType(resources.GetObject("PicCell6.Image"), System.Drawing.Image)
        Me.PicCell6.Location = New System.Drawing.Point(327, 399)
        Me.PicCell6.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell6.Name = "PicCell6"
        Me.PicCell6.Size = New System.Drawing.Size(38, 38)
        Me.PicCell6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell6.TabIndex = 70
        Me.PicCell6.TabStop = False
        '
        'PicCell7
        '
        Me.PicCell7.Image = CType(resources.GetObject("PicCell7.Image"), System.Drawing.Image)
        Me.PicCell7.Location = New System.Drawing.Point(327, 439)
        Me.PicCell7.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCell7.Name = "PicCell7"
        Me.PicCell7.Size = New System.Drawing.Size(38, 38)
        Me.PicCell7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCell7.TabIndex = 70
        Me.PicCell7.TabStop = False
        '
        'CbAutoCell
        '
        Me.CbAutoCell.AutoSize = True
        Me.CbAutoCell.Location = New System.Drawing.Point(352, 125)
        Me.CbAutoCell.Margin = New System.Windows.Forms.Padding(4)
        Me.CbAutoCell.Name = "CbAutoCell"
        Me.CbAutoCell.Size = New System.Drawing.Size(229, 29)
        Me.CbAutoCell.TabIndex = 74
        Me.CbAutoCell.Text = "Automate phone icons"
        Me.CbAutoCell.UseVisualStyleBackColor = True
        '
        'CbAutoTalk
        '
        Me.CbAutoTalk.AutoSize = True
        Me.CbAutoTalk.Location = New System.Drawing.Point(616, 125)
        Me.CbAutoTalk.Margin = New System.Windows.Forms.Padding(4)
        Me.CbAutoTalk.Name = "CbAutoTalk"
        Me.CbAutoTalk.Size = New System.Drawing.Size(204, 29)
        Me.CbAutoTalk.TabIndex = 74
        Me.CbAutoTalk.Text = "Automate talk icons"
        Me.CbAutoTalk.UseVisualStyleBackColor = True
        '
        'RtbFlashFile
        '
        Me.RtbFlashFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbFlashFile.Location = New System.Drawing.Point(260, 520)
        Me.RtbFlashFile.Name = "RtbFlashFile"
        Me.RtbFlashFile.Size = New System.Drawing.Size(685, 36)
        Me.RtbFlashFile.TabIndex = 24
        Me.RtbFlashFile.Text = ""
        '
        'RtbPracticeFile
        '
        Me.RtbPracticeFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbPracticeFile.Location = New System.Drawing.Point(260, 600)
        Me.RtbPracticeFile.Name = "RtbPracticeFile"
        Me.RtbPracticeFile.Size = New System.Drawing.Size(685, 36)
        Me.RtbPracticeFile.TabIndex = 26
        Me.RtbPracticeFile.Text = ""
        '
        'BtnRenameDelete
        '
        Me.BtnRenameDelete.Location = New System.Drawing.Point(5, 675)
        Me.BtnRenameDelete.Name = "BtnRenameDelete"
        Me.BtnRenameDelete.Size = New System.Drawing.Size(248, 41)
        Me.BtnRenameDelete.TabIndex = 76
        Me.BtnRenameDelete.Text = "Rename/Delete Courses"
        Me.BtnRenameDelete.UseVisualStyleBackColor = True
        '
        'LblWarning
        '
        Me.LblWarning.AutoSize = True
        Me.LblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWarning.Location = New System.Drawing.Point(820, 0)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.Size = New System.Drawing.Size(131, 40)
        Me.LblWarning.TabIndex = 77
        Me.LblWarning.Text = "Save changes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before switching"
        '
        'PanSwitch
        '
        Me.PanSwitch.BackColor = System.Drawing.Color.PaleGreen
        Me.PanSwitch.Controls.Add(Me.BtnDelete)
        Me.PanSwitch.Controls.Add(Me.LblWarning)
        Me.PanSwitch.Controls.Add(Me.LblCourse)
        Me.PanSwitch.Controls.Add(Me.BtnNew)
        Me.PanSwitch.Controls.Add(Me.TxtCourse)
        Me.PanSwitch.Controls.Add(Me.CmbUnit)
        Me.PanSwitch.Controls.Add(Me.LblLesson)
        Me.PanSwitch.Controls.Add(Me.CmbLesson)
        Me.PanSwitch.Controls.Add(Me.LblUnit)
        Me.PanSwitch.Location = New System.Drawing.Point(10, 0)
        Me.PanSwitch.Name = "PanSwitch"
        Me.PanSwitch.Size = New System.Drawing.Size(1110, 44)
        Me.PanSwitch.TabIndex = 79
        '
        'BtnDelete
        '
        Me.BtnDelete.Location = New System.Drawing.Point(957, 4)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(153, 37)
        Me.BtnDelete.TabIndex = 78
        Me.BtnDelete.Text = "Delete Lesson"
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'LessonPlanning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1123, 718)
        Me.Controls.Add(Me.PanSwitch)
        Me.Controls.Add(Me.BtnRenameDelete)
        Me.Controls.Add(Me.RtbPracticeFile)
        Me.Controls.Add(Me.RtbFlashFile)
        Me.Controls.Add(Me.CbAutoTalk)
        Me.Controls.Add(Me.CbAutoCell)
        Me.Controls.Add(Me.BtnExport)
        Me.Controls.Add(Me.BtnImport)
        Me.Controls.Add(Me.PicCell7)
        Me.Controls.Add(Me.PicTalk7)
        Me.Controls.Add(Me.PicCell6)
        Me.Controls.Add(Me.PicTalk6)
        Me.Controls.Add(Me.PicCell5)
        Me.Controls.Add(Me.PicTalk5)
        Me.Controls.Add(Me.PicCell4)
        Me.Controls.Add(Me.PicTalk4)
        Me.Controls.Add(Me.PicCell3)
        Me.Controls.Add(Me.PicTalk3)
        Me.Controls.Add(Me.PicCell2)
        Me.Controls.Add(Me.PicTalk2)
        Me.Controls.Add(Me.PicCell1)
        Me.Controls.Add(Me.PicTalk1)
        Me.Controls.Add(Me.PicCell0)
        Me.Controls.Add(Me.PicTalk0)
        Me.Controls.Add(Me.CbActivity7)
        Me.Controls.Add(Me.CbActivity6)
        Me.Controls.Add(Me.CbActivity5)
        Me.Controls.Add(Me.CbActivity4)
        Me.Controls.Add(Me.CbActivity3)
        Me.Controls.Add(Me.CbActivity2)
        Me.Controls.Add(Me.CbActivity1)
        Me.Controls.Add(Me.CbActivity0)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.NudAct7)
        Me.Controls.Add(Me.NudAct6)
        Me.Controls.Add(Me.NudAct5)
        Me.Controls.Add(Me.NudAct4)
        Me.Controls.Add(Me.NudAct3)
        Me.Controls.Add(Me.NudAct2)
        Me.Controls.Add(Me.NudAct1)
        Me.Controls.Add(Me.NudAct0)
        Me.Controls.Add(Me.LblFlashInstructions)
        Me.Controls.Add(Me.LblPracticeInstructions)
        Me.Controls.Add(Me.picBrowseWarmups)
        Me.Controls.Add(Me.picBrowseFlash)
        Me.Controls.Add(Me.LblPracticeFile)
        Me.Controls.Add(Me.LblFlashFile)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.LblActTime)
        Me.Controls.Add(Me.LblActivities)
        Me.Controls.Add(Me.RtbTarget)
        Me.Controls.Add(Me.RtbPracticeInstructions)
        Me.Controls.Add(Me.RtbActivity7)
        Me.Controls.Add(Me.RtbFlashInstructions)
        Me.Controls.Add(Me.RtbActivity6)
        Me.Controls.Add(Me.RtbReflection)
        Me.Controls.Add(Me.RtbActivity5)
        Me.Controls.Add(Me.RtbActivity4)
        Me.Controls.Add(Me.RtbActivity3)
        Me.Controls.Add(Me.RtbActivity2)
        Me.Controls.Add(Me.RtbActivity1)
        Me.Controls.Add(Me.RtbActivity0)
        Me.Controls.Add(Me.LblReflection)
        Me.Controls.Add(Me.LblDescriptions)
        Me.Controls.Add(Me.LblTargets)
        Me.Controls.Add(Me.BtnSaveClose)
        Me.Controls.Add(Me.RtbDates)
        Me.Controls.Add(Me.LblDates)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(8)
        Me.MaximizeBox = False
        Me.Name = "LessonPlanning"
        Me.Text = "`"
        CType(Me.NudAct0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudAct7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBrowseWarmups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBrowseFlash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTalk7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCell7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanSwitch.ResumeLayout(False)
        Me.PanSwitch.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
