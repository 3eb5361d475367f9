''' <summary>
''' The steps a user takes, done through the program's own forms and handlers.
''' </summary>
Module Steps
    ''' <summary>The folder the program runs from, as the program names it.</summary>
    ReadOnly Property ProgramFolder As String
        Get
            Return LatinVerb.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>
    ''' Starts the program afresh as its start does (the licence check, then the Setup panel) and
    ''' waits until Setup is active. A status other than the demo's is set as a test's own choice.
    ''' </summary>
    Sub StartProgram(Optional ByVal status As Short = 0)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        LatVerb.loaded = False : LatVerb.fileP = "" : LatVerb.fileN = "" : LatVerb.midiplaying = False
        CallPrivate(New LatinVerb.My.MyApplication(), "OnCreateMainForm")
        If status <> 0 Then LatVerb.userstatus = status
        App.SetUp.Show()
        WaitFor(Function() Form.ActiveForm Is App.SetUp, "the Setup panel")
        Pause(100)
    End Sub

    ''' <summary>Load Verb File, as the demo does it.</summary>
    Sub LoadDemo()
        App.SetUp.LoadFile.PerformClick()
    End Sub

    ''' <summary>Load Verb File in the full version, its file dialog answered with the path.</summary>
    Sub LoadList(ByVal path As String)
        FileToOpen = path
        App.SetUp.LoadFile.PerformClick()
    End Sub

    ''' <summary>A high score table of a verb list: 1 the top 10, 2 the top 250.</summary>
    Function ScoreTable(ByVal n As Integer, ByVal list As String) As String
        Return IO.Path.Combine(ProgramFolder, "HiScores", "H" & n & "_" & list & ".txt")
    End Function

    ''' <summary>A verb list in the temp folder: the header, a contents line, ten good items, then the given lines.</summary>
    Function ListFile(ByVal name As String, ByVal header As String, ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name & ".txt")
        Dim good As New List(Of String) From {header, "#1 Test list"}
        For i As Integer = 1 To 10 : good.Add("ama,,,love,,,1") : Next
        IO.File.WriteAllLines(path, good.Concat(lines).ToArray())
        Return path
    End Function

    Function VocabFile(ByVal name As String) As String
        Return IO.Path.Combine(ProgramFolder, "Vocabs", name)
    End Function

    ''' <summary>Types a name, picks the test type (_TestSel_N) and presses Start Test.</summary>
    Function StartTest(ByVal testType As Integer, Optional ByVal name As String = "Tester") As Form
        App.SetUp.UserName3.Text = name
        CType(App.SetUp.Controls.Find("_TestSel_" & testType, True)(0), RadioButton).Checked = True
        App.SetUp.StartTest.PerformClick()
        Dim f As Form = {CType(App.TestMC, Form), App.Test, App.TestAll, App.TestPP, App.TestTrans}(testType)
        WaitFor(Function() Form.ActiveForm Is f AndAlso Not f.Controls.Find("CoverFrame", True)(0).Visible, f.Name)
        Return f
    End Function

    Function Find(ByVal parent As Control, ByVal name As String) As Control
        Return parent.Controls.Find(name, True)(0)
    End Function
End Module
