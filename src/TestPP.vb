' A Windows Forms quiz screen that drills five-part entries held in the shared quest and answer
' arrays, passing mode 3 to the shared test routines. Activation starts the music and resets the
' test, then builds a question. The OK button works in two states: "OK" marks the typed parts,
' updates the score and switches to "Next", and "Next" loads a fresh question. Timer1 tracks
' elapsed seconds, speed and an optional countdown, while Timer2 polls MIDI playback. Shared flags
' such as nosound, activateform, helpon and IsExiting coordinate this form with the rest of the
' program.
Imports Microsoft.VisualBasic.PowerPacks

Friend Class TestPP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set once QuitApp has confirmed the quit, so a repeated FormClosing goes straight to shutdown
    ''' without asking again.
    ''' </summary>
    Private IsClosing As Boolean = False
    Private Sub TestPP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsClosing = False
        HelpProvider1.HelpNamespace = helpPath
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        ' F1 on this form opens this topic in the help file at helpPath.
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#pptest")
    End Sub


    Private Sub TestPP_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' A false flag, cleared by Deactivate, makes this activation only re-arm it, so the test
        ' is set up on the next activation instead.
        If activateform = False Then
            activateform = True
            Exit Sub
        End If
        ' Coming back from help keeps the test in progress rather than starting a new one.
        If helpon Then Exit Sub
        ' The cover frame hides the controls and nosound mutes effects while the test state and
        ' first question are loaded.
        CoverFrame.Visible = True
        CoverFrame.Enabled = True
        nosound = True
        If midiplaying = False Then LoadPlayMidi()
        Call LoadedInfo(3)
        Call TestInitialize(3, 0)
        Randomize()
        SetQuestion()
        nosound = False
        CoverFrame.Visible = False
        CoverFrame.Enabled = False
    End Sub


    Private Sub TestPP_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Music and the timer keep running while help is open; otherwise they stop and the next
        ' activation is treated as a fresh return.
        If helpon Then Exit Sub
        SoundPlayer.StopMidi()
        Timer1.Enabled = False
        activateform = False
    End Sub


    Private Sub TestPP_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' IsExiting is set below, so a second FormClosing raised by Application.Exit passes
        ' straight through.
        If IsExiting Then Exit Sub
        If Not IsClosing Then
            If (QuitApp(3)) Then
                IsClosing = True
            Else
                e.Cancel = True
            End If
        End If
        If IsClosing Then
            SoundPlayer.StopMidi()
            IsExiting = True
            ' Application.Exit needs a running message loop; without one, End terminates the
            ' process instead.
            If Application.MessageLoop Then
                Application.Exit()
            Else
                End
            End If
        End If

    End Sub

    Private Sub TestPP_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Centres MainFrame, shifting it 24 pixels higher vertically; for example, a form 800 wide
        ' and a frame 600 wide give Left = 100.
        MainFrame.Left = ((Me.Width - MainFrame.Width) \ 2)
        MainFrame.Top = ((Me.Height - MainFrame.Height - 24) \ 2)

    End Sub

    ''' <summary>
    ''' SetQuest(3) fills quest and answer. Parts that arrive with text are locked as given clues,
    ''' and blank parts are left editable for the user to fill.
    ''' </summary>
    Private Sub SetQuestion()
        Dim part As Short
        nosound = True
        SetQuest(3)
        For part = 0 To 4
            Me.Controls.Find("_QuestionPP_" & part, True)(0).Text = quest(part)
            Me.Controls.Find("_QuestionPP_" & part, True)(0).Font = New Font("Arial", 14)
            ' The font is narrowed when the expected answer is longer than 10 characters.
            If Len(answer(part)) > 10 Then
                Me.Controls.Find("_QuestionPP_" & part, True)(0).Font = New Font("Arial Narrow", 14)
            End If
            DirectCast(Me.Controls.Find("_QuestionPP_" & part, True)(0), TextBox).ReadOnly = False
            If Me.Controls.Find("_QuestionPP_" & part, True)(0).Text <> "" Then
                DirectCast(Me.Controls.Find("_QuestionPP_" & part, True)(0), TextBox).ReadOnly = True
            End If

            Me.Controls.Find("_AnsPP_" & part, True)(0).Text = ""
        Next
        OK.Text = "OK"
        Answer1.Text = ""
        ' Focus skips part 0 when it is already given or when paraopt is 1.
        If paraopt = 1 Or quest(0) <> "" Then
            _QuestionPP_1.Focus()
        Else
            _QuestionPP_0.Focus()
        End If
        nosound = False
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If nosound = False Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, Microsoft.VisualBasic.AudioPlayMode.WaitToComplete)
        End If
        OK.Focus()
        ' In the "OK" state the five parts are compared, trimmed and lower-cased; any mismatch
        ' makes the whole answer wrong.
        If OK.Text = "OK" Then
            asked += 1
            Dim part As Short
            Dim goodanswer As Boolean
            goodanswer = True
            Dim smallalternative As Boolean
            smallalternative = False
            Dim thisanswer As String
            Dim thisquestion As String
            Dim thisending As String
            part = 0
            Do
                thisquestion = LCase(Trim(Me.Controls.Find("_QuestionPP_" & part, True)(0).Text))
                thisanswer = LCase(answer(part))

                ' For part 3, a typed word ending in "us" is also accepted when it equals the
                ' answer with its last two letters replaced by "us"; for example, answer "amatum"
                ' gives "amat" & "us", which matches "amatus".
                If part = 3 And thisanswer <> "" Then
                    thisending = Microsoft.VisualBasic.Right(thisquestion, 2)
                    Select Case thisending
                        Case Is = "us"
                            smallalternative = True
                            If thisquestion <> Strings.Left(thisanswer, Len(thisanswer) - 2) & "us" Then
                                goodanswer = False
                                smallalternative = False
                            End If
                        Case Else
                            If thisquestion <> thisanswer Then
                                goodanswer = False
                            End If
                    End Select
                Else
                    If thisquestion <> thisanswer Then goodanswer = False
                End If
                part += 1
            Loop Until part > 4
            If goodanswer Then
                If nosound = False Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, Microsoft.VisualBasic.AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = Color.Green
                Answer1.Text = "Correct"
                score = score + 1
            Else
                If nosound = False Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, Microsoft.VisualBasic.AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = Color.Red
                Answer1.Text = "Wrong - answer below (red shows corrections, blank shows part missing)"
                part = 0
                Do
                    ' Green marks parts that were right, including an accepted "us" form of part
                    ' 3, and red marks the ones to correct.
                    If LCase(Trim(Me.Controls.Find("_QuestionPP_" & part, True)(0).Text)) = LCase(answer(part)) Or (part = 3 And smallalternative) Then
                        Me.Controls.Find("_AnsPP_" & part, True)(0).ForeColor = Color.Green
                    Else
                        Me.Controls.Find("_AnsPP_" & part, True)(0).ForeColor = Color.Red
                    End If
                    ' The stored answer takes the "us" form so the shown correction matches what
                    ' was typed.
                    If part = 3 And smallalternative Then answer(part) = Strings.Left(answer(part), Len(answer(part)) - 2) & "us"
                    Me.Controls.Find("_AnsPP_" & part, True)(0).Text = answer(part)
                    Me.Controls.Find("_AnsPP_" & part, True)(0).Font = New Font("Arial", 14)
                    If Len(answer(part)) > 10 Then
                        Me.Controls.Find("_AnsPP_" & part, True)(0).Font = New Font("Arial Narrow", 14)
                    End If
                    ' Answers over 15 characters override the narrower font with a smaller
                    ' 12-point size.
                    If Len(answer(part)) > 15 Then
                        Me.Controls.Find("_AnsPP_" & part, True)(0).Font = New Font("Arial Narrow", 12)
                    End If
                    part += 1
                Loop Until part > 4
            End If
            ShowScore(0, score, asked, Me)
            OK.Text = "Next"
            ' toask counts the questions left; reaching zero ends the test through TestOver.
            toask = toask - 1
            If (toask = 0) Then TestOver(3, 0)
        Else
            SetQuestion()
            If toask > 0 Then
                ' The question number is only advanced while questions remain.
                QNum2.Text = Trim(Str(asked + 1))
            End If
        End If
    End Sub
    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        ' Quit_Click loads a new question only when EndTest(3) returns False.
        If EndTest(3) = False Then
            SetQuestion()
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        seconds = seconds + 1
        ' speed is correct answers per minute; for example, score 5 after 150 seconds gives
        ' Int(300 / 150) = 2.
        speed = Int(score * 60 / seconds)
        Dim thistimeleft As Short
        If countdownon Then
            thistimeleft = Val(TimeLeft2.Text)
            If thistimeleft > 0 Then
                thistimeleft = thistimeleft - 1
                TimeLeft2.Text = Trim(Str(thistimeleft))
            Else
                ' At zero the test is ended, unless a modal dialog is open, in which case the
                ' check repeats on the next tick.
                If modalopen = False Then TestOver(3, 1)
            End If
        End If
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Lets SoundPlayer check the current MIDI's play range while music exists and is switched
        ' on.
        If (midiexists And nomusic = False) Then Call SoundPlayer.CheckMidi(midiplayed, midistartpoint, midiendpoint)
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        If QuitApp(1) Then End
    End Sub

    Private Sub mnuSearch_Click(sender As Object, e As EventArgs) Handles mnuSearch.Click

        ' Simulates F1 so the HelpProvider opens the topic set in Load.
        SendKeys.SendWait("{F1}")

    End Sub

    Private Sub mnuMidi_Click(sender As Object, e As EventArgs) Handles mnuMidi.Click
        ToggleMidi()
    End Sub

    Private Sub mnuWave_Click(sender As Object, e As EventArgs) Handles mnuWave.Click
        ToggleWave()
    End Sub

    Private Sub TestPP_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim keycode As Short
        keycode = e.KeyCode
        ' Enter acts as the OK button, and suppressing the key press keeps it from also reaching
        ' the focused text box.
        If keycode = Keys.Enter Then
            OK_Click(OK, New EventArgs())
            e.SuppressKeyPress = True
        End If

        If keycode = Keys.F3 Then
            ToggleMidi()
        End If
        If keycode = Keys.F4 Then
            ToggleWave()
        End If

    End Sub
End Class
