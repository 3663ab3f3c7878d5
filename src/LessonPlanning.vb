' Designer-generated half of a Windows Forms dialog for lesson planning. It declares the form's
' controls and some form-level state, and disposes the form's component container before the base
' form when the form is disposed. The controls include eight numbered activity rows, each with a
' rich text box, combo box, numeric up-down and two picture boxes. Public arrays are declared
' alongside so those rows can be handled by index.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class LessonPlanning
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs if disposing the
        ' component container throws, so the window handle and child controls are always released.
        Try
            ' When disposing is False the call comes from finalization, so managed components must
            ' not be touched. The container is Nothing when no designer component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses. Friend
    ''' makes the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents BtnSaveClose As Button
    Friend WithEvents LblCourse As Label
    Friend WithEvents LblLesson As Label
    Friend WithEvents LblTargets As Label
    Friend WithEvents LblDescriptions As Label
    ''' <summary>
    ''' The activity controls are numbered 0 to 7 and line up across kinds: RtbActivity0 pairs with
    ''' NudAct0, CbActivity0, PicTalk0 and PicCell0.
    ''' </summary>
    Friend WithEvents RtbActivity0 As RichTextBox
    Friend WithEvents RtbTarget As RichTextBox
    Friend WithEvents RtbReflection As RichTextBox
    Friend WithEvents LblReflection As Label
    Friend WithEvents RtbActivity1 As RichTextBox
    Friend WithEvents RtbActivity2 As RichTextBox
    Friend WithEvents RtbActivity3 As RichTextBox
    Friend WithEvents RtbActivity4 As RichTextBox
    Friend WithEvents RtbActivity5 As RichTextBox
    Friend WithEvents LblActivities As Label
    Friend WithEvents BtnCancel As Button
    Friend WithEvents CmbLesson As ComboBox
    Friend WithEvents LblUnit As Label
    Friend WithEvents CmbUnit As ComboBox
    Friend WithEvents BtnNew As Button
    Friend WithEvents RtbDates As RichTextBox
    Friend WithEvents LblDates As Label
    Friend WithEvents LblFlashFile As Label
    Friend WithEvents LblPracticeFile As Label
    Friend WithEvents picBrowseFlash As PictureBox
    Friend WithEvents picBrowseWarmups As PictureBox
    Friend WithEvents ofdLesson As OpenFileDialog
    Friend WithEvents sfdSave As SaveFileDialog
    Friend WithEvents fbdCourseFiles As FolderBrowserDialog
    Friend WithEvents LblPracticeInstructions As Label
    Friend WithEvents LblFlashInstructions As Label
    Friend WithEvents RtbFlashInstructions As RichTextBox
    Friend WithEvents RtbPracticeInstructions As RichTextBox
    Friend WithEvents ToolTip1 As ToolTip
    ''' <summary>
    ''' A NumericUpDown value is a Decimal, so code reading an activity's time gets a Decimal, not
    ''' an Integer.
    ''' </summary>
    Friend WithEvents NudAct0 As NumericUpDown
    Friend WithEvents NudAct1 As NumericUpDown
    Friend WithEvents NudAct2 As NumericUpDown
    Friend WithEvents NudAct3 As NumericUpDown
    Friend WithEvents NudAct4 As NumericUpDown
    Friend WithEvents NudAct5 As NumericUpDown
    Friend WithEvents LblActTime As Label
    Friend WithEvents RtbActivity6 As RichTextBox
    Friend WithEvents NudAct6 As NumericUpDown
    Friend WithEvents RtbActivity7 As RichTextBox
    Friend WithEvents NudAct7 As NumericUpDown
    Friend WithEvents BtnSave As Button
    Friend WithEvents CbActivity0 As ComboBox
    Friend WithEvents CmsDescriptions As ContextMenuStrip
    Friend WithEvents CbActivity1 As ComboBox
    Friend WithEvents CbActivity2 As ComboBox
    Friend WithEvents CbActivity3 As ComboBox
    Friend WithEvents CbActivity4 As ComboBox
    Friend WithEvents CbActivity5 As ComboBox
    Friend WithEvents CbActivity6 As ComboBox
    Friend WithEvents CbActivity7 As ComboBox
    Friend WithEvents PicTalk0 As PictureBox
    Friend WithEvents PicTalk1 As PictureBox
    Friend WithEvents PicTalk2 As PictureBox
    Friend WithEvents PicTalk3 As PictureBox
    Friend WithEvents PicTalk4 As PictureBox
    Friend WithEvents PicTalk5 As PictureBox
    Friend WithEvents PicTalk6 As PictureBox
    Friend WithEvents PicTalk7 As PictureBox
    Friend WithEvents BtnImport As Button
    Friend WithEvents BtnExport As Button
    Friend WithEvents TxtCourse As TextBox
    Friend WithEvents PicCell0 As PictureBox
    Friend WithEvents PicCell1 As PictureBox
    Friend WithEvents PicCell2 As PictureBox
    Friend WithEvents PicCell3 As PictureBox
    Friend WithEvents PicCell4 As PictureBox
    Friend WithEvents PicCell5 As PictureBox
    Friend WithEvents PicCell6 As PictureBox
    Friend WithEvents PicCell7 As PictureBox
    Friend WithEvents CbAutoCell As CheckBox
    Friend WithEvents CbAutoTalk As CheckBox
    Friend WithEvents RtbFlashFile As RichTextBox
    Friend WithEvents RtbPracticeFile As RichTextBox
    Friend WithEvents BtnRenameDelete As Button
    Friend WithEvents LblWarning As Label
    Friend WithEvents PanSwitch As Panel
    Friend WithEvents BtnDelete As Button

    ''' <summary>
    ''' These Integer fields start at 0 until assigned, so 0 is also what a fresh form reports as
    ''' the selected course and lesson.
    ''' </summary>
    Public SelectedCourse As Integer
    Public selectedLesson As Integer
    ''' <summary>
    ''' These String fields start as Nothing, not an empty string, until they are assigned.
    ''' </summary>
    Dim NewFile As String
    Dim LessonChanged As String
    Dim unitChanged As String
    ''' <summary>
    ''' These arrays are declared with no bounds, so each is Nothing until an array is assigned to
    ''' it. Indexing one before that throws a NullReferenceException.
    ''' </summary>
    Public RtbActivities() As RichTextBox
    Public CbActivities() As ComboBox
    Public NudActivities() As NumericUpDown
    Public PicTalk() As PictureBox
    Public PicCell() As PictureBox
    ''' <summary>
    ''' An Integer index that starts at 0, which is also the number of the first activity row.
    ''' </summary>
    Dim WhichActivity As Integer
End Class
