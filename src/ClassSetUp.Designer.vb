<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ClassSetUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassSetUp))
        Me.TlpOptions = New System.Windows.Forms.TableLayoutPanel()
        Me.LblClassName = New System.Windows.Forms.Label()
        Me.TxtClassName = New System.Windows.Forms.TextBox()
        Me.LblCourse = New System.Windows.Forms.Label()
        Me.TxtCourse = New System.Windows.Forms.TextBox()
        Me.LblPicFolder = New System.Windows.Forms.Label()
        Me.TxtPicFolder = New System.Windows.Forms.TextBox()
        Me.PicBrowsePics = New System.Windows.Forms.PictureBox()
        Me.LblStart = New System.Windows.Forms.Label()
        Me.TxtStart = New System.Windows.Forms.TextBox()
        Me.LblEnd = New System.Windows.Forms.Label()
        Me.TxtEnd = New System.Windows.Forms.TextBox()
        Me.CbHalfYear = New System.Windows.Forms.CheckBox()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.FbdPicFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.TlpOptions.SuspendLayout()
        CType(Me.PicBrowsePics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlpOptions
        '
        Me.TlpOptions.AutoSize = True
        Me.TlpOptions.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TlpOptions.ColumnCount = 3
        Me.TlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlpOptions.Controls.Add(Me.LblClassName, 0, 0)
        Me.TlpOptions.Controls.Add(Me.TxtClassName, 1, 0)
        Me.TlpOptions.Controls.Add(Me.LblCourse, 0, 1)
        Me.TlpOptions.Controls.Add(Me.TxtCourse, 1, 1)
        Me.TlpOptions.Controls.Add(Me.LblPicFolder, 0, 2)
        Me.TlpOptions.Controls.Add(Me.TxtPicFolder, 1, 2)
        Me.TlpOptions.Controls.Add(Me.PicBrowsePics, 2, 2)
        Me.TlpOptions.Controls.Add(Me.LblStart, 0, 3)
        Me.TlpOptions.Controls.Add(Me.TxtStart, 1, 3)
        Me.TlpOptions.Controls.Add(Me.LblEnd, 0, 4)
        Me.TlpOptions.Controls.Add(Me.TxtEnd, 1, 4)
        Me.TlpOptions.Controls.Add(Me.CbHalfYear, 1, 5)
        Me.TlpOptions.Controls.Add(Me.BtnOk, 1, 6)
        Me.TlpOptions.Controls.Add(Me.BtnCancel, 2, 6)
        Me.TlpOptions.Location = New System.Drawing.Point(8, 8)
        Me.TlpOptions.Name = "TlpOptions"
        Me.TlpOptions.RowCount = 7
        Me.TlpOptions.TabIndex = 0
        '
        'LblClassName
        '
        Me.LblClassName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblClassName.AutoSize = True
        Me.LblClassName.Name = "LblClassName"
        Me.LblClassName.TabIndex = 0
        Me.LblClassName.Text = "Class name:"
        '
        'TxtClassName
        '
        Me.TxtClassName.Name = "TxtClassName"
        Me.TxtClassName.Size = New System.Drawing.Size(400, 26)
        Me.TxtClassName.TabIndex = 1
        '
        'LblCourse
        '
        Me.LblCourse.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblCourse.AutoSize = True
        Me.LblCourse.Name = "LblCourse"
        Me.LblCourse.TabIndex = 2
        Me.LblCourse.Text = "Course name:"
        '
        'TxtCourse
        '
        Me.TxtCourse.Name = "TxtCourse"
        Me.TxtCourse.Size = New System.Drawing.Size(400, 26)
        Me.TxtCourse.TabIndex = 3
        '
        'LblPicFolder
        '
        Me.LblPicFolder.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblPicFolder.AutoSize = True
        Me.LblPicFolder.Name = "LblPicFolder"
        Me.LblPicFolder.TabIndex = 4
        Me.LblPicFolder.Text = "Student picture folder:"
        '
        'TxtPicFolder
        '
        Me.TxtPicFolder.Name = "TxtPicFolder"
        Me.TxtPicFolder.Size = New System.Drawing.Size(400, 26)
        Me.TxtPicFolder.TabIndex = 5
        '
        'PicBrowsePics
        '
        Me.PicBrowsePics.Image = My.Resources.Resources.browse
        Me.PicBrowsePics.Name = "PicBrowsePics"
        Me.PicBrowsePics.Size = New System.Drawing.Size(30, 30)
        Me.PicBrowsePics.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrowsePics.TabIndex = 6
        Me.PicBrowsePics.TabStop = False
        '
        'LblStart
        '
        Me.LblStart.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblStart.AutoSize = True
        Me.LblStart.Name = "LblStart"
        Me.LblStart.TabIndex = 7
        Me.LblStart.Text = "School year starts (m.dd):"
        '
        'TxtStart
        '
        Me.TxtStart.Name = "TxtStart"
        Me.TxtStart.Size = New System.Drawing.Size(100, 26)
        Me.TxtStart.TabIndex = 8
        '
        'LblEnd
        '
        Me.LblEnd.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblEnd.AutoSize = True
        Me.LblEnd.Name = "LblEnd"
        Me.LblEnd.TabIndex = 9
        Me.LblEnd.Text = "School year ends (m.dd):"
        '
        'TxtEnd
        '
        Me.TxtEnd.Name = "TxtEnd"
        Me.TxtEnd.Size = New System.Drawing.Size(100, 26)
        Me.TxtEnd.TabIndex = 10
        '
        'CbHalfYear
        '
        Me.CbHalfYear.AutoSize = True
        Me.CbHalfYear.Name = "CbHalfYear"
        Me.CbHalfYear.TabIndex = 11
        Me.CbHalfYear.Text = "Show summer birthdays as half birthdays"
        Me.CbHalfYear.UseVisualStyleBackColor = True
        '
        'BtnOk
        '
        Me.BtnOk.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BtnOk.AutoSize = True
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.TabIndex = 12
        Me.BtnOk.Text = "Ok"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.AutoSize = True
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.TabIndex = 13
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'ClassSetUp
        '
        Me.AcceptButton = Me.BtnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.TlpOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ClassSetUp"
        Me.Padding = New System.Windows.Forms.Padding(8)
        Me.Text = "Class Options"
        Me.TlpOptions.ResumeLayout(False)
        Me.TlpOptions.PerformLayout()
        CType(Me.PicBrowsePics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TlpOptions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblClassName As System.Windows.Forms.Label
    Friend WithEvents TxtClassName As System.Windows.Forms.TextBox
    Friend WithEvents LblCourse As System.Windows.Forms.Label
    Friend WithEvents TxtCourse As System.Windows.Forms.TextBox
    Friend WithEvents LblPicFolder As System.Windows.Forms.Label
    Friend WithEvents TxtPicFolder As System.Windows.Forms.TextBox
    Friend WithEvents PicBrowsePics As System.Windows.Forms.PictureBox
    Friend WithEvents LblStart As System.Windows.Forms.Label
    Friend WithEvents TxtStart As System.Windows.Forms.TextBox
    Friend WithEvents LblEnd As System.Windows.Forms.Label
    Friend WithEvents TxtEnd As System.Windows.Forms.TextBox
    Friend WithEvents CbHalfYear As System.Windows.Forms.CheckBox
    Friend WithEvents BtnOk As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents FbdPicFolder As System.Windows.Forms.FolderBrowserDialog
End Class
