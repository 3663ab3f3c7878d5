Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents fbdSetFolder As FolderBrowserDialog
    Friend WithEvents mnuMain As MenuStrip
    Friend WithEvents tmiClasses As ToolStripMenuItem
    Friend WithEvents tmiClass1 As ToolStripMenuItem
    Friend WithEvents tmiClass2 As ToolStripMenuItem
    Friend WithEvents tmiFlashCards As ToolStripMenuItem
    Friend WithEvents TmiTimers As ToolStripMenuItem
    Friend WithEvents tmiCountDown As ToolStripMenuItem
    Friend WithEvents tmiLayouts As ToolStripMenuItem
    Friend WithEvents lblName09 As Label
    Friend WithEvents lblName07 As Label
    Friend WithEvents lblName06 As Label
    Friend WithEvents lblName05 As Label
    Friend WithEvents lblName04 As Label
    Friend WithEvents lblName03 As Label
    Friend WithEvents lblName02 As Label
    Friend WithEvents lblName01 As Label
    Public WithEvents seat06 As PictureBox
    Public WithEvents seat05 As PictureBox
    Public WithEvents seat00 As PictureBox
    Public WithEvents seat04 As PictureBox
    Public WithEvents seat09 As PictureBox
    Public WithEvents seat03 As PictureBox
    Public WithEvents seat02 As PictureBox
    Public WithEvents seat07 As PictureBox
    Public WithEvents seat01 As PictureBox
    Friend WithEvents lblName19 As Label
    Friend WithEvents lblName18 As Label
    Friend WithEvents lblName15 As Label
    Friend WithEvents lblName17 As Label
    Friend WithEvents lblName16 As Label
    Friend WithEvents lblName14 As Label
    Friend WithEvents lblName13 As Label
    Friend WithEvents lblName12 As Label
    Friend WithEvents lblName11 As Label
    Friend WithEvents lblName10 As Label
    Public WithEvents seat16 As PictureBox
    Public WithEvents seat15 As PictureBox
    Public WithEvents seat14 As PictureBox
End Class
