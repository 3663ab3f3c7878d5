' A Windows Forms dialog whose designer half declares its child controls: picture boxes, numeric
' up-downs, labels, text and rich text boxes, radio buttons, check boxes, panels, buttons and a
' tooltip. Dispose releases the designer's component container before the base form cleans up. Two
' further public members hold a text box array and an untyped value for other code to read or set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClassRules
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base cleanup run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched. The Nothing check covers a form whose container was
            ' never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base Form disposal runs on both paths and disposes the child controls along with the
            ' form.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so their events can be handled with Handles clauses. Friend access lets
    ''' any code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents PicOther As PictureBox
    Friend WithEvents PicGoldStar As PictureBox
    Friend WithEvents PicTalkingOk As PictureBox
    Friend WithEvents PicTask As PictureBox
    Friend WithEvents PicFoodRed As PictureBox
    Friend WithEvents PicPrepared As PictureBox
    Friend WithEvents PicCellRed As PictureBox
    Friend WithEvents PicFoodYellow As PictureBox
    Friend WithEvents PicFoodGreen As PictureBox
    Friend WithEvents PicTalking1 As PictureBox
    Friend WithEvents PicTalkingG As PictureBox
    Friend WithEvents PicCellYellow As PictureBox
    Friend WithEvents PicCellGreen As PictureBox
    Friend WithEvents PicTalkingRed As PictureBox
    Friend WithEvents PicExitRed As PictureBox
    Friend WithEvents PicExitYellow As PictureBox
    Friend WithEvents PicExitGreen As PictureBox
    Friend WithEvents PicCleanUp As PictureBox
    ''' <summary>
    ''' NumericUpDown exposes its Value as Decimal, limited to its Minimum to Maximum range.
    ''' </summary>
    Friend WithEvents NudPoints As NumericUpDown
    Friend WithEvents LblTitle As Label
    Friend WithEvents RtbRule As RichTextBox
    Friend WithEvents LblPoints As Label
    Friend WithEvents BtnOk As Button
    Friend WithEvents PicSelected As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents NudMinutes As NumericUpDown
    Friend WithEvents TxtConsequence1 As TextBox
    Friend WithEvents TxtConsequence2 As TextBox
    Friend WithEvents TxtConsequence3 As TextBox
    Friend WithEvents TxtConsequence4 As TextBox
    Friend WithEvents TxtConsequence5 As TextBox
    Friend WithEvents TxtConsequence6 As TextBox
    Friend WithEvents TxtConsequence7 As TextBox
    Friend WithEvents TxtConsequence8 As TextBox
    Friend WithEvents NudTrigger As NumericUpDown
    Friend WithEvents BtnCancel As Button
    ''' <summary>
    ''' Radio buttons uncheck one another only when they share the same parent container.
    ''' </summary>
    Friend WithEvents RbNever As RadioButton
    Friend WithEvents RbWhenAllowed As RadioButton
    Friend WithEvents RbAlways As RadioButton
    Friend WithEvents CbApplyAll As CheckBox
    Friend WithEvents PicExitBreak As PictureBox
    Friend WithEvents PicCellBreak As PictureBox
    Friend WithEvents PicFoodBreak As PictureBox
    Friend WithEvents PicTalkBreak As PictureBox
    Friend WithEvents BtnExport As Button
    Friend WithEvents RtbExport As RichTextBox
    Friend WithEvents CbPrompt As CheckBox
    Friend WithEvents LblCustom As Label
    Friend WithEvents PicExitRestrictions As PictureBox
    Friend WithEvents TxtCustom2 As TextBox
    Friend WithEvents LblBreakIcons As Label
    Friend WithEvents TxtCustom1 As TextBox
    Friend WithEvents TxtCustom0 As TextBox
    Friend WithEvents TxtCustom3 As TextBox
    Friend WithEvents TxtCustom4 As TextBox
    Friend WithEvents LblShowBorders As Label
    Friend WithEvents LblPromptInternventions As Label
    Friend WithEvents LblDoNotLeave As Label
    Friend WithEvents CbTeachable As CheckBox
    Friend WithEvents CbAddPoint As CheckBox
    Friend WithEvents TxtTitle As TextBox
    Friend WithEvents LblDescription As Label
    Friend WithEvents CbAutoBan As CheckBox
    Friend WithEvents PicTardy As PictureBox
    Friend WithEvents PanCell As Panel
    Friend WithEvents PanFood As Panel
    Friend WithEvents PanTalk As Panel
    Friend WithEvents PanPrepClean As Panel
    Friend WithEvents PanOther As Panel
    Friend WithEvents PanGoldStar As Panel
    Friend WithEvents PanBreak As Panel
    Friend WithEvents PanExitRestrictions As Panel
    Friend WithEvents PanExit As Panel
    Friend WithEvents PanCustom As Panel
    Friend WithEvents PanBorders As Panel
    Friend WithEvents PanOptions As Panel
    Friend WithEvents PanExport As Panel
    Friend WithEvents PanDescription As Panel
    Friend WithEvents CbPrepClean As CheckBox
    Friend WithEvents NudAdd As NumericUpDown

    ''' <summary>
    ''' This array is declared without bounds and is not WithEvents, so it is Nothing until assigned
    ''' and its elements cannot use Handles clauses.
    ''' </summary>
    Public TxtCustomRules() As TextBox
    ''' <summary>
    ''' An auto-implemented property with no modifier, so it is Public. It starts as Nothing, and
    ''' because it is typed Object, readers must cast it to use it.
    ''' </summary>
    Property Selection As Object
End Class
