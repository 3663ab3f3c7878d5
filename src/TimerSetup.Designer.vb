<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TimerSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TimerSetup))
        Me.nudMinutes = New System.Windows.Forms.NumericUpDown()
        Me.nudSeconds = New System.Windows.Forms.NumericUpDown()
        Me.nudIntMinutes = New System.Windows.Forms.NumericUpDown()
        Me.nudIntSeconds = New System.Windows.Forms.NumericUpDown()
        Me.lblMinutes1 = New System.Windows.Forms.Label()
        Me.lblSeconds1 = New System.Windows.Forms.Label()
        Me.lblIntMinutes = New System.Windows.Forms.Label()
        Me.lblIntSeconds = New System.Windows.Forms.Label()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.LblBreakSeconds = New System.Windows.Forms.Label()
        Me.LblBreakMinutes = New System.Windows.Forms.Label()
        Me.NudBreakSeconds = New System.Windows.Forms.NumericUpDown()
        Me.NudBreakMinutes = New System.Windows.Forms.NumericUpDown()
        Me.LblCleanUpSeconds = New System.Windows.Forms.Label()
        Me.LblCleanUpMinutes = New System.Windows.Forms.Label()
        Me.NudCleanUpSeconds = New System.Windows.Forms.NumericUpDown()
        Me.NudCleanUpMinutes = New System.Windows.Forms.NumericUpDown()
        Me.NudChallengeMinutes = New System.Windows.Forms.NumericUpDown()
        Me.NudChallengeSeconds = New System.Windows.Forms.NumericUpDown()
        Me.LblChallengeMinutes = New System.Windows.Forms.Label()
        Me.LblChallengeSeconds = New System.Windows.Forms.Label()
        Me.LblAllPurpose = New System.Windows.Forms.Label()
        Me.CbBreaks = New System.Windows.Forms.CheckBox()
        Me.LblClean = New System.Windows.Forms.Label()
        Me.LblBreak = New System.Windows.Forms.Label()
        Me.LblChallenge = New System.Windows.Forms.Label()
        Me.LblInterval = New System.Windows.Forms.Label()
        Me.CbSaveAll = New System.Windows.Forms.CheckBox()
        Me.NudPrepSeconds = New System.Windows.Forms.NumericUpDown()
        Me.NudPrepMinutes = New System.Windows.Forms.NumericUpDown()
        Me.LblPrep = New System.Windows.Forms.Label()
        Me.LblPrepMinutes = New System.Windows.Forms.Label()
        Me.LblPrepSeconds = New System.Windows.Forms.Label()
        Me.PanPrep = New System.Windows.Forms.Panel()
        Me.PanAllPurpose = New System.Windows.Forms.Panel()
        Me.PanInterval = New System.Windows.Forms.Panel()
        Me.PanChallenge = New System.Windows.Forms.Panel()
        Me.PanBreak = New System.Windows.Forms.Panel()
        Me.PanClean = New System.Windows.Forms.Panel()
        CType(Me.nudMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIntMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIntSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudBreakSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudBreakMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCleanUpSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudCleanUpMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudChallengeMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudChallengeSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudPrepSeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudPrepMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanPrep.SuspendLayout()
        Me.PanAllPurpose.SuspendLayout()
        Me.PanInterval.SuspendLayout()
        Me.PanChallenge.SuspendLayout()
        Me.PanBreak.SuspendLayout()
        Me.PanClean.SuspendLayout()
        Me.SuspendLayout()
        '
        'nudMinutes
        '
        Me.nudMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMinutes.Location = New System.Drawing.Point(6, 23)
        Me.nudMinutes.Margin = New System.Windows.Forms.Padding(5)
        Me.nudMinutes.Name = "nudMinutes"
        Me.nudMinutes.Size = New System.Drawing.Size(76, 30)
        Me.nudMinutes.TabIndex = 1
        Me.nudMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudSeconds
        '
        Me.nudSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudSeconds.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudSeconds.Location = New System.Drawing.Point(6, 58)
        Me.nudSeconds.Margin = New System.Windows.Forms.Padding(5)
        Me.nudSeconds.Name = "nudSeconds"
        Me.nudSeconds.Size = New System.Drawing.Size(76, 30)
        Me.nudSeconds.TabIndex = 2
        Me.nudSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudIntMinutes
        '
        Me.nudIntMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudIntMinutes.Location = New System.Drawing.Point(7, 24)
        Me.nudIntMinutes.Margin = New System.Windows.Forms.Padding(5)
        Me.nudIntMinutes.Name = "nudIntMinutes"
        Me.nudIntMinutes.Size = New System.Drawing.Size(76, 30)
        Me.nudIntMinutes.TabIndex = 3
        Me.nudIntMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudIntSeconds
        '
        Me.nudIntSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudIntSeconds.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudIntSeconds.Location = New System.Drawing.Point(7, 60)
        Me.nudIntSeconds.Margin = New System.Windows.Forms.Padding(5)
        Me.nudIntSeconds.Name = "nudIntSeconds"
        Me.nudIntSeconds.Size = New System.Drawing.Size(76, 30)
        Me.nudIntSeconds.TabIndex = 4
        Me.nudIntSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinutes1
        '
        Me.lblMinutes1.AutoSize = True
        Me.lblMinutes1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinutes1.Location = New System.Drawing.Point(92, 26)
        Me.lblMinutes1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblMinutes1.Name = "lblMinutes1"
        Me.lblMinutes1.Size = New System.Drawing.Size(188, 25)
        Me.lblMinutes1.TabIndex = 0
        Me.lblMinutes1.Text = "All-Purpose Minutes"
        '
        'lblSeconds1
        '
        Me.lblSeconds1.AutoSize = True
        Me.lblSeconds1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeconds1.Location = New System.Drawing.Point(92, 62)
        Me.lblSeconds1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblSeconds1.Name = "lblSeconds1"
        Me.lblSeconds1.Size = New System.Drawing.Size(197, 25)
        Me.lblSeconds1.TabIndex = 0
        Me.lblSeconds1.Text = "All-Purpose Seconds"
        '
        'lblIntMinutes
        '
        Me.lblIntMinutes.AutoSize = True
        Me.lblIntMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntMinutes.Location = New System.Drawing.Point(93, 28)
        Me.lblIntMinutes.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblIntMinutes.Name = "lblIntMinutes"
        Me.lblIntMinutes.Size = New System.Drawing.Size(149, 25)
        Me.lblIntMinutes.TabIndex = 0
        Me.lblIntMinutes.Text = "Interval Minutes"
        '
        'lblIntSeconds
        '
        Me.lblIntSeconds.AutoSize = True
        Me.lblIntSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntSeconds.Location = New System.Drawing.Point(93, 64)
        Me.lblIntSeconds.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblIntSeconds.Name = "lblIntSeconds"
        Me.lblIntSeconds.Size = New System.Drawing.Size(158, 25)
        Me.lblIntSeconds.TabIndex = 0
        Me.lblIntSeconds.Text = "Interval Seconds"
        '
        'BtnOk
        '
        Me.BtnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Location = New System.Drawing.Point(504, 605)
        Me.BtnOk.Margin = New System.Windows.Forms.Padding(5)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(176, 59)
        Me.BtnOk.TabIndex = 2
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'LblBreakSeconds
        '
        Me.LblBreakSeconds.AutoSize = True
        Me.LblBreakSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBreakSeconds.Location = New System.Drawing.Point(93, 57)
        Me.LblBreakSeconds.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblBreakSeconds.Name = "LblBreakSeconds"
        Me.LblBreakSeconds.Size = New System.Drawing.Size(146, 25)
        Me.LblBreakSeconds.TabIndex = 5
        Me.LblBreakSeconds.Text = "Break Seconds"
        '
        'LblBreakMinutes
        '
        Me.LblBreakMinutes.AutoSize = True
        Me.LblBreakMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBreakMinutes.Location = New System.Drawing.Point(93, 23)
        Me.LblBreakMinutes.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblBreakMinutes.Name = "LblBreakMinutes"
        Me.LblBreakMinutes.Size = New System.Drawing.Size(137, 25)
        Me.LblBreakMinutes.TabIndex = 6
        Me.LblBreakMinutes.Text = "Break Minutes"
        '
        'NudBreakSeconds
        '
        Me.NudBreakSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudBreakSeconds.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudBreakSeconds.Location = New System.Drawing.Point(7, 53)
        Me.NudBreakSeconds.Margin = New System.Windows.Forms.Padding(5)
        Me.NudBreakSeconds.Name = "NudBreakSeconds"
        Me.NudBreakSeconds.Size = New System.Drawing.Size(76, 30)
        Me.NudBreakSeconds.TabIndex = 8
        Me.NudBreakSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudBreakMinutes
        '
        Me.NudBreakMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudBreakMinutes.Location = New System.Drawing.Point(7, 19)
        Me.NudBreakMinutes.Margin = New System.Windows.Forms.Padding(5)
        Me.NudBreakMinutes.Name = "NudBreakMinutes"
        Me.NudBreakMinutes.Size = New System.Drawing.Size(76, 30)
        Me.NudBreakMinutes.TabIndex = 7
        Me.NudBreakMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCleanUpSeconds
        '
        Me.LblCleanUpSeconds.AutoSize = True
        Me.LblCleanUpSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCleanUpSeconds.Location = New System.Drawing.Point(91, 54)
        Me.LblCleanUpSeconds.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblCleanUpSeconds.Name = "LblCleanUpSeconds"
        Me.LblCleanUpSeconds.Size = New System.Drawing.Size(179, 25)
        Me.LblCleanUpSeconds.TabIndex = 9
        Me.LblCleanUpSeconds.Text = "Clean-Up Seconds"
        '
        'LblCleanUpMinutes
        '
        Me.LblCleanUpMinutes.AutoSize = True
        Me.LblCleanUpMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCleanUpMinutes.Location = New System.Drawing.Point(91, 22)
        Me.LblCleanUpMinutes.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblCleanUpMinutes.Name = "LblCleanUpMinutes"
        Me.LblCleanUpMinutes.Size = New System.Drawing.Size(170, 25)
        Me.LblCleanUpMinutes.TabIndex = 10
        Me.LblCleanUpMinutes.Text = "Clean-Up Minutes"
        '
        'NudCleanUpSeconds
        '
        Me.NudCleanUpSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCleanUpSeconds.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudCleanUpSeconds.Location = New System.Drawing.Point(5, 52)
        Me.NudCleanUpSeconds.Margin = New System.Windows.Forms.Padding(5)
        Me.NudCleanUpSeconds.Name = "NudCleanUpSeconds"
        Me.NudCleanUpSeconds.Size = New System.Drawing.Size(76, 30)
        Me.NudCleanUpSeconds.TabIndex = 12
        Me.NudCleanUpSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudCleanUpMinutes
        '
        Me.NudCleanUpMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudCleanUpMinutes.Location = New System.Drawing.Point(5, 18)
        Me.NudCleanUpMinutes.Margin = New System.Windows.Forms.Padding(5)
        Me.NudCleanUpMinutes.Name = "NudCleanUpMinutes"
        Me.NudCleanUpMinutes.Size = New System.Drawing.Size(76, 30)
        Me.NudCleanUpMinutes.TabIndex = 11
        Me.NudCleanUpMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudChallengeMinutes
        '
        Me.NudChallengeMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudChallengeMinutes.Location = New System.Drawing.Point(7, 21)
        Me.NudChallengeMinutes.Margin = New System.Windows.Forms.Padding(5)
        Me.NudChallengeMinutes.Name = "NudChallengeMinutes"
        Me.NudChallengeMinutes.Size = New System.Drawing.Size(76, 30)
        Me.NudChallengeMinutes.TabIndex = 11
        Me.NudChallengeMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudChallengeSeconds
        '
        Me.NudChallengeSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudChallengeSeconds.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudChallengeSeconds.Location = New System.Drawing.Point(7, 56)
        Me.NudChallengeSeconds.Margin = New System.Windows.Forms.Padding(5)
        Me.NudChallengeSeconds.Name = "NudChallengeSeconds"
        Me.NudChallengeSeconds.Size = New System.Drawing.Size(76, 30)
        Me.NudChallengeSeconds.TabIndex = 12
        Me.NudChallengeSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblChallengeMinutes
        '
        Me.LblChallengeMinutes.AutoSize = True
        Me.LblChallengeMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChallengeMinutes.Location = New System.Drawing.Point(93, 25)
        Me.LblChallengeMinutes.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblChallengeMinutes.Name = "LblChallengeMinutes"
        Me.LblChallengeMinutes.Size = New System.Drawing.Size(175, 25)
        Me.LblChallengeMinutes.TabIndex = 10
        Me.LblChallengeMinutes.Text = "Challenge Minutes"
        '
        'LblChallengeSeconds
        '
        Me.LblChallengeSeconds.AutoSize = True
        Me.LblChallengeSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChallengeSeconds.Location = New System.Drawing.Point(93, 59)
        Me.LblChallengeSeconds.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblChallengeSeconds.Name = "LblChallengeSeconds"
        Me.LblChallengeSeconds.Size = New System.Drawing.Size(184, 25)
        Me.LblChallengeSeconds.TabIndex = 9
        Me.LblChallengeSeconds.Text = "Challenge Seconds"
        '
        'LblAllPurpose
        '
        Me.LblAllPurpose.AutoSize = True
        Me.LblAllPurpose.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblAllPurpose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAllPurpose.Location = New System.Drawing.Point(346, 32)
        Me.LblAllPurpose.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblAllPurpose.Name = "LblAllPurpose"
        Me.LblAllPurpose.Size = New System.Drawing.Size(280, 50)
        Me.LblAllPurpose.TabIndex = 0
        Me.LblAllPurpose.Text = "Set the default timer, which will " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be used with the Interval timer."
        '
        'CbBreaks
        '
        Me.CbBreaks.AutoSize = True
        Me.CbBreaks.BackColor = System.Drawing.SystemColors.Info
        Me.CbBreaks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbBreaks.Location = New System.Drawing.Point(370, 67)
        Me.CbBreaks.Margin = New System.Windows.Forms.Padding(4)
        Me.CbBreaks.Name = "CbBreaks"
        Me.CbBreaks.Size = New System.Drawing.Size(238, 29)
        Me.CbBreaks.TabIndex = 1
        Me.CbBreaks.Text = "This class takes breaks"
        Me.CbBreaks.UseVisualStyleBackColor = False
        '
        'LblClean
        '
        Me.LblClean.AutoSize = True
        Me.LblClean.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblClean.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClean.Location = New System.Drawing.Point(299, 30)
        Me.LblClean.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblClean.Name = "LblClean"
        Me.LblClean.Size = New System.Drawing.Size(386, 50)
        Me.LblClean.TabIndex = 5
        Me.LblClean.Text = "Set how many minutes/seconds before the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bell rings that studen" &
    "ts may begin clean up."
        '
        'LblBreak
        '
        Me.LblBreak.AutoSize = True
        Me.LblBreak.BackColor = System.Drawing.SystemColors.Info
        Me.LblBreak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBreak.Location = New System.Drawing.Point(319, 13)
        Me.LblBreak.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblBreak.Name = "LblBreak"
        Me.LblBreak.Size = New System.Drawing.Size(341, 50)
        Me.LblBreak.TabIndex = 5
        Me.LblBreak.Text = "Use --Bell Schedules--Edit Schedules" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to set prompt times for each " &
    "schedule"
        '
        'LblChallenge
        '
        Me.LblChallenge.AutoSize = True
        Me.LblChallenge.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblChallenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChallenge.Location = New System.Drawing.Point(322, 29)
        Me.LblChallenge.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblChallenge.Name = "LblChallenge"
        Me.LblChallenge.Size = New System.Drawing.Size(330, 50)
        Me.LblChallenge.TabIndex = 0
        Me.LblChallenge.Text = "This timer must be set in order to use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flash Cards in Challenge Mo" &
    "de."
        '
        'LblInterval
        '
        Me.LblInterval.AutoSize = True
        Me.LblInterval.BackColor = System.Drawing.SystemColors.Info
        Me.LblInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInterval.Location = New System.Drawing.Point(301, 18)
        Me.LblInterval.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblInterval.Name = "LblInterval"
        Me.LblInterval.Size = New System.Drawing.Size(368, 75)
        Me.LblInterval.TabIndex = 0
        Me.LblInterval.Text = "Use this to automatically restart the timer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to alternate bet" &
    "ween all-purpose time and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the interval time with a sound" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CbSaveAll
        '
        Me.CbSaveAll.AutoSize = True
        Me.CbSaveAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbSaveAll.Location = New System.Drawing.Point(145, 621)
        Me.CbSaveAll.Margin = New System.Windows.Forms.Padding(4)
        Me.CbSaveAll.Name = "CbSaveAll"
        Me.CbSaveAll.Size = New System.Drawing.Size(288, 29)
        Me.CbSaveAll.TabIndex = 69
        Me.CbSaveAll.Text = "Use these times in all classes"
        Me.CbSaveAll.UseVisualStyleBackColor = True
        '
        'NudPrepSeconds
        '
        Me.NudPrepSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudPrepSeconds.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudPrepSeconds.Location = New System.Drawing.Point(6, 58)
        Me.NudPrepSeconds.Margin = New System.Windows.Forms.Padding(4)
        Me.NudPrepSeconds.Name = "NudPrepSeconds"
        Me.NudPrepSeconds.Size = New System.Drawing.Size(76, 30)
        Me.NudPrepSeconds.TabIndex = 1
        Me.NudPrepSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudPrepMinutes
        '
        Me.NudPrepMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudPrepMinutes.Location = New System.Drawing.Point(6, 23)
        Me.NudPrepMinutes.Margin = New System.Windows.Forms.Padding(4)
        Me.NudPrepMinutes.Name = "NudPrepMinutes"
        Me.NudPrepMinutes.Size = New System.Drawing.Size(76, 30)
        Me.NudPrepMinutes.TabIndex = 1
        Me.NudPrepMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblPrep
        '
        Me.LblPrep.AutoSize = True
        Me.LblPrep.BackColor = System.Drawing.SystemColors.Info
        Me.LblPrep.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrep.Location = New System.Drawing.Point(292, 26)
        Me.LblPrep.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPrep.Name = "LblPrep"
        Me.LblPrep.Size = New System.Drawing.Size(371, 50)
        Me.LblPrep.TabIndex = 0
        Me.LblPrep.Text = "Set how many minutes/seconds after" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "class starts that studen" &
    "ts have to prepare."
        '
        'LblPrepMinutes
        '
        Me.LblPrepMinutes.AutoSize = True
        Me.LblPrepMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrepMinutes.Location = New System.Drawing.Point(92, 26)
        Me.LblPrepMinutes.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblPrepMinutes.Name = "LblPrepMinutes"
        Me.LblPrepMinutes.Size = New System.Drawing.Size(127, 25)
        Me.LblPrepMinutes.TabIndex = 0
        Me.LblPrepMinutes.Text = "Prep Minutes"
        '
        'LblPrepSeconds
        '
        Me.LblPrepSeconds.AutoSize = True
        Me.LblPrepSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrepSeconds.Location = New System.Drawing.Point(92, 62)
        Me.LblPrepSeconds.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LblPrepSeconds.Name = "LblPrepSeconds"
        Me.LblPrepSeconds.Size = New System.Drawing.Size(136, 25)
        Me.LblPrepSeconds.TabIndex = 0
        Me.LblPrepSeconds.Text = "Prep Seconds"
        '
        'PanPrep
        '
        Me.PanPrep.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanPrep.Controls.Add(Me.NudPrepSeconds)
        Me.PanPrep.Controls.Add(Me.NudPrepMinutes)
        Me.PanPrep.Controls.Add(Me.LblPrepSeconds)
        Me.PanPrep.Controls.Add(Me.LblPrep)
        Me.PanPrep.Controls.Add(Me.LblPrepMinutes)
        Me.PanPrep.Location = New System.Drawing.Point(3, 3)
        Me.PanPrep.Name = "PanPrep"
        Me.PanPrep.Size = New System.Drawing.Size(677, 100)
        Me.PanPrep.TabIndex = 71
        '
        'PanAllPurpose
        '
        Me.PanAllPurpose.BackColor = System.Drawing.SystemColors.Info
        Me.PanAllPurpose.Controls.Add(Me.LblAllPurpose)
        Me.PanAllPurpose.Controls.Add(Me.lblMinutes1)
        Me.PanAllPurpose.Controls.Add(Me.lblSeconds1)
        Me.PanAllPurpose.Controls.Add(Me.nudMinutes)
        Me.PanAllPurpose.Controls.Add(Me.nudSeconds)
        Me.PanAllPurpose.Location = New System.Drawing.Point(3, 103)
        Me.PanAllPurpose.Name = "PanAllPurpose"
        Me.PanAllPurpose.Size = New System.Drawing.Size(677, 100)
        Me.PanAllPurpose.TabIndex = 71
        '
        'PanInterval
        '
        Me.PanInterval.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanInterval.Controls.Add(Me.LblInterval)
        Me.PanInterval.Controls.Add(Me.nudIntMinutes)
        Me.PanInterval.Controls.Add(Me.lblIntMinutes)
        Me.PanInterval.Controls.Add(Me.lblIntSeconds)
        Me.PanInterval.Controls.Add(Me.nudIntSeconds)
        Me.PanInterval.Location = New System.Drawing.Point(3, 203)
        Me.PanInterval.Name = "PanInterval"
        Me.PanInterval.Size = New System.Drawing.Size(677, 100)
        Me.PanInterval.TabIndex = 71
        '
        'PanChallenge
        '
        Me.PanChallenge.BackColor = System.Drawing.SystemColors.Info
        Me.PanChallenge.Controls.Add(Me.LblChallenge)
        Me.PanChallenge.Controls.Add(Me.NudChallengeMinutes)
        Me.PanChallenge.Controls.Add(Me.LblChallengeMinutes)
        Me.PanChallenge.Controls.Add(Me.LblChallengeSeconds)
        Me.PanChallenge.Controls.Add(Me.NudChallengeSeconds)
        Me.PanChallenge.Location = New System.Drawing.Point(3, 303)
        Me.PanChallenge.Name = "PanChallenge"
        Me.PanChallenge.Size = New System.Drawing.Size(677, 100)
        Me.PanChallenge.TabIndex = 71
        '
        'PanBreak
        '
        Me.PanBreak.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanBreak.Controls.Add(Me.LblBreakMinutes)
        Me.PanBreak.Controls.Add(Me.CbBreaks)
        Me.PanBreak.Controls.Add(Me.NudBreakMinutes)
        Me.PanBreak.Controls.Add(Me.LblBreak)
        Me.PanBreak.Controls.Add(Me.NudBreakSeconds)
        Me.PanBreak.Controls.Add(Me.LblBreakSeconds)
        Me.PanBreak.Location = New System.Drawing.Point(3, 403)
        Me.PanBreak.Name = "PanBreak"
        Me.PanBreak.Size = New System.Drawing.Size(677, 100)
        Me.PanBreak.TabIndex = 71
        '
        'PanClean
        '
        Me.PanClean.BackColor = System.Drawing.SystemColors.Info
        Me.PanClean.Controls.Add(Me.LblCleanUpSeconds)
        Me.PanClean.Controls.Add(Me.NudCleanUpMinutes)
        Me.PanClean.Controls.Add(Me.LblClean)
        Me.PanClean.Controls.Add(Me.LblCleanUpMinutes)
        Me.PanClean.Controls.Add(Me.NudCleanUpSeconds)
        Me.PanClean.Location = New System.Drawing.Point(3, 509)
        Me.PanClean.Name = "PanClean"
        Me.PanClean.Size = New System.Drawing.Size(677, 100)
        Me.PanClean.TabIndex = 71
        '
        'TimerSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(681, 676)
        Me.Controls.Add(Me.PanClean)
        Me.Controls.Add(Me.PanBreak)
        Me.Controls.Add(Me.PanChallenge)
        Me.Controls.Add(Me.PanInterval)
        Me.Controls.Add(Me.PanAllPurpose)
        Me.Controls.Add(Me.PanPrep)
        Me.Controls.Add(Me.CbSaveAll)
        Me.Controls.Add(Me.BtnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "TimerSetup"
        Me.Text = "Timer Setup"
        CType(Me.nudMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIntMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIntSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudBreakSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudBreakMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCleanUpSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudCleanUpMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudChallengeMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudChallengeSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudPrepSeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudPrepMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanPrep.ResumeLayout(False)
        Me.PanPrep.PerformLayout()
        Me.PanAllPurpose.ResumeLayout(False)
        Me.PanAllPurpose.PerformLayout()
        Me.PanInterval.ResumeLayout(False)
        Me.PanInterval.PerformLayout()
        Me.PanChallenge.ResumeLayout(False)
        Me.PanChallenge.PerformLayout()
        Me.PanBreak.ResumeLayout(False)
        Me.PanBreak.PerformLayout()
        Me.PanClean.ResumeLayout(False)
        Me.PanClean.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents nudMinutes As NumericUpDown
    Friend WithEvents nudSeconds As NumericUpDown
    Friend WithEvents nudIntMinutes As NumericUpDown
    Friend WithEvents nudIntSeconds As NumericUpDown
    Friend WithEvents lblMinutes1 As Label
    Friend WithEvents lblSeconds1 As Label
    Friend WithEvents lblIntMinutes As Label
    Friend WithEvents lblIntSeconds As Label
    Friend WithEvents BtnOk As Button
    Friend WithEvents LblBreakSeconds As Label
    Friend WithEvents LblBreakMinutes As Label
    Friend WithEvents NudBreakSeconds As NumericUpDown
    Friend WithEvents NudBreakMinutes As NumericUpDown
    Friend WithEvents LblCleanUpSeconds As Label
    Friend WithEvents LblCleanUpMinutes As Label
    Friend WithEvents NudCleanUpSeconds As NumericUpDown
    Friend WithEvents NudCleanUpMinutes As NumericUpDown
    Friend WithEvents NudChallengeMinutes As NumericUpDown
    Friend WithEvents NudChallengeSeconds As NumericUpDown
    Friend WithEvents LblChallengeMinutes As Label
    Friend WithEvents LblChallengeSeconds As Label
    Friend WithEvents CbBreaks As CheckBox
    Friend WithEvents LblAllPurpose As Label
    Friend WithEvents LblBreak As Label
    Friend WithEvents LblClean As Label
    Friend WithEvents LblChallenge As Label
    Friend WithEvents LblInterval As Label
    Friend WithEvents CbSaveAll As CheckBox
    Friend WithEvents NudPrepSeconds As NumericUpDown
    Friend WithEvents NudPrepMinutes As NumericUpDown
    Friend WithEvents LblPrep As Label
    Friend WithEvents LblPrepMinutes As Label
    Friend WithEvents LblPrepSeconds As Label
    Friend WithEvents PanPrep As Panel
    Friend WithEvents PanAllPurpose As Panel
    Friend WithEvents PanInterval As Panel
    Friend WithEvents PanChallenge As Panel
    Friend WithEvents PanBreak As Panel
    Friend WithEvents PanClean As Panel

End Class
