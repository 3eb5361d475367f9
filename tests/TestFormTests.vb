''' <summary>
''' The five test forms as a user meets them: each kind from its first question to the end of
''' the test and the high score table, then the rules of their answers, the End button, the
''' clock and the menus.
''' </summary>
Public Class TestFormTests
    Private Shared ReadOnly Green As Integer = Color.FromArgb(0, 192, 0).ToArgb()
    Private Shared ReadOnly Pink As Integer = Color.FromArgb(255, 159, 159).ToArgb()

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        CType(Find(f, name), Button).PerformClick()
    End Sub

    ''' <summary>The high score tables of a verb list are deleted, so a test starts them afresh.</summary>
    Private Shared Sub DeleteTables(ByVal list As String)
        IO.File.Delete(ScoreTable(1, list))
        IO.File.Delete(ScoreTable(2, list))
    End Sub

    Private Shared Function TopTen(ByVal list As String) As String()
        Return IO.File.ReadAllLines(ScoreTable(1, list))
    End Function

    ''' <summary>The right answer as a user gives it; the "~" before he, she or it is left out.</summary>
    Private Shared Function Plain(ByVal answer As String) As String
        Dim a As String = LatVerb.StripRTFcodes(answer)
        If Left(a, 1) = "~" Then a = Mid(a, 2)
        Return a
    End Function

    ''' <summary>The right answer as a wrong one shows it, with "~" as he/she/it.</summary>
    Private Shared Function ShownAnswer() As String
        Return LatVerb.StripRTFcodes(LatVerb.answer(0)).Replace("~he ", "he/she/it ").Replace("~she ", "he/she/it ").Replace("~it ", "he/she/it ")
    End Function

    ''' <summary>A principal parts question whose fourth part, in "-um", is left to fill in.</summary>
    Private Shared Sub QuestionWithOpenUmFourthPart(ByVal f As Form)
        QuestionWhere(f, Function() Not CType(Find(f, "_QuestionPP_3"), TextBox).ReadOnly AndAlso LatVerb.answer(3).EndsWith("um"))
    End Sub

    ''' <summary>Asks new questions, as the program sets them, until one fits.</summary>
    Private Shared Sub QuestionWhere(ByVal f As Form, ByVal fits As Func(Of Boolean))
        Do
            CallPrivate(f, "SetQuestion")
        Loop Until fits()
    End Sub

    ''' <summary>Checks the parse buttons of the code (person and number, tense, mood, voice).</summary>
    Private Shared Sub PickParse(ByVal f As Form, ByVal code As String)
        Dim d As Integer = Val(Left(code, 1))
        CType(Find(f, "_Moods_" & Mid(code, 3, 1)), RadioButton).Checked = True
        If d < 8 Then
            CType(Find(f, "_Number_" & If(d >= 5, 1, 0)), RadioButton).Checked = True
            CType(Find(f, "_Person_" & If(d >= 5, d - 5, Math.Min(d, 2))), RadioButton).Checked = True
        Else
            CType(Find(f, "_Number_" & d - 8), RadioButton).Checked = True
        End If
        CType(Find(f, "_Tenses_" & Mid(code, 2, 1)), RadioButton).Checked = True
        CType(Find(f, "_Voices_" & Mid(code, 4, 1)), RadioButton).Checked = True
    End Sub

    ''' <summary>Types the principal parts into the boxes left open.</summary>
    Private Shared Sub FillParts(ByVal f As Form)
        For i As Integer = 0 To 4
            Dim box As TextBox = Find(f, "_QuestionPP_" & i)
            If Not box.ReadOnly Then box.Text = LatVerb.answer(i)
        Next
    End Sub

    ''' <summary>Clicks the word buttons that make up the text, the longest that fits first.</summary>
    Private Shared Sub ClickWords(ByVal f As Form, ByVal text As String)
        Dim buttons = Enumerable.Range(0, 37).Select(Function(k) CType(Find(f, "_VPart_" & k), Button)).
            Where(Function(b) b.Visible AndAlso b.Enabled AndAlso b.Text <> "").OrderByDescending(Function(b) b.Text.Length).ToList()
        Do Until text = ""
            Dim rest As String = text
            Dim b As Button = buttons.First(Function(x) rest.StartsWith(x.Text) AndAlso
                (rest.Length = x.Text.Length OrElse " !".Contains(rest(x.Text.Length))))
            b.PerformClick()
            text = Trim(Mid(text, b.Text.Length + 1))
        Loop
    End Sub

    ''' <summary>Gives the right answer to the question on the test form, as a user does.</summary>
    Private Shared Sub AnswerRight(ByVal kind As Integer, ByVal f As Form)
        Select Case kind
            Case 0
                CallPrivate(f, "AnsMC_Click", Find(f, "_AnsMC_" & LatVerb.rightans), EventArgs.Empty)
                Return
            Case 1 : Find(f, "AnswerBox").Text = Plain(LatVerb.answer(0))
            Case 2 : PickParse(f, LatVerb.qcode)
            Case 3 : FillParts(f)
            Case 4 : ClickWords(f, Plain(LatVerb.answer(0)))
        End Select
        Click(f, "OK")
    End Sub

    ''' <summary>Asks for the next question and answers it rightly, until the test is over.</summary>
    Private Shared Sub FinishRight(ByVal kind As Integer, ByVal f As Form)
        Do While LatVerb.toask > 0
            If kind = 0 Then CallPrivate(f, "Question_Click", Find(f, "Question"), EventArgs.Empty) Else Click(f, "OK")
            AnswerRight(kind, f)
        Loop
    End Sub

    ''' <summary>
    ''' The end that every kind shares: after the tenth answer the test tells it is over, Setup
    ''' returns, and the result enters the high score table under the kind's letter.
    ''' </summary>
    Private Shared Sub AssertCompleted(ByVal kind As Integer, ByVal f As Form, ByVal list As String, Optional ByVal result As String = "9/10")
        Assert.Contains("MessageIs: You have completed this test.", Seen)
        WaitFor(Function() Form.ActiveForm Is App.SetUp, "the Setup panel")
        Assert.False(f.Visible)
        Assert.Equal("Well done!" & ChrW(13) & "You're in the top 10.", Find(App.WellDone, "_Message_0").Text)
        Dim first As String = TopTen(list)(4)
        Assert.StartsWith(" 1  Tester ", first)
        Assert.Equal(result, Trim(Mid(first, 55, 12)))
        Assert.Equal("mtapc"(kind) & "u", Mid(first, 70, 2))
    End Sub

    <Fact>
    Sub MultipleChoiceScoresTheRightPanelRefusesASecondClickAndMovesOn()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   DeleteTables("Demo List 1")
                   Dim f As Form = StartTest(0)
                   LatVerb.seconds = 60
                   CallPrivate(f, "Question_Click", Find(f, "Question"), EventArgs.Empty)
                   Assert.StartsWith("MessageW: You may not select a new question until you have answered the current one.", Seen.LastOrDefault())
                   Dim right As Integer = LatVerb.rightans
                   CallPrivate(f, "AnsMC_Click", Find(f, "_AnsMC_" & right), EventArgs.Empty)
                   Assert.Equal("1", Find(f, "Score2").Text)
                   Assert.Equal(Green, Find(f, "_AnsMC_" & right).BackColor.ToArgb())
                   CallPrivate(f, "AnsMC_Click", Find(f, "_AnsMC_" & (right + 1) Mod 5), EventArgs.Empty)
                   Assert.StartsWith("MessageW: You have already answered this question.", Seen.LastOrDefault())
                   Assert.Equal("1", Find(f, "Score2a").Text)

                   CallPrivate(f, "Question_Click", Find(f, "Question"), EventArgs.Empty)
                   Assert.Equal("2", Find(f, "QNum2").Text)
                   For k As Integer = 0 To 4
                       Assert.Equal(Color.Cyan.ToArgb(), Find(f, "_AnsMC_" & k).BackColor.ToArgb())
                   Next
                   right = LatVerb.rightans
                   Dim wrong As Integer = (right + 1) Mod 5
                   CallPrivate(f, "AnsMC_Click", Find(f, "_AnsMC_" & wrong), EventArgs.Empty)
                   Assert.Equal(Pink, Find(f, "_AnsMC_" & wrong).BackColor.ToArgb())
                   Assert.Equal(Green, Find(f, "_AnsMC_" & right).BackColor.ToArgb())
                   Assert.Equal("1", Find(f, "Score2").Text)
                   Assert.Equal("2", Find(f, "Score2a").Text)
                   Assert.Equal("50%", Find(f, "Percent").Text)

                   FinishRight(0, f)
                   AssertCompleted(0, f, "Demo List 1")
               End Sub)
    End Sub

    <Fact>
    Sub TypeInScoresARightAnswerShowsTheAnswerToAWrongOneAndTakesHeSheItForTilde()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   DeleteTables("Demo List 1")
                   Dim f As Form = StartTest(1)
                   LatVerb.seconds = 60
                   ' Case and outer spaces do not count.
                   Find(f, "AnswerBox").Text = " " & UCase(Plain(LatVerb.answer(0))) & " "
                   Click(f, "OK")
                   Assert.Equal("Correct", Find(f, "Answer1").Text)
                   Assert.Equal("1", Find(f, "Score2").Text)
                   Assert.Equal("Next", Find(f, "OK").Text)

                   Click(f, "OK")
                   Assert.Equal("2", Find(f, "QNum2").Text)
                   Dim shown As String = ShownAnswer()
                   Find(f, "AnswerBox").Text = "amo amas amat"
                   Click(f, "OK")
                   Assert.Equal("Wrong - the correct answer is :", Find(f, "Answer1").Text)
                   Assert.Equal(shown, Find(f, "Answer1b").Text)
                   Assert.Equal("1", Find(f, "Score2").Text)
                   Assert.Equal("2", Find(f, "Score2a").Text)

                   For Each pronoun As String In {"he", "she", "it"}
                       QuestionWhere(f, Function() Left(LatVerb.answer(0), 1) = "~")
                       Dim a As String = Plain(LatVerb.answer(0))
                       Find(f, "AnswerBox").Text = pronoun & Mid(a, InStr(a, " "))
                       Click(f, "OK")
                       Assert.Equal(pronoun & ": Correct", pronoun & ": " & Find(f, "Answer1").Text)
                       Click(f, "OK")
                   Next
                   AnswerRight(1, f)
                   FinishRight(1, f)
                   AssertCompleted(1, f, "Demo List 1")
               End Sub)
    End Sub

    ''' <summary>
    ''' English to Latin in the full version without 'Masculine only': a perfect passive with I,
    ''' you or we takes the feminine too, with they also the neuter; with he, she or it only the
    ''' gender of the pronoun is right.
    ''' </summary>
    <Fact>
    Sub TypeInEnglishToLatinTakesTheGenderVariantsOfAPerfectPassive()
        UI.Run(Sub()
                   StartProgram(1)
                   LoadList(VocabFile("Example List.txt"))
                   With App.SetUp
                       ._LangSel_1.Checked = True
                       ._VoicSel_1.CheckState = CheckState.Checked
                       ._VoicSel_0.CheckState = CheckState.Unchecked
                       .MascSel.CheckState = CheckState.Unchecked
                       ._TensSel_0.CheckState = CheckState.Unchecked
                       ._TensSel_2.CheckState = CheckState.Unchecked
                       ._MoodSel_2.CheckState = CheckState.Unchecked
                   End With
                   Dim f As Form = StartTest(1)
                   Dim tries() As String = {"0:us :a ", "5:i :ae ", "7:i :ae ", "7:i :a ", "3:a est:us est"}
                   For Each t As String In tries
                       Dim p() As String = Split(t, ":")
                       QuestionWhere(f, Function() Left(LatVerb.qcode, 1) = p(0) And InStr(Plain(LatVerb.answer(0)), p(1)) > 0)
                       Find(f, "AnswerBox").Text = Replace(Plain(LatVerb.answer(0)), p(1), p(2))
                       Click(f, "OK")
                       Assert.Equal(t & " " & If(p(0) = "3", "Wrong - the correct answer is :", "Correct"), t & " " & Find(f, "Answer1").Text)
                       Click(f, "OK")
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' The clock (Timer1) runs in a Parse test, so a right answer after a second has a score
    ''' above 0; a wrong pick shows the parse of the question in green.
    ''' </summary>
    <Fact>
    Sub ParseScoresTheRightPickAndShowsTheRightButtonsGreenAfterAWrongOne()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   DeleteTables("Demo List 1")
                   Dim f As Form = StartTest(2)
                   WaitFor(Function() LatVerb.seconds > 0, "the clock")
                   PickParse(f, LatVerb.qcode)
                   Click(f, "OK")
                   Assert.Equal("Correct", Find(f, "Answer1").Text)
                   Assert.Equal("1", Find(f, "Score2").Text)
                   Assert.True(Val(Find(f, "Total2").Text) > 0, "Total2 is " & Find(f, "Total2").Text)

                   Click(f, "OK")
                   Dim code As String = LatVerb.qcode
                   Dim wrongTense As String = If(Mid(code, 2, 1) = "0", "2", "0")
                   PickParse(f, Left(code, 1) & wrongTense & Mid(code, 3))
                   Click(f, "OK")
                   Assert.Equal("Wrong - correct answer in green above", Find(f, "Answer1").Text)
                   Dim d As Integer = Val(Left(code, 1))
                   Dim greens() As String = {"_Number_" & If(d >= 5, 1, 0), "_Person_" & If(d >= 5, d - 5, Math.Min(d, 2)),
                       "_Tenses_" & Mid(code, 2, 1), "_Moods_" & Mid(code, 3, 1), "_Voices_" & Mid(code, 4, 1)}
                   For Each name As String In greens
                       Assert.Equal(name & " green", name & If(Find(f, name).ForeColor.ToArgb() = Green, " green", " not green"))
                   Next
                   Assert.Equal(Color.White.ToArgb(), Find(f, "_Tenses_" & wrongTense).ForeColor.ToArgb())
                   Assert.Equal("2", Find(f, "Score2a").Text)

                   FinishRight(2, f)
                   AssertCompleted(2, f, "Demo List 1")
               End Sub)
    End Sub

    ''' <summary>
    ''' A perfect passive names the gender of he, she or it (person digit 2, 3 or 4), so a 3rd
    ''' singular pick is right for each of them, but not for a question in another person.
    ''' </summary>
    <Fact>
    Sub ParseTakesThirdSingularForSheAndItButNotForAnotherPerson()
        UI.Run(Sub()
                   StartProgram(1)
                   LoadList(VocabFile("Example List.txt"))
                   With App.SetUp
                       ._VoicSel_1.CheckState = CheckState.Checked
                       ._VoicSel_0.CheckState = CheckState.Unchecked
                       ._TensSel_0.CheckState = CheckState.Unchecked
                       ._TensSel_2.CheckState = CheckState.Unchecked
                       ._MoodSel_2.CheckState = CheckState.Unchecked
                   End With
                   Dim f As Form = StartTest(2)
                   For Each person As String In {"3", "4", "0", "5"}
                       QuestionWhere(f, Function() Left(LatVerb.qcode, 1) = person)
                       PickParse(f, "2301")
                       Click(f, "OK")
                       Assert.Equal(person & ": " & If(person >= "3" And person <= "4", "Correct", "Wrong - correct answer in green above"),
                                    person & ": " & Find(f, "Answer1").Text)
                       Click(f, "OK")
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Imperative forces 1st and Sing.; back on Indicative, a 1st singular question answered
    ''' with them, after 3rd had been picked, is right.
    ''' </summary>
    <Fact>
    Sub ParseTakesTheFirstSingularShownAfterImperativeAndBackToIndicative()
        UI.Run(Sub()
                   StartProgram(1)
                   LoadList(VocabFile("Demo List 1.txt"))
                   App.SetUp._MoodSel_2.CheckState = CheckState.Checked
                   Dim f As Form = StartTest(2)
                   QuestionWhere(f, Function() LatVerb.qcode = "0000")
                   For Each button As String In {"_Person_2", "_Moods_2", "_Moods_0"}
                       CType(Find(f, button), RadioButton).Checked = True
                   Next
                   Click(f, "OK")
                   Assert.Equal("Correct", Find(f, "Answer1").Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Principal parts (full version): the parts filled in score; a fourth part in "-us" for
    ''' one in "-um" is right, and stays green when another part is wrong.
    ''' </summary>
    <Fact>
    Sub PrincipalPartsScoreTheFilledPartsAndTakeAnUsFourthPart()
        UI.Run(Sub()
                   StartProgram(1)
                   LoadList(VocabFile("Example List.txt"))
                   DeleteTables("Example List")
                   Dim f As Form = StartTest(3)
                   LatVerb.seconds = 60
                   FillParts(f)
                   Click(f, "OK")
                   Assert.Equal("Correct", Find(f, "Answer1").Text)
                   Assert.Equal("1", Find(f, "Score2").Text)

                   Click(f, "OK")
                   QuestionWithOpenUmFourthPart(f)
                   Dim fourth As String = LatVerb.answer(3)
                   Dim us As String = Left(fourth, Len(fourth) - 2) & "us"
                   FillParts(f)
                   Find(f, "_QuestionPP_3").Text = us
                   Click(f, "OK")
                   Assert.Equal("Correct", Find(f, "Answer1").Text)

                   Click(f, "OK")
                   QuestionWithOpenUmFourthPart(f)
                   fourth = LatVerb.answer(3)
                   us = Left(fourth, Len(fourth) - 2) & "us"
                   FillParts(f)
                   Find(f, "_QuestionPP_3").Text = us
                   Find(f, "_QuestionPP_4").Text = "no such meaning"
                   Click(f, "OK")
                   Assert.StartsWith("Wrong - answer below", Find(f, "Answer1").Text)
                   Assert.Equal(us, Find(f, "_AnsPP_3").Text)
                   Assert.Equal(Color.Green.ToArgb(), Find(f, "_AnsPP_3").ForeColor.ToArgb())
                   Assert.Equal(Color.Red.ToArgb(), Find(f, "_AnsPP_4").ForeColor.ToArgb())

                   Click(f, "OK")
                   QuestionWithOpenUmFourthPart(f)
                   FillParts(f)
                   Find(f, "_QuestionPP_3").Text = "x" & Left(LatVerb.answer(3), Len(LatVerb.answer(3)) - 2) & "us"
                   Click(f, "OK")
                   Assert.StartsWith("Wrong - answer below", Find(f, "Answer1").Text)
                   Assert.Equal(LatVerb.answer(3), Find(f, "_AnsPP_3").Text)
                   Assert.Equal(Color.Red.ToArgb(), Find(f, "_AnsPP_3").ForeColor.ToArgb())
                   Assert.Equal("2/4", Find(f, "Score2").Text & "/" & Find(f, "Score2a").Text)

                   FinishRight(3, f)
                   AssertCompleted(3, f, "Example List", "8/10")
               End Sub)
    End Sub

    ''' <summary>
    ''' Click in: after "I" a second subject is refused, an auxiliary is taken; Clear last and
    ''' Clear all take words off; the right sentence, built word by word, scores.
    ''' </summary>
    <Fact>
    Sub ClickInBuildsOnlyAllowedWordsClearsAndScoresARightSentence()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   DeleteTables("Demo List 1")
                   Dim f As Form = StartTest(4)
                   LatVerb.seconds = 60
                   Dim box As Control = Find(f, "AnswerBox")
                   Click(f, "_VPart_0")
                   Click(f, "_VPart_2")
                   Assert.Equal("I", box.Text)
                   Click(f, "_VPart_24")
                   Assert.Equal("I will", box.Text)
                   Click(f, "AnswerClearLast")
                   Assert.Equal("I", box.Text)
                   Click(f, "_VPart_13")
                   Click(f, "AnswerClearAll")
                   Assert.Equal("", box.Text)

                   ClickWords(f, Plain(LatVerb.answer(0)))
                   Assert.Equal(Plain(LatVerb.answer(0)), box.Text)
                   Click(f, "OK")
                   Assert.Equal("Correct", Find(f, "Answer1b").Text)
                   Assert.Equal(Green, box.BackColor.ToArgb())
                   Assert.Equal("1", Find(f, "Score2").Text)

                   Click(f, "OK")
                   Assert.Equal("", box.Text)
                   Click(f, "OK")
                   Assert.Equal(Pink, box.BackColor.ToArgb())
                   Assert.Equal(ShownAnswer(),
                                Find(f, "Answer1b").Text)
                   Assert.Equal("2", Find(f, "Score2a").Text)

                   FinishRight(4, f)
                   AssertCompleted(4, f, "Demo List 1")
               End Sub)
    End Sub

    ''' <summary>
    ''' End (the Quit button): a question must be answered first in multiple choice and type in;
    ''' then Continue goes on with the test, Setup returns to the Setup panel, and the next Start
    ''' Test begins a new test.
    ''' </summary>
    <Fact>
    Sub EndWantsTheQuestionAnsweredThenContinueGoesOnAndSetupReturns()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   Dim f As Form = StartTest(1)
                   Click(f, "Quit")
                   Assert.StartsWith("MessageW: You must answer the current question before you can end this test." & ChrW(13) & ChrW(13) & "Type your answer", Seen.LastOrDefault())

                   StartProgram()
                   LoadDemo()
                   f = StartTest(0)
                   Click(f, "Quit")
                   Assert.StartsWith("MessageW: You must answer the current question before you can end this test." & ChrW(13) & ChrW(13) & "Click on one of the five", Seen.LastOrDefault())
                   AnswerRight(0, f)
                   Answer("Continue")
                   Click(f, "Quit")
                   Assert.StartsWith("MessageQc: Click 'Continue' to go on with this test.", Seen.LastOrDefault())
                   Pause(200)
                   Assert.True(f.Visible)
                   Assert.Equal(9, LatVerb.toask)
                   CallPrivate(f, "Question_Click", Find(f, "Question"), EventArgs.Empty)
                   Assert.Equal("2", Find(f, "QNum2").Text)

                   AnswerRight(0, f)
                   Answer("Setup")
                   Click(f, "Quit")
                   WaitFor(Function() Form.ActiveForm Is App.SetUp, "the Setup panel")
                   Assert.False(f.Visible)
                   Assert.Equal(2, Seen.Where(Function(s) s.StartsWith("MessageQc: ")).Count())

                   ' Start Test again sets up a new test, also when the hidden form still counts as
                   ' active, as Mono can leave it after its messages.
                   GetType(Form).GetField("is_active", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, True)
                   f = StartTest(0)
                   Assert.Equal(0, CInt(LatVerb.asked))
                   Assert.Equal("1", Find(f, "QNum2").Text)
                   Assert.Equal("0", Find(f, "Score2").Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' A timed test (easy) of each kind starts its countdown at the kind's seconds a question
    ''' times 10, and when it runs out the test ends.
    ''' </summary>
    <Fact>
    Sub ATimedTestOfEachKindEndsWhenItRunsOutOfTime()
        Dim seconds() As String = {"80", "200", "140", "240", "200"}
        UI.Run(Sub()
                   For kind As Integer = 0 To 4
                       StartProgram(1)
                       LoadList(VocabFile("Example List.txt"))
                       App.SetUp._TimeSel_1.Checked = True
                       Dim f As Form = StartTest(kind)
                       Assert.Equal(kind & ": " & seconds(kind), kind & ": " & Find(f, "TimeLeft2").Text)
                       Find(f, "TimeLeft2").Text = "1"
                       WaitFor(Function() Form.ActiveForm Is App.SetUp, "the end of the timed test " & kind)
                       Assert.Equal(kind & ": MessageIs: You have run out of time on this test.", kind & ": " & Seen.LastOrDefault())
                       Assert.False(f.Visible)
                   Next
               End Sub)
    End Sub

    ''' <summary>File > Exit on each test form asks first (No keeps the test); Sound > Sounds turns the sounds off and on.</summary>
    <Fact>
    Sub TheMenusOfEachTestFormWork()
        UI.Run(Sub()
                   For kind As Integer = 0 To 4
                       StartProgram(1)
                       LoadList(VocabFile("Example List.txt"))
                       Dim f As Form = StartTest(kind)
                       Dim items = f.Controls.OfType(Of MenuStrip)().First().Items.OfType(Of ToolStripMenuItem)().
                           SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripMenuItem)()).ToList()
                       Answer("No")
                       items.First(Function(i) i.Name = "mnuExit").PerformClick()
                       Assert.Equal(kind & ": MessageQs: Do you really want to quit?", kind & ": " & Seen.LastOrDefault())
                       Assert.True(f.Visible)
                       Dim sound As Boolean = LatVerb.nosound
                       items.First(Function(i) i.Name = "mnuWave").PerformClick()
                       Assert.Equal(Not sound, LatVerb.nosound)
                       items.First(Function(i) i.Name = "mnuWave").PerformClick()
                       Assert.Equal(sound, LatVerb.nosound)
                   Next
               End Sub)
    End Sub
End Class
