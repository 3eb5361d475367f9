Public Class EngineTests
    ''' <summary>
    ''' Loads the example list of the full version, with every option on, as the engine's tests
    ''' need it.
    ''' </summary>
    Private Shared Sub LoadExample()
        StartProgram(1)
        LoadList(VocabFile("Example List.txt"))
        LatVerb.conjopt = 4095 : LatVerb.tensopt = 63 : LatVerb.voicopt = 7 : LatVerb.moodopt = 63
        LatVerb.highlightendings = False : LatVerb.mascopt = 1 : LatVerb.langopt = 0 : LatVerb.testopt = 1
    End Sub

    Private Shared Function Form(ByVal w As Short, ByVal person As Short, ByVal tense As Short, ByVal voice As Short, ByVal mood As Short) As String
        LatVerb.tensopt = 2 ^ tense : LatVerb.voicopt = 2 ^ voice : LatVerb.moodopt = 2 ^ mood
        LatVerb.StemEnd(LatVerb.FindConjugation(LatVerb.word(w, 0), LatVerb.word(w, 1)), w, 0, False, person, tense, voice, mood)
        Return LatVerb.StripRTFcodes(LatVerb.quest(0)).Trim() & " / " & LatVerb.StripRTFcodes(LatVerb.answer(0)).Trim()
    End Function

    ''' <summary>
    ''' Every form of the twelve paradigms that the options allow, each asked with only its own
    ''' tense, mood and voice chosen (Paradigms.txt: the Latin for each person, the English of the
    ''' first).
    ''' </summary>
    <Fact>
    Sub TheParadigmsConjugateInEveryTenseMoodAndVoice()
        Dim verbs() As String = {"amo", "moneo", "rego", "audio", "capio", "sum", "possum", "eo", "fero", "volo", "nolo", "malo"}
        Dim names() As String = {"Act Pass", "Ind Subj Imp Inf Part Gerv", "Pres Fut Impf Perf FutP Plup"}
        UI.Run(Sub()
                   LoadExample()
                   For Each row As String In IO.File.ReadAllLines("Paradigms.txt")
                       Dim key() As String = Split(Split(row, ":")(0), " ")
                       Dim forms() As String = Split(Split(Split(row, ": ")(1), " / ")(0), ", ")
                       Dim english As String = Split(Split(row, " / ")(1), ",")(0)
                       Dim w As Short = Array.IndexOf(verbs, key(0)) + 1
                       Dim voice As Short = Array.IndexOf(Split(names(0)), key(1))
                       Dim mood As Short = Array.IndexOf(Split(names(1)), key(2))
                       Dim tense As Short = If(key.Length > 3, Array.IndexOf(Split(names(2)), key(3)), 0)
                       Dim persons() As Short = {0, 1, 2, 5, 6, 7}
                       If forms.Length = 2 Then persons = {8, 9}
                       If forms.Length = 1 Then persons = {8}
                       For i As Integer = 0 To forms.Length - 1
                           Dim result As String = Form(w, persons(i), tense, voice, mood)
                           Assert.Equal(row & " #" & i & ": " & forms(i), row & " #" & i & ": " & Split(result, " / ")(0))
                           If i = 0 Then Assert.Equal(row & ": " & english, row & ": " & Split(result, " / ")(1))
                       Next
                   Next
               End Sub)
    End Sub
    ' The endings, pronouns and auxiliaries come from the resource strings that loading a list
    ' reads (str101-str113).
    <Fact>
    Sub TheDemoListsFormsTakeTheirEndingsAndEnglishFromTheResources()
        UI.Run(Sub()
                   StartProgram()
                   LoadDemo()
                   Assert.Equal("amaverunt / they loved", Form(1, 7, 3, 0, 0))
                   Assert.Equal("amamini / you (p) are loved", Form(1, 6, 0, 1, 0))
                   Assert.Equal("amaturus esse / to be about to love", Form(1, 8, 1, 0, 3))
                   Assert.Equal("amavisses / you (s) might have loved", Form(1, 1, 5, 0, 1))
               End Sub)
    End Sub
    ' Forms of the example list's other verbs that need their own rules: a compound of eo, an
    ' impersonal passive, the gerundive of facio and the imperative of sum in a type-in test.
    <Fact>
    Sub TheExampleListsIrregularAndImpersonalVerbsTakeTheirOwnForms()
        UI.Run(Sub()
                   LoadExample()
                   Dim w = Function(stem As String) CShort(Enumerable.Range(1, LatVerb.P).First(Function(i) LatVerb.word(i, 0) = stem))
                   Assert.Equal("transibor / I will be crossed", Form(w("transeo"), 0, 1, 1, 0))
                   Assert.Equal("transiberis / you (s) will be crossed", Form(w("transeo"), 1, 1, 1, 0))
                   Assert.StartsWith("mihi ignoscetur / ", Form(w("ignosc~"), 0, 1, 1, 0))
                   Assert.Equal("faciendus / fit to be made", Form(w("faci"), 8, 0, 1, 5))
                   LatVerb.moodopt = 5 : LatVerb.tensopt = 1 : LatVerb.voicopt = 1
                   LatVerb.StemEnd(5, 6, 0, False, 8, 0, 0, 2)
                   Assert.Equal("es! (sum) / be! (s)", LatVerb.StripRTFcodes(LatVerb.quest(0)).Trim() & " / " & LatVerb.StripRTFcodes(LatVerb.answer(0)).Trim())
               End Sub)
    End Sub
End Class
