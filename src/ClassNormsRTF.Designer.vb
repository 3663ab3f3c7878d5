<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassNormsRTF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassNormsRTF))
        Me.RtbClassNorms = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RtbClassNorms
        '
        Me.RtbClassNorms.Location = New System.Drawing.Point(32, 38)
        Me.RtbClassNorms.Name = "RtbClassNorms"
        Me.RtbClassNorms.Size = New System.Drawing.Size(891, 663)
        Me.RtbClassNorms.TabIndex = 0
        Me.RtbClassNorms.Text = ""
        '
        'ClassNormsRTF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 736)
        Me.Controls.Add(Me.RtbClassNorms)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ClassNormsRTF"
        Me.Text = "ClassNormsRTF"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RtbClassNorms As RichTextBox
End Class
