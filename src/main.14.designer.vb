Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtnSkip As Button
    Friend WithEvents CmsTimer As ContextMenuStrip
    Friend WithEvents TmiSetTimersRc As ToolStripMenuItem
    Friend WithEvents TmiCountDownRc As ToolStripMenuItem
    Friend WithEvents TmiCountUpRc As ToolStripMenuItem
    Friend WithEvents TmiIntervalRc As ToolStripMenuItem
    Friend WithEvents TmiResetRc As ToolStripMenuItem
    Friend WithEvents TmiBreakNowRc As ToolStripMenuItem
    Friend WithEvents TmiEndBreakRc As ToolStripMenuItem
    Friend WithEvents btnGoal As Button
    Friend WithEvents tmiLoadOtherClass As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass0 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass1 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass2 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass3 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass4 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass5 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass6 As ToolStripMenuItem
    Friend WithEvents TmiLayoutsClass7 As ToolStripMenuItem
    Friend WithEvents TmiLayout0A As ToolStripMenuItem
    Friend WithEvents TmiLayout0B As ToolStripMenuItem
    Friend WithEvents TmiLayout0C As ToolStripMenuItem
    Friend WithEvents TmiLayout0D As ToolStripMenuItem
    Friend WithEvents TmiLayout0E As ToolStripMenuItem
    Friend WithEvents TmiLayout0F As ToolStripMenuItem
    Friend WithEvents TmiLayout1A As ToolStripMenuItem
    Friend WithEvents TmiLayout1B As ToolStripMenuItem
    Friend WithEvents TmiLayout1C As ToolStripMenuItem
    Friend WithEvents TmiLayout1D As ToolStripMenuItem
    Friend WithEvents TmiLayout1E As ToolStripMenuItem
    Friend WithEvents TmiLayout1F As ToolStripMenuItem
    Friend WithEvents TmiLayout2A As ToolStripMenuItem
    Friend WithEvents TmiLayout2B As ToolStripMenuItem
    Friend WithEvents TmiLayout2C As ToolStripMenuItem
    Friend WithEvents TmiLayout2D As ToolStripMenuItem
    Friend WithEvents TmiLayout2E As ToolStripMenuItem
    Friend WithEvents TmiLayout2F As ToolStripMenuItem
    Friend WithEvents TmiLayout3A As ToolStripMenuItem
    Friend WithEvents TmiLayout3B As ToolStripMenuItem
    Friend WithEvents TmiLayout3C As ToolStripMenuItem
    Friend WithEvents TmiLayout3D As ToolStripMenuItem
    Friend WithEvents TmiLayout3E As ToolStripMenuItem
    Friend WithEvents TmiLayout3F As ToolStripMenuItem
    Friend WithEvents TmiLayout4A As ToolStripMenuItem
    Friend WithEvents TmiLayout4B As ToolStripMenuItem
    Friend WithEvents TmiLayout4C As ToolStripMenuItem
    Friend WithEvents TmiLayout4D As ToolStripMenuItem
    Friend WithEvents TmiLayout4E As ToolStripMenuItem

End Class
