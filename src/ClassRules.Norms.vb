' Edits one class's norms and consequences on a dialog that reads and writes main's tables
' directly. DtRules(SelectedClass) holds 24 norm rows, each with a title, an icon resource key,
' points and a description. DtConsequences holds one row of 21 settings per class. Clicking a norm
' icon first stores the shown norm back into its row and then loads the clicked one, so the Rule
' field tracks which row the boxes belong to. Ok stores both, can copy them to all eight classes,
' and then calls main.SaveClass; Export writes both to a rich text file.
Imports GartaZo.export

Partial Public Class ClassRules
    Inherits System.Windows.Forms.Form

    Public CR As String = "Classrules"
    ''' <summary>
    ''' Default norms in DtRules column order: title, icon resource key, points, description. Rows 0
    ''' to 12 are the exit, cell, food and talking levels, rows 18 to 22 are the custom norms and
    ''' row 23 is Tardy, the same order as the sender list in PicRule_Click.
    ''' </summary>
    Public rules As Object(,) = New Object(,) {
        {"Emergency Only", "ExitRed", 0, "Leaving and returning can disrupt learning and should be minimized. Be sure to make good use of time between classes or wait for a break"},
        {"Responsible Exit", "ExitYellow", 0, "Minimizes classroom disruptions with no more than one student out at a time. Be sure to log out and back in without disrupting the learning"},
        {"Exit OK", "ExitGreen", 0, "This is the best time to leave with permission. Be sure to log out and back in."},
        {"No Cell Phones", "CellRed", 0, "Cell phones are not allowed at this time.  Please silence and leave in your backpack. Check/send/receive messages between classes or during break."},
        {"Educational Cell Use", "CellYellow", 0, "Cell phones are allowed at this time for educational purposes only."},
        {"Cell Phones Ok", "CellGreen", 0, "Cell phones are allowed at this time, but must be used responsibly.  Do not play music, videos, games, etc.  Don't take video or pictures without permission.  Class with excessive violations will lose privileges"},
        {"No Food/Drink", "FoodRed", 0, "Do not eat or drink in class at this time.  Snacking can be disruptive and messy. Please snack between classes, before/after school, or durning lunch time. Exceptions: cough drops and bottled water (has a lid)."},
        {"Responsible Food/Drink", "FoodYellow", 0, "Responsible food/drink means that it cannot disrupt learning. Wrappers should not noisy, It should not cause trips get water, wash hands, throw away garbage outside of break time and clean-up time."},
        {"Food/Drink OK", "FoodGreen", 0, "Food/drink is allowed at this time. Please clean up after yourselves."},
        {"No Talking", "talkingRed", 0, "Talking is not allowed at this time.  We are currently working silently and individually or taking a test.  Please be respectful of other learners"},
        {"One at a Time", "talking1", 0, "Talking is now limited to one person at a time.  We are having one class-wide conversation.  Speakers will be selected randomly or manually by raised hands."},
        {"Group Work", "talkingG", 0, "Talking is now limited to selected work groups of two or more. This is not time to socialize."},
        {"Talking OK", "talkingGreen", 0, "Talking is allowed at this time.  Some socializing is a normal and expected part of the school experience."},
        {"Clean Up", "BackPack", 0, "Make sure to leave your work space/desk clean."},
        {"Prepared for Class", "Prepared", 0, "Come to class prepared to learn.  Bring with you any expected items such as pencil/pen, paper, notebook, textbook, etc.  Also be at your assigned station/desk on time."},
        {"On Task", "Task", 0, "Be on task when expected.  Make the most out of every minute designated for learning. If a teacher has to stand near you or redirect you, you may lose a point"},
        {"Other", "other", 0, "All other disruptions may result in a loss of a point including all other school rules."},
        {"Gold Stars", "goldstar", 0, "Gold Stars are awarded to students for outstanding achievements and contributions to the class including tutoring others, insightful questions, running flash cards or practice, etc."},
        {"Respect for others", "other", 0, "Be polite, courteous, and kind."},
        {"Respect for property", "other", 0, "Take care of school/personal property and assist others accordingly"},
        {"Respect for learning", "other", 0, "Follow class norms as directed by the teacher--take turns, raise hands, learn and help learn"},
        {"Be Safe", "other", 0, "Follow all class safety procedures and avoid/report possible dangers"},
        {"", "other", 0, ""},
        {"Tardy", "TardyBell", 0, "Be punctual.  Arriving late to class can be disruptive and may require repeated instruction"}}

    ''' <summary>
    ''' Default consequence settings in the column order that FillBoxesConsequences reads. Entries 0
    ''' to 7 are the texts, then minutes, trigger, the four break levels, the permission mode and
    ''' the flags. The break levels 2, 2, 2, 3 select the green key of each BreakKeys row.
    ''' </summary>
    Public Consequences As String() = New String() {"Teacher calls home", "Conference with teacher after class", "New seat assignment", "Additional Assignment", "Extended cell phone ban", "Extended Food/drink ban", "Time out in solution center", "You get one more chance.", 10, 3, 2, 2, 2, 3, 1, 1, "", 1, 0, 0, 0}


    ''' <summary>
    ''' Default names of the custom norm rows, in the order of TxtCustom0 to TxtCustom4.
    ''' </summary>
    Public CustomRules As String() = New String() {"Respect for others", "Respect for property", "Respect for learning", "Be Safe", ""}
    ''' <summary>
    ''' Guard that is "no" while FillBoxesRules fills the custom boxes, so their TextChanged events
    ''' do not write back into the table mid-load.
    ''' </summary>
    Dim RulesLoaded As String = "no"

    Private Sub ClassRules_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RelativeSizing()
        'format above main:
        Location = New Point(main.Location.X + (main.Width - Me.Width) / 2, main.Location.Y + (main.Height - Me.Height) / 2)

        ' Starts on row 0, the red exit norm. The consequences row is chosen by SelectedClass
        ' alone and needs no row index.
        FillBoxesRules(0)
        FillBoxesConsequences()


    End Sub
    ''' <summary>
    ''' Row whose values the title, points and text boxes hold. SaveRule writes to this row, so it
    ''' must only change in FillBoxesRules, after the previous row has been saved.
    ''' </summary>
    Dim Rule As Integer = 0

    Public Sub New()


        ' This call is required by the designer.
        InitializeComponent()
        ' Built after InitializeComponent because the boxes exist only then. Index i of this array
        ' stands for rule row 18 + i everywhere in the class.
        TxtCustomRules = New TextBox() {TxtCustom0, TxtCustom1, TxtCustom2, TxtCustom3, TxtCustom4}

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Shows row ruleRow of the class's norms; the custom norm names (rows 18 to 22) stay in
    ''' TxtCustom0-4.
    ''' </summary>
    Private Sub FillBoxesRules(ruleRow As Integer)
        ' Setting the custom boxes' Text below raises TextChanged, which this flag suppresses.
        RulesLoaded = "no"
        Rule = ruleRow
        TxtTitle.Text = main.DtRules(main.SelectedClass).Rows(Rule)(0)
        ' Column 1 names a resource. GetObject returns Nothing for an unknown name, which leaves
        ' the picture box empty.
        PicSelected.Image = My.Resources.ResourceManager.GetObject(main.DtRules(main.SelectedClass).Rows(Rule)(1))
        NudPoints.Value = main.DtRules(main.SelectedClass).Rows(Rule)(2)
        RtbRule.Text = main.DtRules(main.SelectedClass).Rows(Rule)(3)
        For i As Integer = 0 To 4
            ' The custom names are refreshed on every load, not only when a custom row is the one
            ' shown.
            TxtCustomRules(i).Text = main.DtRules(main.SelectedClass).Rows(18 + i)(0)
        Next
        RulesLoaded = "yes"
    End Sub

    ''' <summary>
    ''' The break icons (consequences 10 to 13) by level, as main shows them.
    ''' </summary>
    Dim BreakKeys(,) As String = {{"ExitRed", "ExitYellow", "ExitGreen", "ExitGreen"}, {"CellRed", "CellYellow", "CellGreen", "CellGreen"}, {"FoodRed", "FoodYellow", "FoodGreen", "FoodGreen"}, {"talkingRed", "talking1", "talkingG", "talkingGreen"}}

    Private Sub FillBoxesConsequences()
        ' One consequences row per class, indexed directly by SelectedClass.
        Dim row As DataRow = main.DtConsequences.Rows(main.SelectedClass)
        Dim consequences() As TextBox = {TxtConsequence1, TxtConsequence2, TxtConsequence3, TxtConsequence4, TxtConsequence5, TxtConsequence6, TxtConsequence7, TxtConsequence8}
        For i As Integer = 0 To 7
            consequences(i).Text = row(i)
        Next
        NudMinutes.Value = row(8)
        NudTrigger.Value = row(9)
        Dim breakIcons() As PictureBox = {PicExitBreak, PicCellBreak, PicFoodBreak, PicTalkBreak}
        For i As Integer = 0 To 3
            ' Stored as Integer so PicBreak_Click can do arithmetic on it and use it as a
            ' BreakKeys column. For example, a cell level of 1 shows "CellYellow".
            breakIcons(i).Tag = CInt(row(10 + i))
            breakIcons(i).Image = My.Resources.ResourceManager.GetObject(BreakKeys(i, breakIcons(i).Tag))
        Next
        ' Column 14 holds 0, 1 or 2, and exactly one of the three radio buttons matches it.
        RbNever.Checked = (row(14) = 0)
        RbWhenAllowed.Checked = (row(14) = 1)
        RbAlways.Checked = (row(14) = 2)
        ' Val compares text and numeric cell values alike, so "1" and 1 both tick the box.
        CbAutoBan.Checked = (Val(row(15)) = 1)
        CbPrompt.Checked = (Val(row(16)) = 1)
        CbTeachable.Checked = (Val(row(17)) = 1)
        CbAddPoint.Checked = (Val(row(18)) = 1)
        NudAdd.Value = row(19)
        CbPrepClean.Checked = (Val(row(20)) = 1)
        ' Cleared on each fill, so copying to all classes happens only if it is ticked again
        ' before Ok.
        CbApplyAll.Checked = False
    End Sub

    ''' <summary>
    ''' Keeps the shown norm's boxes in its row; a custom norm's name also goes to its TxtCustom box.
    ''' </summary>
    Private Sub SaveRule()
        main.DtRules(main.SelectedClass).Rows(Rule)(0) = TxtTitle.Text
        ' Column 1, the icon key, is never written here, so a norm keeps its icon.
        main.DtRules(main.SelectedClass).Rows(Rule)(2) = NudPoints.Value
        main.DtRules(main.SelectedClass).Rows(Rule)(3) = RtbRule.Text
        ' Mirrors a custom norm's title into its box. This raises TxtCustom_TextChanged, which
        ' writes the same text to the same cell again.
        If Rule >= 18 And Rule <= 22 Then TxtCustomRules(Rule - 18).Text = TxtTitle.Text
    End Sub

    Private Sub SaveConsequences()
        Dim row As DataRow = main.DtConsequences.Rows(main.SelectedClass)
        Dim consequences() As TextBox = {TxtConsequence1, TxtConsequence2, TxtConsequence3, TxtConsequence4, TxtConsequence5, TxtConsequence6, TxtConsequence7, TxtConsequence8}
        For i As Integer = 0 To 7
            row(i) = consequences(i).Text
        Next
        row(8) = NudMinutes.Value
        row(9) = NudTrigger.Value
        row(10) = PicExitBreak.Tag
        row(11) = PicCellBreak.Tag
        row(12) = PicFoodBreak.Tag
        row(13) = PicTalkBreak.Tag
        ' If more than one radio button were checked, Always wins over WhenAllowed; with neither
        ' checked, the mode is 0.
        row(14) = If(RbAlways.Checked, 2, If(RbWhenAllowed.Checked, 1, 0))
        row(15) = If(CbAutoBan.Checked, 1, 0)
        row(16) = If(CbPrompt.Checked, 1, 0)
        row(17) = If(CbTeachable.Checked, 1, 0)
        row(18) = If(CbAddPoint.Checked, 1, 0)
        row(19) = NudAdd.Value
        row(20) = If(CbPrepClean.Checked, 1, 0)
    End Sub

    ''' <summary>
    ''' Each rule icon (and custom norm box) shows its row of the rules array.
    ''' </summary>
    Private Sub PicRule_Click(sender As Object, e As EventArgs) Handles PicExitRed.Click, PicExitYellow.Click, PicExitGreen.Click, PicCellRed.Click, PicCellYellow.Click, PicCellGreen.Click, PicFoodRed.Click, PicFoodYellow.Click, PicFoodGreen.Click, PicTalkingRed.Click, PicTalking1.Click, PicTalkingG.Click, PicTalkingOk.Click, PicCleanUp.Click, PicPrepared.Click, PicTask.Click, PicOther.Click, PicGoldStar.Click, TxtCustom0.Click, TxtCustom1.Click, TxtCustom2.Click, TxtCustom3.Click, TxtCustom4.Click, PicTardy.Click
        ' Saves before Rule changes, otherwise edits to the shown norm would be lost.
        SaveRule()
        ' The position of the sender in this list is the row number. For example, PicTardy is at
        ' position 23 and TxtCustom2 at position 20.
        FillBoxesRules(Array.IndexOf(New Object() {PicExitRed, PicExitYellow, PicExitGreen, PicCellRed, PicCellYellow, PicCellGreen, PicFoodRed, PicFoodYellow, PicFoodGreen, PicTalkingRed, PicTalking1, PicTalkingG, PicTalkingOk, PicCleanUp, PicPrepared, PicTask, PicOther, PicGoldStar, TxtCustom0, TxtCustom1, TxtCustom2, TxtCustom3, TxtCustom4, PicTardy}, sender))
    End Sub

    Private Sub TxtCustom_TextChanged(sender As Object, e As EventArgs) Handles TxtCustom0.TextChanged, TxtCustom1.TextChanged, TxtCustom2.TextChanged, TxtCustom3.TextChanged, TxtCustom4.TextChanged
        If RulesLoaded = "yes" Then
            ' The position in TxtCustomRules gives the custom row, so TxtCustom3 edits row 21.
            Dim i As Integer = Array.IndexOf(TxtCustomRules, sender)
            main.DtRules(main.SelectedClass).Rows(18 + i)(0) = sender.Text
            ' Keeps the title box in step when the renamed norm is the one shown.
            If Rule = 18 + i Then TxtTitle.Text = sender.Text
        End If
    End Sub

    ''' <summary>
    ''' A break icon steps through its levels: red, yellow, green (talking: four levels).
    ''' </summary>
    Private Sub PicBreak_Click(sender As Object, e As EventArgs) Handles PicExitBreak.Click, PicCellBreak.Click, PicFoodBreak.Click, PicTalkBreak.Click
        Dim i As Integer = Array.IndexOf(New Object() {PicExitBreak, PicCellBreak, PicFoodBreak, PicTalkBreak}, sender)
        ' Exit, cell and food cycle through 3 levels, talking through 4. For example, talking
        ' level 3 gives (3+1) Mod 4 = 0, showing "talkingRed", and exit level 2 gives 0, showing
        ' "ExitRed".
        sender.Tag = (sender.Tag + 1) Mod If(i = 3, 4, 3)
        sender.Image = My.Resources.ResourceManager.GetObject(BreakKeys(i, sender.Tag))
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        ' Both saves come first so the current boxes are in the tables before any copying.
        SaveRule()
        SaveConsequences()
        If CbApplyAll.Checked Then
            ' Copies all 24 rule rows and the consequences row of the selected class into classes
            ' 0 to 7, the selected class included. Assigning ItemArray copies the values rather
            ' than linking the rows.
            For cl As Integer = 0 To 7
                For r As Integer = 0 To 23
                    main.DtRules(cl).Rows(r).ItemArray = main.DtRules(main.SelectedClass).Rows(r).ItemArray
                Next
                main.DtConsequences.Rows(cl).ItemArray = main.DtConsequences.Rows(main.SelectedClass).ItemArray
            Next
        End If
        main.SaveClass()
        If main.fullFlash = "no" And main.warmupsOn = "no" And main.TextAreaOn = "no" Then main.PictureSetter()
        Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Close()
    End Sub

    ' "Open As Rich Text File": the norms and consequences written to the class-norms file (DtClassesStr
    ' 17, under CD), which ClassNormsRTF shows
    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles BtnExport.Click
        Dim norms As New RichTextBox
        For r As Integer = 0 To 23
            ' Rows with an empty title are skipped, such as the blank fifth custom norm in the
            ' defaults.
            If main.DtRules(main.SelectedClass).Rows(r)(0) <> "" Then
                ' Each norm is written as "Title (points)", then its text, then a blank line. For
                ' example: "Tardy (0)" followed by its description.
                norms.AppendText(main.DtRules(main.SelectedClass).Rows(r)(0) & " (" & main.DtRules(main.SelectedClass).Rows(r)(2) & ")" & Environment.NewLine & main.DtRules(main.SelectedClass).Rows(r)(3) & Environment.NewLine & Environment.NewLine)
            End If
        Next
        For c As Integer = 0 To 7
            ' Only the eight consequence texts are exported, numbered 1 to 8; the settings columns
            ' are not.
            norms.AppendText(CStr(c + 1) & ". " & main.DtConsequences.Rows(main.SelectedClass)(c) & Environment.NewLine)
        Next
        ' The file name comes from column 17 of the class's DtClassesStr row, under the folder
        ' main.CD. SaveFile with no type argument writes rich text.
        norms.SaveFile(main.CD & main.DtClassesStr.Rows(main.SelectedClass)(17))
        ClassNormsRTF.ShowDialog()
        ClassNormsRTF.BringToFront()
    End Sub

End Class
