''' <summary>
''' Drives the Setup panel through the shared steps (StartProgram, LoadDemo, LoadList, StartTest)
''' and checks what LatVerb holds and which messages reach Seen. Loading is tried with the demo
''' list, a list picked through the file dialog and a set of faulty lists. The range box, the
''' contents list, the option boxes, the presets and the test types are checked against the LatVerb
''' masks and counts through AssertInStep. Start Test is pressed with one missing choice at a time
''' to show the order of its refusals, and then with every choice made so that a test opens.
''' </summary>
Public Class SetupTests
    <Fact>
    Sub TheDemoLoadsItsListWithContentsAndDefaultRange()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   Assert.True(LatVerb.loaded)
                   Assert.Equal("Demo List 1", App.SetUp.FileVLoaded2.Text)
                   ' The default range covers every list of the demo, 1-3, which matches the three
                   ' contents lines counted next.
                   Assert.Equal("1-3", App.SetUp.VocabSel.Text)
                   Assert.Equal(3, App.SetUp.ContentList.Items.Count)
                   Assert.Equal(15, LatVerb.P)
                   ' The demo load puts no message at all into Seen.
                   Assert.Empty(Seen)
               End Sub)
    End Sub

    ''' <summary>
    ''' A full-version list in another folder, opened through the file dialog (whose path has "/"
    ''' under Mono), shows its own name, and View Scores starts its high score tables.
    ''' </summary>
    <Fact>
    Sub AListOpenedThroughTheFileDialogKeepsItsNameForTheHighScores()
        ' Both tables are named after the list's title and not its temp path, so they are deleted
        ' before the load; the final Exists check then proves that View Scores created them.
        Dim tables() As String = {ScoreTable(1, "My Verbs"), ScoreTable(2, "My Verbs")}
        UI.Run(Sub()
                   Array.ForEach(tables, AddressOf IO.File.Delete)
                   StartProgram(1)
                   ' ListFile writes the file to the temp folder, so the title shown on Setup must
                   ' come from the file name, My Verbs.
                   LoadList(ListFile("My Verbs", "* Latin Verb Master Data File"))
                   Assert.Equal("My Verbs", App.SetUp.FileVLoaded2.Text)
                   App.SetUp.ViewScores.PerformClick()
                   Assert.True(App.HighScore.Visible)
                   Assert.True(tables.All(AddressOf IO.File.Exists))
               End Sub)
    End Sub

    ''' <summary>
    ''' A full-version load of a faulty file shows the message of its fault (FileError's code, or
    ''' the header's) and loads nothing.
    ''' </summary>
    <Fact>
    Sub AFaultyListShowsItsFileErrorAndLoadsNothing()
        Dim header As String = "* Latin Verb Master Data File"
        ' Each row pairs a file with text its first message must contain; only the first row has a
        ' bad header and expects a MessageEs, and the others expect a line error.
        Dim faults(,) As String = {
            {ListFile("BadHeader", "* Latin Verb Data File"), "MessageEs: This is not a Latin Verb Master verb list file."},
            {ListFile("Bad2", header, "mone,,,warn,1"), "You have omitted an item, its meaning, or its verb list number."},
            {ListFile("Bad6", header, "mone [x],,,warn,,,1"), "Square brackets may be used only after the English Present Stem."},
            {ListFile("Bad4", header, "mone,,,warn,,,101"), "Verb list numbers must be in the range 1 to 100."},
            {ListFile("Bad8", header, "horta,-,-,encourage,,,1"), "A Latin Deponent or Semi-Deponent verb must have a Perfect Stem."},
            {ListFile("Bad3", header, "mone,,,warn,,,1,2"), "You have too many comma separators in this line."},
            {ListFile("Bad5", header, "mone,,,warn [x,,,1"), "You have an incorrectly used square bracket in this line."},
            {ListFile("Bad7", header, "#x Title"), "which must contain a verb list number (1-100) followed by a space and a description of the contents of the list."}}
        UI.Run(Sub()
                   StartProgram(1)
                   ' GetUpperBound(0) is 7 for the eight rows, so every file is tried in turn.
                   For i As Integer = 0 To faults.GetUpperBound(0)
                       ' Seen is cleared for each file so that Seen(0) is that file's first
                       ' message and the count below belongs to that load alone.
                       Seen.Clear()
                       LoadList(faults(i, 0))
                       ' Carriage returns become spaces and double spaces become single, so the
                       ' expected text, written on one line, still matches a message broken over
                       ' lines.
                       Assert.Contains(faults(i, 1), Seen(0).Replace(ControlChars.Cr, " ").Replace("  ", " "))
                       If i > 0 Then
                           Assert.StartsWith("MessageE: 'Latin Verb Master' data file error" & ControlChars.Cr & "at line 13", Seen(0))
                           Assert.Equal("MessageEs: 'Latin Verb Master' can not start without a valid verb list file.", Seen(1))
                       End If
                       ' The header fault gives one message and each line fault gives two.
                       Assert.Equal(If(i = 0, 1, 2), Seen.Count)
                       ' The file path is passed as the assertion's message so that a failure
                       ' names the row.
                       Assert.False(LatVerb.loaded, faults(i, 0))
                       ' LoadFile_Click then shows no file as loaded.
                       Assert.True(LatVerb.usererr, faults(i, 0))
                       ' A failed load leaves no contents lines and an empty range box.
                       Assert.Empty(App.SetUp.ContentList.Items)
                       Assert.Equal("", App.SetUp.VocabSel.Text)
                   Next
               End Sub)
    End Sub

    ''' <summary>Presses Enter in the range box and gives the message shown, or "" if none.</summary>
    Private Shared Function EnterRange(ByVal range As String) As String
        ' Seen is cleared first so that Single below sees only the message of this key press.
        Seen.Clear()
        App.SetUp.VocabSel.Text = range
        ' ChrW(13), Enter, goes straight to the private key handler, so the range is judged at
        ' once.
        CallPrivate(App.SetUp, "VocabSel_KeyPress", App.SetUp.VocabSel, New KeyPressEventArgs(ChrW(13)))
        ' Single fails the test if one Enter gives more than one message.
        Return If(Seen.Count = 0, "", Seen.Single())
    End Function

    <Fact>
    Sub TheRangeBoxKeepsGoodRangesAndRefusesBadOnes()
        UI.Run(Sub()
                   ' A full-version load of lists 1 to 4, then of the demo's lists 1 to 3.
                   StartProgram(1)
                   LoadList(VocabFile("Example List.txt"))
                   ' This second load replaces the first, which is why 1-4 is refused below even
                   ' though Example List has a list 4.
                   LoadList(VocabFile("Demo List 1.txt"))
                   Assert.Equal("", EnterRange("1-2"))
                   Assert.Equal("1-2", App.SetUp.VocabSel.Text)
                   Assert.Equal(12, LatVerb.nw)
                   ' Each bad range gets the same MessageE and stays in the box: reversed ends, an
                   ' empty item, a non-number, a list past 3 and a number far past 3.
                   For Each bad As String In {"2-1", "1,,2", "x", "1-4", "40000"}
                       Assert.StartsWith("MessageE: The range of verb lists you have chosen does not make sense.", EnterRange(bad))
                       Assert.Equal(bad, App.SetUp.VocabSel.Text)
                   Next
                   ' Lists 1 and 3 hold 5 + 3 items.
                   Assert.Equal("MessageEs: At least 10 items must be included in the test.", EnterRange(" 3 , 1,"))
                   ' Even a refused range is tidied: the spaces and the trailing comma go and the
                   ' lists are sorted, so " 3 , 1," becomes 1,3; it is refused only because its 5
                   ' + 3 = 8 items are fewer than 10.
                   Assert.Equal("1,3", App.SetUp.VocabSel.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AContentsLineAddsItsNumberToTheRange()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   ' The default range is replaced, an edited one is added to.
                   App.SetUp.ContentList.SelectedIndex = 2
                   ' Picking contents line index 2, which is list 3, replaces the default 1-3 with
                   ' 3.
                   Assert.Equal("3", App.SetUp.VocabSel.Text)
                   App.SetUp.ContentList.SelectedIndex = 1
                   ' Picking line index 1 then adds list 2 after the range already edited, which
                   ' gives 3,2.
                   Assert.Equal("3,2", App.SetUp.VocabSel.Text)
                   Assert.Equal("", EnterRange(App.SetUp.VocabSel.Text))
                   ' Enter sorts 3,2 and joins neighbouring lists into the run 2-3, unlike 1,3,
                   ' whose lists are not neighbours.
                   Assert.Equal("2-3", App.SetUp.VocabSel.Text)
               End Sub)
    End Sub

    ''' <summary>The mask the boxes named prefix0 to prefix(n - 1) show: bit i for each ticked box i.</summary>
    Private Shared Function Ticked(ByVal prefix As String, ByVal n As Integer) As Integer
        Dim mask As Integer = 0
        For i As Integer = 0 To n - 1
            ' 2 ^ i is a Double that += turns back into an Integer; with boxes 0, 2 and 3 ticked
            ' the mask is 1 + 4 + 8 = 13.
            If CType(Find(App.SetUp, prefix & i), CheckBox).Checked Then mask += 2 ^ i
        Next
        Return mask
    End Function

    ''' <summary>conjopt, tensopt, moodopt and voicopt are what the boxes show, and the counts their bits.</summary>
    Private Shared Sub AssertInStep()
        Assert.Equal(Ticked("_ConjSel_", 12), CInt(LatVerb.conjopt))
        Assert.Equal(Ticked("_TensSel_", 6), CInt(LatVerb.tensopt))
        Assert.Equal(Ticked("_MoodSel_", 6), CInt(LatVerb.moodopt))
        Assert.Equal(Ticked("_VoicSel_", 3), CInt(LatVerb.voicopt))
        Assert.Equal(Convert.ToString(LatVerb.conjopt, 2).Count(Function(c) c = "1"c), CInt(LatVerb.numconjsel))
        ' For example, tensopt 13 is binary 1101, so numtensesel must be 3; the mood and voice
        ' counts are not compared.
        Assert.Equal(Convert.ToString(LatVerb.tensopt, 2).Count(Function(c) c = "1"c), CInt(LatVerb.numtensesel))
    End Sub

    Private Shared Function Masks() As Integer()
        ' The masks are given in the order the expected arrays below use: conjugation, tense,
        ' mood, voice.
        Return {LatVerb.conjopt, LatVerb.tensopt, LatVerb.moodopt, LatVerb.voicopt}
    End Function

    ''' <summary>How many conjugation, tense, mood and voice boxes can be changed.</summary>
    Private Shared Function Unlocked() As Integer
        Dim n As Integer = 0
        ' Each prefix is tried with numbers 0 to 11, and Find returns an empty array for a number
        ' with no box, so only the 12 + 6 + 6 + 3 = 27 real boxes are counted.
        For Each c As Control In {"_ConjSel_", "_TensSel_", "_MoodSel_", "_VoicSel_"}.SelectMany(Function(p) Enumerable.Range(0, 12).SelectMany(Function(i) App.SetUp.Controls.Find(p & i, True)))
            If c.Enabled Then n += 1
        Next
        Return n
    End Function

    <Fact>
    Sub TickingOptionBoxesKeepsTheMasksAndCountsInStep()
        UI.Run(Sub()
                   StartProgram(1)
                   With App.SetUp
                       ' Under Mono only a change of CheckState, as a click makes, raises CheckStateChanged.
                       ._ConjSel_2.CheckState = CheckState.Unchecked : ._ConjSel_8.CheckState = CheckState.Checked
                       ._TensSel_0.CheckState = CheckState.Unchecked : ._TensSel_1.CheckState = CheckState.Checked
                       ._MoodSel_0.CheckState = CheckState.Unchecked : ._MoodSel_1.CheckState = CheckState.Checked
                       ._VoicSel_1.CheckState = CheckState.Checked
                       AssertInStep()
                       ' Each expected value is a starting mask with the changed bits taken off or
                       ' put on: conjugations 63 - 4 + 256 = 315, tenses 13 - 1 + 2 = 14, moods 5
                       ' - 1 + 2 = 6, voices 1 + 2 = 3.
                       Assert.Equal({63 - 4 + 256, 13 - 1 + 2, 5 - 1 + 2, 1 + 2}, Masks())
                       ' Masculine only is offered only with the passive or deponent.
                       Assert.True(.MascSel.Enabled)
                       ._VoicSel_1.CheckState = CheckState.Unchecked
                       Assert.False(.MascSel.Enabled)
                       AssertInStep()
                   End With
               End Sub)
    End Sub

    <Fact>
    Sub PresetsSetTheMasksAndLockTheBoxesButNoneAndAll()
        UI.Run(Sub()
                   StartProgram(1)
                   App.SetUp._Preset_3.PerformClick()
                   AssertInStep()
                   ' 255 means conjugation boxes 0 to 7, and 47 = 1 + 2 + 4 + 8 + 32 means tense
                   ' boxes 0, 1, 2, 3 and 5.
                   Assert.Equal({255, 47, 13, 1}, Masks())
                   ' Preset 3 leaves none of the 27 boxes open.
                   Assert.Equal(0, Unlocked())
                   App.SetUp._Preset_0.PerformClick()
                   AssertInStep()
                   Assert.Equal({63, 13, 5, 1}, Masks())
                   ' None, preset 0, sets the masks but leaves all 27 boxes open to change.
                   Assert.Equal(27, Unlocked())
                   App.SetUp._Preset_8.PerformClick()
                   AssertInStep()
                   ' All, preset 8, ticks every box: 4095 is 12 bits, 63 is six and 7 is three.
                   Assert.Equal({4095, 63, 63, 7}, Masks())
                   Assert.Equal(27, Unlocked())
                   ' The principal parts test locks the boxes of None and All too, at the regular conjugations.
                   App.SetUp._TestSel_3.Checked = True
                   Assert.Equal(0, Unlocked())
                   ' 31 means bits 0 to 4, five conjugation boxes.
                   Assert.Equal(31, CInt(LatVerb.conjopt))
                   AssertInStep()
               End Sub)
    End Sub

    <Fact>
    Sub TheDemoLimitsStayAfterAPresetOrTestTypeChange()
        UI.Run(Sub()
                   StartProgram()
                   ' Pressing All in the demo is the attempt whose effect the loop below must rule
                   ' out.
                   App.SetUp._Preset_8.PerformClick()
                   ' A user's choice of no sound stays too.
                   App.SetUp.SoundOn.CheckState = CheckState.Unchecked
                   ' Test types 2, 1 and 0 are tried in turn; type 3 is left out because the demo
                   ' disables it.
                   For Each t As Integer In {2, 1, 0}
                       CType(Find(App.SetUp, "_TestSel_" & t), RadioButton).Checked = True
                       ' The demo masks keep the mood mask at 1, where the full version's None
                       ' gives 5.
                       Assert.Equal({63, 13, 1, 1}, Masks())
                       AssertInStep()
                       ' Conjugations 0 to 5, tenses 0, 2 and 3, the indicative and the active.
                       Assert.Equal(11, Unlocked())
                       Assert.False(App.SetUp._TestSel_3.Enabled)
                       Assert.False(App.SetUp._Preset_8.Enabled)
                       Assert.True(LatVerb.nosound)
                   Next
               End Sub)
    End Sub

    ''' <summary>Presses Start Test, checks that only the Setup panel is shown and gives the message.</summary>
    Private Shared Function Refusal() As String
        Seen.Clear()
        App.SetUp.StartTest.PerformClick()
        ' Single over the visible open forms fails if a test form opened, so a refusal must leave
        ' Setup as the only visible form.
        Assert.Same(App.SetUp, Application.OpenForms.Cast(Of Form).Single(Function(f) f.Visible))
        Return Seen.Single()
    End Function

    <Fact>
    Sub StartTestRefusesEachMissingChoiceWithItsMessage()
        UI.Run(Sub()
                   StartProgram(1)
                   LoadList(VocabFile("Example List.txt"))
                   With App.SetUp
                       ' Each choice is broken only after the previous refusal has been put right,
                       ' so every step below shows one check at a time, in the order Start Test
                       ' makes them.
                       .UserName3.Text = "Tester"
                       ' Unticking boxes 0 to 5 clears every bit of the default conjugation mask,
                       ' 63.
                       For Each box As CheckBox In {._ConjSel_0, ._ConjSel_1, ._ConjSel_2, ._ConjSel_3, ._ConjSel_4, ._ConjSel_5}
                           box.CheckState = CheckState.Unchecked
                       Next
                       Assert.Equal("MessageEs: You have not selected any conjugations to be tested on.", Refusal())
                       ._ConjSel_0.CheckState = CheckState.Checked
                       ' Boxes 0, 2 and 3 make up the default tense mask, 13, so no tense is left.
                       For Each box As CheckBox In {._TensSel_0, ._TensSel_2, ._TensSel_3}
                           box.CheckState = CheckState.Unchecked
                       Next
                       Assert.Equal("MessageEs: You have not selected sufficient tenses to be tested on.", Refusal())
                       ._TensSel_0.CheckState = CheckState.Checked
                       ' The default voice mask is 1, so with box 0 unticked no voice is left.
                       ._VoicSel_0.CheckState = CheckState.Unchecked
                       Assert.Equal("MessageEs: You have not selected sufficient voices to be tested on.", Refusal())
                       ' Deponents alone, for a multiple choice test.
                       ._VoicSel_2.CheckState = CheckState.Checked
                       Assert.Equal("MessageEs: You must select at least one of Active and Passive" & ControlChars.Cr & "for a multiple choice test.", Refusal())
                       ._VoicSel_0.CheckState = CheckState.Checked
                       ' Moods 0 and 2 make up the default mood mask, 5, so no mood is left.
                       ._MoodSel_0.CheckState = CheckState.Unchecked : ._MoodSel_2.CheckState = CheckState.Unchecked
                       Assert.Equal("MessageEs: You have not selected sufficient moods etc. to be tested on.", Refusal())
                       ' Imperatives alone, for a multiple choice test, and for Paradigms only.
                       ._MoodSel_2.CheckState = CheckState.Checked
                       Assert.Equal("MessageEs: You must select at least one of Indicative and Subjunctive" & ControlChars.Cr & "for a multiple choice test.", Refusal())
                       ._TestSel_2.Checked = True : .ParaSel.CheckState = CheckState.Checked
                       Assert.Equal("MessageEs: You must select at least one of Indicative and Subjunctive" & ControlChars.Cr & "if 'Paradigms only' is selected.", Refusal())
                       ' ParaSel is unticked again so that the imperative refusal does not come
                       ' before the timer check.
                       .ParaSel.CheckState = CheckState.Unchecked
                       ._TimeSel_1.Checked = True : ._NumQSel_2.Checked = True
                       Assert.Equal("MessageEs: You may not have a timed test" & ControlChars.Cr & "with an unlimited number of questions.", Refusal())
                       ._TimeSel_0.Checked = True
                       ' A name made only of spaces counts as no name.
                       .UserName3.Text = "   "
                       Assert.Equal("MessageEs: You have not entered your name.", Refusal())
                       ' The range is checked last.
                       .UserName3.Text = "Tester" : .VocabSel.Text = "4"
                       ' List 4 of Example List, taken alone, gives fewer than 10 items.
                       Assert.Equal("MessageEs: At least 10 items must be included in the test.", Refusal())
                   End With
               End Sub)
    End Sub

    <Fact>
    Sub StartTestOpensTheChosenTestAndHidesSetup()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   ' StartTest returns once the form for type 4, App.TestTrans, is active with its
                   ' cover frame hidden.
                   Dim test As Form = StartTest(4, "Tester")
                   Assert.Same(App.TestTrans, test)
                   Assert.True(test.Visible)
                   Assert.False(App.SetUp.Visible)
                   Assert.Equal("Tester", LatVerb.nameofuser)
                   Assert.Empty(Seen)
               End Sub)
    End Sub

    ''' <summary>Issue 5: the questions that the Setup panel asks through the program's own code.</summary>
    <Fact>
    Sub QuitAsksAndStartTestNeedsAList()
        UI.Run(Sub()
                   StartProgram()
                   ' Answer is set before each step that asks a question and gives the reply that
                   ' question gets, so QuitApp, given Yes, returns True.
                   Answer("Yes")
                   Assert.True(QuitApp(4))
                   Assert.Equal("MessageQs: Do you really want to quit?", Seen.Single())
                   Answer("No")
                   ' Exit on the menu asks the same question; after No the program carries on, and
                   ' Seen then holds two messages.
                   App.SetUp.mnuExit.PerformClick()
                   Assert.Equal(2, Seen.Count)
                   Answer("No")
                   Assert.False(QuitApp(4))
                   App.SetUp.UserName3.Text = "Tester"
                   ' No list has been loaded in this run, so Start Test is refused even though a
                   ' name has been typed.
                   Assert.Equal("MessageEs: You have not loaded a verb list file.", Refusal())
               End Sub)
    End Sub
End Class
