''' <summary>The windows that the Setup panel opens: View and Review Selection, help, About, Purchase and the scores.</summary>
Public Class WindowsTests
    ''' <summary>The texts of the form's labels, joined by " | ".</summary>
    Private Shared Function Labels(ByVal f As Form) As String
        ' Only the form's direct child labels are joined, in Controls order, so labels inside
        ' containers are left out; the expected strings in the review test depend on that order.
        Return String.Join(" | ", f.Controls.OfType(Of Label).Select(Function(l) l.Text))
    End Function

    <Fact>
    Sub ViewSelectionShowsThePrincipalPartsOfTheSelectedVerbs()
        ' The whole body runs on UI's single STA thread, so each App form is the same default
        ' instance from step to step, and any modal dialog opened meanwhile is recorded in Seen by
        ' the answer timer.
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   ' The lists are given out of order as "3,1", yet the header line checked below
                   ' reads "1,3".
                   App.SetUp.VocabSel.Text = "3,1"
                   App.SetUp.ViewSelection.PerformClick()
                   ' ViewSelect is not a MessageForm, so its entry has an empty text part;
                   ' Single() also proves that no other dialog appeared.
                   Assert.Equal("ViewSelect: ", Seen.Single())
                   Dim lines() As String = App.ViewSelect.Controls.OfType(Of RichTextBox).Single().Lines
                   Assert.Equal("DEMO LIST 1", lines(0))
                   Assert.StartsWith("Vocabs :  1,3", lines(1))
                   ' Lists 1 and 3: five verbs and three.
                   Dim items() As String = lines.Where(Function(l) l.Contains(vbTab)).ToArray()
                   ' Eight verb lines means five from list 1 at indices 0 to 4, then three from
                   ' list 3, so items(4) closes list 1 and items(5) opens list 3.
                   Assert.Equal(8, items.Length)
                   Assert.Equal("1" & vbTab & "amo, amare, amavi, amatum, love", items(0))
                   Assert.Equal("1" & vbTab & "video, videre, vidi, visum, see", items(4))
                   Assert.Equal("3" & vbTab & "sum, esse, fui, (futurus), be", items(5))
                   ' A meaning that starts with a bracketed hint is shown without it; a lone ")" stays.
                   StartProgram(1)
                   ' Both rows end in 1, and the program builds all four principal parts from the
                   ' stems "voca" and "lauda".
                   LoadList(ListFile("Hints", "* Latin Verb Master Data File", "voca,,,(to) call,,,1", "lauda,,,praise),,,1"))
                   App.SetUp.ViewSelection.PerformClick()
                   lines = App.ViewSelect.Controls.OfType(Of RichTextBox).Single().Lines
                   ' Contains compares whole lines of the array, so the order of the two verbs is
                   ' not tested.
                   Assert.Contains("1" & vbTab & "voco, vocare, vocavi, vocatum, call", lines)
                   Assert.Contains("1" & vbTab & "laudo, laudare, laudavi, laudatum, praise)", lines)
               End Sub)
    End Sub

    <Fact>
    Sub ReviewSelectionStepsThroughTheSelectedVerbsToTheLast()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   App.SetUp.VocabSel.Text = "3"
                   ' The review is modal: its Shown event presses Next as the user would, then closes it.
                   Dim review As Form = App.ReviewSelect
                   Dim shown As New List(Of String)
                   AddHandler review.Shown, Sub()
                                                shown.Add(Labels(review))
                                                ' From 1 of 3, two presses reach 3 of 3, and the
                                                ' third finds no later verb, so the view stays put,
                                                ' as the repeated last expected string checks.
                                                For i As Integer = 1 To 3
                                                    ButtonOf(review, "Next").PerformClick()
                                                    shown.Add(Labels(review))
                                                Next
                                                review.Close()
                                            End Sub
                   App.SetUp.ReviewSelection.PerformClick()
                   Assert.Equal({"Verb list 3 | sum, esse, fui, (futurus), be | 1 of 3",
                                 "Verb list 3 | absum, abesse, afui, (afuturus), be absent | 2 of 3",
                                 "Verb list 3 | adsum, adesse, adfui, (adfuturus), be present | 3 of 3",
                                 "Verb list 3 | adsum, adesse, adfui, (adfuturus), be present | 3 of 3"}, shown)
               End Sub)
    End Sub

    <Fact>
    Sub ViewAndReviewNeedAListAndAGoodRange()
        UI.Run(Sub()
                   StartProgram()
                   ' With no list loaded, each button only shows a message, and the two texts
                   ' differ in "view" or "review", so their order is checked too.
                   App.SetUp.ViewSelection.PerformClick()
                   App.SetUp.ReviewSelection.PerformClick()
                   Assert.Equal({"MessageEs: You must load a verb list file before you can view items.",
                                 "MessageEs: You must load a verb list file before you can review items."}, Seen)
                   LoadDemo()
                   ' "3-1" runs downwards; only the first sentence of each message is fixed, hence
                   ' StartsWith.
                   App.SetUp.VocabSel.Text = "3-1"
                   ' Clearing drops the two earlier messages so that the count covers only this
                   ' pair.
                   Seen.Clear()
                   App.SetUp.ViewSelection.PerformClick()
                   App.SetUp.ReviewSelection.PerformClick()
                   Assert.Equal(2, Seen.Count)
                   Assert.All(Seen, Sub(s) Assert.StartsWith("MessageE: The range of verb lists you have chosen does not make sense.", s))
               End Sub)
    End Sub

    <Fact>
    Sub EachHelpButtonShowsItsWindowAndASecondClickHidesIt()
        UI.Run(Sub()
                   StartProgram()
                   Dim pairs As New Dictionary(Of Button, Form) From {
                       {App.SetUp.HelpTense, App.HelpTenses}, {App.SetUp.HelpConj, App.HelpConjug},
                       {App.SetUp.HelpMood, App.HelpMoods}, {App.SetUp.HelpVerb, App.HelpVerbs},
                       {App.SetUp.HelpPreset, App.HelpPresets}}
                   For Each pair As KeyValuePair(Of Button, Form) In pairs
                       ' The first click shows the help window and the second hides it; the form's
                       ' Name is the failure message, so a failing pair is named.
                       pair.Key.PerformClick()
                       Assert.True(pair.Value.Visible, pair.Value.Name)
                       pair.Key.PerformClick()
                       Assert.False(pair.Value.Visible, pair.Value.Name)
                   Next
                   ' The help windows are not modal, and the answer timer records only visible
                   ' modal forms, so Seen stays empty.
                   Assert.Empty(Seen)
               End Sub)
    End Sub

    <Fact>
    Sub HelpAboutAndPurchaseShowTheirText()
        UI.Run(Sub()
                   StartProgram()
                   ' About is modal: the timer records it and, with no queued answer, closes it,
                   ' yet its labels can still be read afterwards.
                   App.SetUp.mnuAbout.PerformClick()
                   Assert.Equal("AboutDetails: ", Seen.Single())
                   Assert.Equal({"Latin Verb Master ®", "Copyright © 29.08.00  J.Q.Sample", "Time limit for use :  "},
                                {App.AboutDetails._AboutInfo_0.Text, App.AboutDetails._AboutInfo_1.Text, App.AboutDetails._AboutInfo_2.Text})
                   App.SetUp.mnuPurchase.PerformClick()
                   ' Index 1, because About's entry is still at index 0; Seen is cleared only when
                   ' Run starts.
                   Assert.Equal("Purchase: ", Seen(1))
                   Assert.StartsWith("The full version of 'Latin Verb Master' is similar to the demo", Find(App.Purchase, "_PurchaseInfo_0").Text)
                   Assert.StartsWith("For further information on Latin Verb Master,", Find(App.Purchase, "_PurchaseInfo_1").Text)
               End Sub)
    End Sub

    <Fact>
    Sub ViewScoresShowsTheLoadedListsScoresAndHideScoresHidesThem()
        UI.Run(Sub()
                   StartProgram()
                   App.SetUp.ViewScores.PerformClick()
                   Assert.Equal("MessageEs: You must load a verb list file before you can view high scores.", Seen.Single())
                   Assert.False(App.HighScore.Visible)
                   LoadDemo()
                   ' A missing HiScores folder is made afresh.
                   IO.Directory.Delete(IO.Path.Combine(ProgramFolder, "HiScores"), True)
                   App.SetUp.ViewScores.PerformClick()
                   Assert.True(App.HighScore.Visible)
                   Assert.Equal("Hide Scores", App.SetUp.ViewScores.Text)
                   ' The table and the top 250 come from the list's own files in HiScores\.
                   Dim top10() As String = IO.File.ReadAllLines(ScoreTable(1, "Demo List 1"))
                   Assert.EndsWith("DEMO LIST 1", top10(0))
                   Assert.StartsWith(" 1  " & Find(App.HighScore, "_UserName_0").Text, top10(4))
                   Assert.StartsWith("10  " & Find(App.HighScore, "_UserName_9").Text, top10(13))
                   Dim top250() As String = IO.File.ReadAllLines(ScoreTable(2, "Demo List 1"))
                   Assert.Equal("Overall Top 250 Scores", App.HighScore.TopTotals.Lines(0))
                   Assert.Equal(Left(top250(4), 27), Left(App.HighScore.TopTotals.Lines(2), 27))
                   ' A second click hides the window and restores the caption, so the button
                   ' toggles both.
                   App.SetUp.ViewScores.PerformClick()
                   Assert.False(App.HighScore.Visible)
                   Assert.Equal("View Scores", App.SetUp.ViewScores.Text)
               End Sub)
    End Sub
End Class
