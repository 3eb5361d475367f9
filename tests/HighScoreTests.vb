''' <summary>
''' The high score tables of the demo list (HiScores\H1_Demo List 1.txt, the top 10, and H2_...,
''' the top 250) as finished multiple choice tests fill them, and the High Scores window.
''' </summary>
Public Class HighScoreTests
    Private Shared Function Table(ByVal n As Integer) As String
        Return ScoreTable(n, "Demo List 1")
    End Function

    ''' <summary>
    ''' A multiple choice test of the demo list by the name given: the answers (True for right),
    ''' each given with the clock at the seconds given, then End and Setup unless the tenth
    ''' answer ended the test.
    ''' </summary>
    Private Shared Sub RunTest(ByVal name As String, ByVal seconds As Integer, ByVal ParamArray answers() As Boolean)
        StartProgram()
        LoadDemo()
        Dim f As Form = StartTest(0, name)
        For i As Integer = 0 To answers.Length - 1
            If i > 0 Then CallPrivate(f, "Question_Click", Find(f, "Question"), EventArgs.Empty)
            LatVerb.seconds = seconds
            Dim panel As Integer = If(answers(i), LatVerb.rightans, (LatVerb.rightans + 1) Mod 5)
            CallPrivate(f, "AnsMC_Click", Find(f, "_AnsMC_" & panel), EventArgs.Empty)
        Next
        If answers.Length < 10 Then
            Answer("Setup")
            CType(Find(f, "Quit"), Button).PerformClick()
        End If
        WaitFor(Function() Form.ActiveForm Is App.SetUp, "the Setup panel")
    End Sub

    ''' <summary>
    ''' A lower score goes in below a higher one, a higher one on top, moving the others down; the
    ''' High Scores window shows the table with the newest name in red.
    ''' </summary>
    <Fact>
    Sub AFinishedTestWithTwoThirdsRightEntersTheNameAtItsRankAndHighScoreShowsIt()
        UI.Run(Sub()
                   IO.File.Delete(Table(1)) : IO.File.Delete(Table(2))
                   RunTest("Ann", 60, True, True, True, True, False)
                   Assert.Contains("WellDone: ", Seen)
                   RunTest("Bob", 30, True, True, True, True, True, True, True, True, True, True)
                   Assert.Contains("MessageIs: You have completed this test.", Seen)
                   Assert.Contains("WellDone: ", Seen)

                   Dim top10() As String = IO.File.ReadAllLines(Table(1))
                   Assert.StartsWith("LATIN VERB MASTER TOP 10 SCORES ON   DEMO LIST 1", top10(0))
                   Assert.StartsWith(" 1  Bob ", top10(4))
                   Assert.Equal("10/10", Trim(Mid(top10(4), 55, 12)))
                   Assert.StartsWith(" 2  Ann ", top10(5))
                   Assert.Equal("4/5", Trim(Mid(top10(5), 55, 12)))
                   Assert.True(Val(Mid(top10(4), 43, 12)) > Val(Mid(top10(5), 43, 12)))
                   Assert.StartsWith(" 3  Latin Verb Master ", top10(6))
                   Dim top250() As String = IO.File.ReadAllLines(Table(2))
                   Assert.StartsWith("  1  Bob ", top250(4))
                   Assert.StartsWith("  2  Ann ", top250(5))
                   Assert.StartsWith("  3  Latin Verb Master ", top250(6))
                   Assert.Equal(254, top250.Length)

                   App.SetUp.ViewScores.PerformClick()
                   Assert.True(App.HighScore.Visible)
                   Assert.Equal("Bob", App.HighScore.Controls("_UserName_0").Text)
                   Assert.Equal(Color.Red, App.HighScore.Controls("_UserName_0").ForeColor)
                   Assert.Equal("Ann", App.HighScore.Controls("_UserName_1").Text)
                   Assert.Equal(Color.Blue, App.HighScore.Controls("_UserName_1").ForeColor)
                   Assert.Equal("4/5", App.HighScore.Controls("_UserResult_1").Text)
                   Assert.Contains("  2  Ann ", App.HighScore.TopTotals.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' A test with fewer than 5 answers, or with less than two thirds right, is not added and
    ''' MessageHs says why, once; exactly two thirds is added.
    ''' </summary>
    <Fact>
    Sub ATestOfFewerThanFiveAnswersOrBelowTwoThirdsIsNotAdded()
        Dim why As String = "MessageHs: Your score would make the high score table but will not be added because you must answer at least 5 questions and get at least two thirds (67%) of your answers right."
        UI.Run(Sub()
                   IO.File.Delete(Table(1)) : IO.File.Delete(Table(2))
                   RunTest("Cy", 60, True, True, True, True)
                   Assert.Equal(1, Seen.Where(Function(s) s = why).Count())
                   RunTest("Di", 60, True, True, True, False, False)
                   Assert.Equal(2, Seen.Where(Function(s) s = why).Count())
                   Assert.DoesNotContain("WellDone: ", Seen)
                   Assert.DoesNotContain("Cy", IO.File.ReadAllText(Table(1)) & IO.File.ReadAllText(Table(2)))
                   Assert.DoesNotContain("Di", IO.File.ReadAllText(Table(1)) & IO.File.ReadAllText(Table(2)))

                   RunTest("Ed", 60, True, True, True, True, False, False)
                   Assert.Equal(2, Seen.Where(Function(s) s = why).Count())
                   Assert.StartsWith(" 1  Ed ", IO.File.ReadAllLines(Table(1))(4))
               End Sub)
    End Sub

    ''' <summary>A test ended before its first answer has no score, whatever the test before it scored.</summary>
    <Fact>
    Sub ATestEndedBeforeAnyAnswerTellsNothingOfHighScores()
        UI.Run(Sub()
                   IO.File.Delete(Table(1)) : IO.File.Delete(Table(2))
                   RunTest("Flo", 60, True, True, True, True, True)
                   StartProgram()
                   LoadDemo()
                   Dim f As Form = StartTest(2)
                   Seen.Clear()
                   Answer("Setup")
                   CType(Find(f, "Quit"), Button).PerformClick()
                   WaitFor(Function() Form.ActiveForm Is App.SetUp, "the Setup panel")
                   Assert.Equal({"MessageQc"}, Seen.Select(Function(s) Split(s, ":")(0)).ToArray())
               End Sub)
    End Sub
End Class
