<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DataFolders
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataFolders))
        Me.Lbl = New System.Windows.Forms.Label()
        Me.FbdDataFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.PicDataFolder = New System.Windows.Forms.PictureBox()
        Me.TxtFolder = New System.Windows.Forms.TextBox()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        CType((Me.PicDataFolder), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl
        '
        Me.Lbl.AutoSize = True
        Me.Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl.Location = New System.Drawing.Point(40, 11)
        Me.Lbl.Name = "Lbl"
        Me.Lbl.Size = New System.Drawing.Size(793, 144)
        Me.Lbl.TabIndex = 0
        Me.Lbl.Text = resources.GetString("Lbl.Text")
        '
        'FbdDataFolder
        '
        '
        'PicDataFolder
        '
        Me.PicDataFolder.Image = My.Resources.Resources.browse
        Me.PicDataFolder.Location = New System.Drawing.Point(764, 181)
        Me.PicDataFolder.Name = "PicDataFolder"
        Me.PicDataFolder.Size = New System.Drawing.Size(50, 49)
        Me.PicDataFolder.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicDataFolder.TabIndex = 1
        Me.PicDataFolder.TabStop = False
        '
        'TxtFolder
        '
        Me.TxtFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFolder.Location = New System.Drawing.Point(46, 181)
        Me.TxtFolder.Name = "TxtFolder"
        Me.TxtFolder.Size = New System.Drawing.Size(697, 41)
        Me.TxtFolder.TabIndex = 2
        '
        'BtnOk
        '
        Me.BtnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Location = New System.Drawing.Point(280, 247)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(131, 60)
        Me.BtnOk.TabIndex = 3
        Me.BtnOk.Text = "Ok"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(436, 247)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(131, 60)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'DataFolders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 344)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.TxtFolder)
        Me.Controls.Add(Me.PicDataFolder)
        Me.Controls.Add(Me.Lbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DataFolders"
        Me.Text = "Set the initial data folder"
        CType((Me.PicDataFolder), System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl As System.Windows.Forms.Label
    Friend WithEvents FbdDataFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PicDataFolder As System.Windows.Forms.PictureBox
    Friend WithEvents TxtFolder As System.Windows.Forms.TextBox
    Friend WithEvents BtnOk As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
