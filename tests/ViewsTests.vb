' Views: flash cards, challenge and competition, practice, whiteboard, text area, backgrounds and
' editing in place, on set files each test writes into its own data folder.
Public Class ViewsTests

    ''' <summary>
    ''' Each call reads TestApp.M at that moment, so the form after StartMain or Restart is always
    ''' the one used.
    ''' </summary>
    Private Shared ReadOnly M As Func(Of GartaZo.main) = Function() TestApp.M

    ''' <summary>A .qna set: one line "unit|lesson|custom|difficulty|front|back|number|x" per card.</summary>
    Private Shared Function QnaSet(folder As String, name As String, ParamArray cards() As String) As String
        Dim file = Path.Combine(folder, name)
        ' Each card "front|back" becomes "1|1||1|front|back|n|x" with n counting from 1, so
        ' "cat|gato" first gives "1|1||1|cat|gato|1|x", which is eight fields.
        Dim lines = cards.Select(Function(c, i) "1|1||1|" & c & "|" & (i + 1) & "|x")
        ' Every line ends with CRLF, including the last one.
        IO.File.WriteAllText(file, String.Join(vbCrLf, lines) & vbCrLf)
        Return file
    End Function

    ''' <summary>An .xml set as SetBuilder saves it (DtQnA.WriteXml).</summary>
    Private Shared Function XmlSet(folder As String, ParamArray cards() As String) As String
        ' The file is always set.xml, so a second call in the same folder overwrites the first
        ' set.
        Dim file = Path.Combine(folder, "set.xml")
        Dim ds As New GartaZo.DsQna()
        For i = 0 To cards.Length - 1
            Dim fb = cards(i).Split("|"c)
            ' The seven values go in the table's column order: unit, lesson, custom, difficulty,
            ' front, back and number.
            ds.Tables("DtQnA").Rows.Add("1", "1", "", "1", fb(0), fb(1), CStr(i + 1))
        Next
        ds.Tables("DtQnA").WriteXml(file)
        Return file
    End Function

    ''' <summary>The class's flash set (column 5), read as the start reads it.</summary>
    Private Shared Sub UseCards(file As String)
        ' The path is written before ReadCards so that ReadCards reads this set.
        M().DtClassesStr.Rows(0)(5) = file
        M().ReadCards()
    End Sub

    Private Shared Sub Click(c As Control)
        ' Control has no public PerformClick, so the protected OnClick is invoked to raise Click
        ' on picture boxes.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Fronts(count As Integer) As List(Of String)
        Dim seen As New List(Of String)
        For i = 1 To count
            ' Each card takes two forward clicks: the first shows the front, and the second shows
            ' the back. The front is read between them, so count is a number of cards, and more
            ' than the set holds wraps around.
            Mouse(M().btnForward, MouseButtons.Left)
            seen.Add(M().RtfFlash1.Text)
            Mouse(M().btnForward, MouseButtons.Left)
        Next
        Return seen
    End Function

    <Fact>
    Public Sub FlashCardsShowFrontThenBackAndStepForwardAndBack()
        Dim folder = TestApp.StartMain()
        Dim cards = QnaSet(folder, "animals.qna", "cat|gato", "dog|perro", "sun|sol")
        TestApp.Run(Sub()
                        UseCards(cards)
                        M().tmiFlashCards.PerformClick()
                        M().tmiFlashSequential.PerformClick()
                        Assert.True(M().RtfFlash1.Visible)
                        Assert.True(M().btnForward.Visible)
                        ' The first forward click shows only the front, with the back box empty.
                        Mouse(M().btnForward, MouseButtons.Left)
                        Assert.Equal("cat", M().RtfFlash1.Text)
                        Assert.Equal("", M().RtfFlash2.Text)
                        Mouse(M().btnForward, MouseButtons.Left)
                        Assert.Equal("gato", M().RtfFlash2.Text)
                        Mouse(M().btnForward, MouseButtons.Left)
                        Mouse(M().btnForward, MouseButtons.Left)
                        ' Two more clicks move past gato to the second card's front and back.
                        Assert.Equal("dog", M().RtfFlash1.Text)
                        Assert.Equal("perro", M().RtfFlash2.Text)
                        ' Back returns to the previous card's front with its back cleared again.
                        Mouse(M().btnBack, MouseButtons.Left)
                        Assert.Equal("cat", M().RtfFlash1.Text)
                        Assert.Equal("", M().RtfFlash2.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AutomatedFlashCardsStepByThemselves()
        Dim folder = TestApp.StartMain()
        Dim cards = QnaSet(folder, "animals.qna", "cat|gato", "dog|perro", "sun|sol")
        TestApp.Run(Sub()
                        UseCards(cards)
                        M().tmiFlashCards.PerformClick()
                        M().tmiAutomated.PerformClick()
                        ' Choosing Automated is expected to store 0 in column 66 and replace the
                        ' forward button with a pause button.
                        Assert.Equal("0", CStr(M().DtClassesInt.Rows(0)(66)))
                        Assert.True(M().btnPause.Visible)
                        Assert.False(M().btnForward.Visible)
                        M().tmiFaster.PerformClick()
                        M().tmiFaster.PerformClick()
                        ' Two Faster clicks are expected to show 2 on btnTime.
                        Assert.Equal("2", M().btnTime.Text)
                        ' Nothing is shown yet, so the non-empty text after the wait must come
                        ' from the automated step.
                        Assert.Equal("", M().RtfFlash1.Text)
                    End Sub)
        ' 2.6 s is longer than the 2 shown on btnTime, so at least one automatic step falls inside
        ' the wait.
        TestApp.Wait(2600)
        Assert.NotEqual("", TestApp.Run(Function() M().RtfFlash1.Text))
        TestApp.Run(Sub() M().tmiManual.PerformClick())
        ' After Manual, the card is recorded and then checked to be unchanged after the same 2.6
        ' s.
        Dim shown = TestApp.Run(Function() M().RtfFlash1.Text & "/" & M().RtfFlash2.Text)
        TestApp.Wait(2600)
        Assert.Equal(shown, TestApp.Run(Function() M().RtfFlash1.Text & "/" & M().RtfFlash2.Text))
        Assert.True(TestApp.Run(Function() M().btnForward.Visible))
    End Sub

    <Fact>
    Public Sub RandomOrderShowsEveryCardInAnotherOrderSequentialKeepsTheFileOrder()
        Dim folder = TestApp.StartMain()
        Dim names = {"a", "b", "c", "d", "e", "f", "g", "h"}
        Dim cards = QnaSet(folder, "letters.qna", names.Select(Function(n) n & "|" & n.ToUpper()).ToArray())
        TestApp.Run(Sub()
                        UseCards(cards)
                        M().tmiFlashCards.PerformClick()
                        M().tmiFlashRandom.PerformClick()
                        Dim random = Fronts(8)
                        ' Sorting the eight fronts gives back a–h, so each card appeared exactly
                        ' once. The next line then requires an order other than the file's.
                        Assert.Equal(names, random.OrderBy(Function(s) s).ToArray())
                        Assert.NotEqual(names, random.ToArray())
                        M().TmiStartOver.PerformClick()
                        ' Start over is expected to give the file order a to h.
                        Assert.Equal(names, Fronts(8).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub ChallengeRoundScoresAPointForEachCardAnswered()
        Dim folder = TestApp.StartMain()
        Dim cards = QnaSet(folder, "animals.qna", "cat|gato", "dog|perro", "sun|sol")
        TestApp.Run(Sub()
                        UseCards(cards)
                        M().tmiChallenge.PerformClick()
                        ' Challenge sets fullFlash to "yes" and shows only the left team's points.
                        Assert.Equal("yes", M().fullFlash)
                        Assert.True(M().btnLeftPoints.Visible)
                        Assert.True(M().btnGoal.Visible)
                        Assert.False(M().btnRightPoints.Visible)
                        ' Four forward clicks are two cards, each shown front then back, which
                        ' gives 2 points.
                        For i = 1 To 4
                            Mouse(M().btnForward, MouseButtons.Left)
                        Next
                        Assert.Equal("2", M().btnLeftPoints.Text)
                        Assert.NotEqual("", M().RtfFlash2.Text)
                        ' Goal resets the score to 0 and clears the card.
                        M().btnGoal.PerformClick()
                        Assert.Equal("0", M().btnLeftPoints.Text)
                        Assert.Equal("", M().RtfFlash1.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CompetitionShowsBothTeamsAndScoresEach()
        Dim folder = TestApp.StartMain()
        Dim cards = QnaSet(folder, "animals.qna", "cat|gato", "dog|perro", "sun|sol")
        TestApp.Run(Sub()
                        UseCards(cards)
                        M().TmiCompetition.PerformClick()
                        Assert.Equal("yes", M().TwoOnTwo)
                        Assert.True(M().btnRightPoints.Visible)
                        Assert.True(M().picTL.Visible)
                        Assert.True(M().picBR.Visible)
                        Mouse(M().btnForward, MouseButtons.Left)
                        Assert.NotEqual("", M().RtfFlash1.Text)
                        ' Each left click on a team's button adds one point to that team: two for
                        ' the right team and one for the left.
                        Mouse(M().btnRightPoints, MouseButtons.Left)
                        Mouse(M().btnRightPoints, MouseButtons.Left)
                        Mouse(M().btnLeftPoints, MouseButtons.Left)
                        Assert.Equal("2", M().btnRightPoints.Text)
                        Assert.Equal("1", M().btnLeftPoints.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub PracticeShowsTheChosenNumberOfQuestionsAndRevealsAnswers()
        Dim folder = TestApp.StartMain()
        Dim practice = QnaSet(folder, "practice.qna", "q1|a1", "q2|a2", "q3|a3", "q4|a4", "q5|a5", "q6|a6")
        TestApp.Run(Sub()
                        ' Column 7 of class 0 names the practice set.
                        M().DtClassesStr.Rows(0)(7) = practice
                        M().tmiPractice.PerformClick()
                        M().tmiShowPractice2.PerformClick()
                        M().TmiShow3.PerformClick()
                        ' Questions show as "n.  text" with two spaces, and the fourth box is
                        ' hidden because three were asked for.
                        Assert.Equal({"1.  q1", "2.  q2", "3.  q3"}, M().txtWarmups.Take(3).Select(Function(t) t.Text).ToArray())
                        Assert.False(M().txtWarmups(3).Visible)
                        Assert.Equal("", M().txtAnswers(1).Text)
                        ' A right click on the second question toggles its answer: shown, then
                        ' empty again.
                        Mouse(M().txtW2, MouseButtons.Right)
                        Assert.Equal("2.  a2", M().txtAnswers(1).Text)
                        Mouse(M().txtW2, MouseButtons.Right)
                        Assert.Equal("", M().txtAnswers(1).Text)
                        M().TmiReveal.PerformClick()
                        Assert.Equal({"1.  a1", "2.  a2", "3.  a3"}, M().txtAnswers.Take(3).Select(Function(t) t.Text).ToArray())
                        ' Next moves on to q4, numbered again from 1, and clears the answers.
                        Mouse(M().btnNextWU, MouseButtons.Left)
                        Assert.Equal("1.  q4", M().txtWarmups(0).Text)
                        Assert.Equal("", M().txtAnswers(0).Text)
                        ' Show2 shows two boxes and hides the third.
                        M().TmiShow2.PerformClick()
                        Assert.True(M().txtWarmups(1).Visible)
                        Assert.False(M().txtWarmups(2).Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub MultipleChoiceAsksOneQuestionAndMarksItsAnswer()
        Dim folder = TestApp.StartMain()
        Dim practice = QnaSet(folder, "practice.qna", "q1|a1", "q2|a2", "q3|a3", "q4|a4", "q5|a5")
        TestApp.Run(Sub()
                        M().DtClassesStr.Rows(0)(7) = practice
                        M().TmiMultipleChoice2.PerformClick()
                        Dim question = M().txtWarmups(0).Text
                        ' The question is one of q1 to q5, so its last character is the card
                        ' number.
                        Assert.StartsWith("1.  q", question)
                        ' The four choices start with "A.  " to "D.  ", which is four characters.
                        Assert.Equal({"A.  ", "B.  ", "C.  ", "D.  "}, M().txtWarmups.Skip(1).Select(Function(t) t.Text.Substring(0, 4)).ToArray())
                        M().TmiReveal.PerformClick()
                        Dim marked = M().txtWarmups.Skip(1).Where(Function(t) t.BackColor = Color.PaleGreen).ToList()
                        Assert.Single(marked)
                        ' Exactly one choice turns PaleGreen, and it ends in the question's digit.
                        ' For example, "1.  q3" marks the choice ending in "a3".
                        Assert.Equal(question.Substring(question.Length - 1), marked(0).Text.Substring(marked(0).Text.Length - 1))
                    End Sub)
    End Sub

    <Fact>
    Public Sub WhiteboardTextIsStillThereAfterARestart()
        Dim folder = TestApp.StartMain()
        TestApp.Run(Sub()
                        M().tmiWhiteBoard.PerformClick()
                        Assert.True(M().rtbWhiteBoard.Visible)
                        Assert.True(M().tmiWhiteBoard.Checked)
                        ' Setting Text directly, with no save step, is expected to be enough for
                        ' the text to survive the restart.
                        M().rtbWhiteBoard.Text = "Homework: page 12"
                    End Sub)
        TestApp.Restart()
        TestApp.Run(Sub() M().tmiWhiteBoard.PerformClick())
        Assert.Contains("Homework: page 12", TestApp.Run(Function() M().rtbWhiteBoard.Text))
    End Sub

    <Fact>
    Public Sub EmergencyProceduresShowsItsRtfOrSaysWhereToPutIt()
        Dim folder = TestApp.StartMain()
        TestApp.Run(Sub() M().TmiEmergencies.PerformClick())
        ' Before the file exists, the app's message is expected to name the file and the data
        ' folder.
        Assert.True(Said("Create an RTF file called EmergencyProcedures.rtf"))
        Assert.True(Said(folder))
        ' The file is written outside Run, between the two clicks.
        IO.File.WriteAllText(Path.Combine(folder, "EmergencyProcedures.rtf"), "{\rtf1\ansi Fire: leave by door B\par}")
        TestApp.Run(Sub()
                        M().TmiEmergencies.PerformClick()
                        Assert.True(M().rtbTextArea.Visible)
                        Assert.Contains("Fire: leave by door B", M().rtbTextArea.Text)
                        Assert.True(M().TmiEmergencies.Checked)
                        Assert.False(M().GbSeats(0).Visible)
                        ' Normal hides the text area and brings back the seats.
                        M().tmiNormal.PerformClick()
                        Assert.False(M().rtbTextArea.Visible)
                        Assert.True(M().GbSeats(0).Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ViewRtfFileShowsTheChosenFile()
        Dim folder = TestApp.StartMain()
        Dim file = Path.Combine(folder, "notes.rtf")
        IO.File.WriteAllText(file, "{\rtf1\ansi Bring a calculator\par}")
        TestApp.Answer(Sub(f)
                           ' the open-file dialog: type the name and press Open
                           Dim all As New List(Of Control)
                           Dim pending As New Queue(Of Control)({f})
                           While pending.Count > 0
                               For Each c As Control In pending.Dequeue().Controls
                                   all.Add(c)
                                   pending.Enqueue(c)
                               Next
                           End While
                           ' The exact ComboBox type (not a subclass) with empty text is taken to
                           ' be the file-name box.
                           all.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text = "").Text = file
                           TestApp.Press(f, "Open")
                       End Sub)
        TestApp.Run(Sub() M().tmiOpenRTF.PerformClick())
        TestApp.Run(Sub()
                        Assert.True(M().rtbTextArea.Visible)
                        Assert.Contains("Bring a calculator", M().rtbTextArea.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundColourChosenStaysAfterARestart()
        TestApp.StartMain()
        TestApp.Answer(Sub(f)
                           Dim bg = CType(f, GartaZo.BgImagesColors)
                           bg.CbColor.Checked = True
                           bg.CmbWebColor.SelectedIndex = bg.CmbWebColor.Items.IndexOf("PaleGreen")
                           bg.BtnOk.PerformClick()
                       End Sub)
        TestApp.Run(Sub() M().TmiBackgrounds.PerformClick())
        ' Colours are compared by ToArgb because a named Color and one built from ARGB values are
        ' not Equal even when they are the same colour.
        Assert.Equal(Color.PaleGreen.ToArgb(), TestApp.Run(Function() M().BackColor.ToArgb()))
        TestApp.Restart()
        Assert.Equal(Color.PaleGreen.ToArgb(), TestApp.Run(Function() M().BackColor.ToArgb()))
    End Sub

    <Fact>
    Public Sub BackgroundPictureFromTheBackgroundsFolderIsKeptByNameAndShownAfterARestart()
        Dim folder = TestApp.StartMain()
        Directory.CreateDirectory(Path.Combine(folder, "Backgrounds"))
        Using pic As New Bitmap(30, 20)
            pic.Save(Path.Combine(folder, "Backgrounds", "sky.png"), Imaging.ImageFormat.Png)
        End Using
        ' Two handlers are queued: the background dialog clicks browse, and the file dialog that
        ' browse opens takes the chosen path.
        TestApp.Answer(Sub(f)
                           Dim bg = CType(f, GartaZo.BgImagesColors)
                           ' picBrowseBgPics is a picture box with no PerformClick, so Click
                           ' raises its event.
                           Click(bg.picBrowseBgPics)
                           bg.BtnOk.PerformClick()
                       End Sub)
        TestApp.Answer(FileDialog(Path.Combine(folder, "Backgrounds", "sky.png")))
        TestApp.Run(Sub() M().TmiBackgrounds.PerformClick())
        ' Only the file name "sky.png" is stored in column 32, not the full path.
        Assert.Equal("sky.png", TestApp.Run(Function() M().DtClassesStr.Rows(0)(32)))
        TestApp.Restart()
        ' After the restart the 30-pixel-wide picture is loaded again from the Backgrounds folder,
        ' with no not-found message.
        Assert.Equal(30, TestApp.Run(Function() M().BackgroundImage.Width))
        Assert.False(Said("Background image not found"))
    End Sub

    <Fact>
    Public Sub AnEditMadeInPlaceShowsOnTheCard()
        Dim folder = TestApp.StartMain()
        Dim cards = QnaSet(folder, "animals.qna", "cat|gato", "dog|perro", "sun|sol")
        TestApp.Run(Sub()
                        UseCards(cards)
                        Mouse(M().btnForward, MouseButtons.Left)
                        ' The card's edit icon is clicked and editing is enabled before the text
                        ' is changed, and the test expects Save to be enabled then.
                        Click(M().PicEditF1)
                        M().TmiEnableEdit.PerformClick()
                        Assert.True(M().TmiSaveEdit.Enabled)
                        M().RtfFlash1.Text = "kitten"
                        M().TmiSaveEdit.PerformClick()
                        ' Reversing twice redraws the card from the set, so "kitten" must have
                        ' been saved into the set, not just left in the box.
                        M().btnReverse.PerformClick()
                        Assert.NotEqual("kitten", M().RtfFlash1.Text)
                        M().btnReverse.PerformClick()
                        Assert.Equal("kitten", M().RtfFlash1.Text)
                    End Sub)
    End Sub

    ' ---- the rules the jobs rest on ----

    <Fact>
    Public Sub BothSetFormatsAreReadAndQnaLinesWithoutEightFieldsAreSkipped()
        Dim folder = TestApp.StartMain()
        Dim xml = XmlSet(folder, "uno|one", "dos|two")
        Dim qna = Path.Combine(folder, "mixed.qna")
        ' The middle line has only six fields and is skipped, so the cards are red, then blue.
        IO.File.WriteAllText(qna, "1|1||1|red|rojo|1|x" & vbCrLf & "1|1||1|broken|line" & vbCrLf & "1|1||1|blue|azul|2|x" & vbCrLf)
        TestApp.Run(Sub()
                        UseCards(xml)
                        M().tmiFlashCards.PerformClick()
                        M().tmiFlashSequential.PerformClick()
                        ' The XML set holds two cards, so three fronts wrap around to "uno".
                        Assert.Equal({"uno", "dos", "uno"}, Fronts(3).ToArray())
                        M().DtClassesStr.Rows(0)(5) = qna
                        M().TmiStartOver.PerformClick()
                        Assert.Equal({"red", "blue", "red"}, Fronts(3).ToArray())
                        ' The back of the last card shown, red, is rojo.
                        Assert.Equal("rojo", M().RtfFlash2.Text)
                        ' a last line with no newline after it is a card too
                        IO.File.WriteAllText(qna, "1|1||1|red|rojo|1|x" & vbCrLf & "1|1||1|blue|azul|2|x")
                        ' Start over rereads the file, so the rewritten contents are used.
                        M().TmiStartOver.PerformClick()
                        Assert.Equal({"red", "blue", "red"}, Fronts(3).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub ReversedCardsShowTheBackFirst()
        Dim folder = TestApp.StartMain()
        Dim cards = QnaSet(folder, "animals.qna", "cat|gato", "dog|perro")
        TestApp.Run(Sub()
                        UseCards(cards)
                        M().tmiFlashCards.PerformClick()
                        M().TmiReverse.PerformClick()
                        ' Reverse stores 1 in column 69, and the back then shows first.
                        Assert.Equal("1", CStr(M().DtClassesInt.Rows(0)(69)))
                        Mouse(M().btnForward, MouseButtons.Left)
                        Assert.Equal("gato", M().RtfFlash1.Text)
                        Mouse(M().btnForward, MouseButtons.Left)
                        Assert.Equal("cat", M().RtfFlash2.Text)
                        ' Turning Reverse off swaps the current card in place: cat back on the
                        ' front, gato on the back.
                        M().TmiReverse.PerformClick()
                        Assert.Equal("cat", M().RtfFlash1.Text)
                        Assert.Equal("gato", M().RtfFlash2.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub APracticeSetShorterThanTheQuestionsAskedForShowsWhatItHas()
        Dim folder = TestApp.StartMain()
        Dim practice = QnaSet(folder, "short.qna", "q1|a1", "q2|a2")
        TestApp.Run(Sub()
                        M().DtClassesStr.Rows(0)(7) = practice
                        M().tmiShowPractice2.PerformClick()
                        ' Five questions are asked for but the set holds two, so only two boxes
                        ' show.
                        M().TmiShow5.PerformClick()
                        Assert.True(M().txtWarmups(1).Visible)
                        Assert.False(M().txtWarmups(2).Visible)
                        Assert.Equal("2.  q2", M().txtWarmups(1).Text)
                        M().TmiReveal.PerformClick()
                        ' Reveal fills only the answers that exist; the second is "2.  a2".
                        Assert.Equal("2.  a2", M().txtAnswers(1).Text)
                    End Sub)
    End Sub
End Class
