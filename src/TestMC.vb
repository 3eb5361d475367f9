' A Windows Forms multiple-choice test screen: each time the test is set up it clears the five
' answer panels and poses a question, and clicking a panel scores that answer, shows the correct
' panel in green and a wrong choice in pink, then ends the test when the remaining count reaches
' zero. Shared state (answered, asked, score, toask, rightans, quest, answer) links SetQuestion,
' AnsMC_Click and Question_Click. A new question can be drawn only after the current one is
' answered, and a second answer to the same question is refused. Timer1 counts elapsed ticks,
' derives speed, and, when countdown is on, counts TimeLeft2 down to a timeout. Closing asks
' QuitApp for confirmation before the whole application exits.
Imports LatinVerb.LatVerb

Partial Friend Class TestMC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only after QuitApp confirms, so the second half of FormClosing stops the music and
    ''' exits; Load resets it.
    ''' </summary>
    Dim IsClosing As Boolean = False

    Private Sub TestMC_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load

        IsClosing = False

        HelpProvider1.HelpNamespace = helpPath
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#mctest")

    End Sub

    Private Sub TestMC_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Activated

        Dim k As Short

        ' When activateform is False, activation only sets it; the test is rebuilt only if the
        ' flag was already True. Deactivate clears it, so coming back to the form after it lost
        ' focus does not restart the test.
        If activateform = False Then
            activateform = True
        Else
            ' Returning from the help window must not reset the test in progress.
            If helpon Then Exit Sub

            ' CoverFrame hides the panels while they are rebuilt and is removed once the first
            ' question is in place.
            CoverFrame.Visible = True
            CoverFrame.Enabled = True

            If midiplaying = False Then LoadPlayMidi()

            LoadedInfo(1)

            TestInitialize(1, 0)

            For k = 0 To 4
                CType(Controls.Find("_AnsMC_" & k, True)(0), RichTextBox).Rtf = ""
            Next k

            ' Seeds Rnd, which SetQuestion uses to choose the position of the correct answer.
            Randomize()

            SetQuestion()

            CoverFrame.Visible = False
            CoverFrame.Enabled = False

        End If

    End Sub

    Private Sub TestMC_Deactivate(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Deactivate

        ' Opening help leaves the music, the timer and activateform as they are.
        If helpon Then Exit Sub

        SoundPlayer.StopMidi()

        Timer1.Enabled = False

        activateform = False

    End Sub

    Private Sub TestMC_FormClosing(ByVal eventSender As Object, ByVal eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        Dim ReallyExit As Boolean

        ' Once exiting has begun, closing events raised by Application.Exit pass through without
        ' asking again.
        If IsExiting Then Exit Sub

        If Not IsClosing Then
            ReallyExit = QuitApp(1)

            If ReallyExit Then
                IsClosing = True
            Else
                eventArgs.Cancel = True
            End If
        End If

        If IsClosing Then
            SoundPlayer.StopMidi()
            IsExiting = True
            If System.Windows.Forms.Application.MessageLoop Then
                ' WinForms app
                System.Windows.Forms.Application.Exit()
            Else
                ' Console app
                End
            End If


        End If

    End Sub
    '---------------------------------------------
    Private Sub TestMC_Resize(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Resize
        ' Centres MainFrame with integer division; e.g. a width of 800 and a frame width of 600
        ' give Left = 100. The extra 24 shifts the vertical centre up.
        MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
        MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2

    End Sub
    '-----------------------------------------------
    Private Sub HelpVerb_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles HelpVerb.Click

        If nosound = 0 Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
        End If

        ' Toggles the verb help; helpon is set only when showing it and is not cleared here.
        If HelpVerbs.Visible = False Then
            helpon = True
            HelpVerbs.Show()
        Else
            HelpVerbs.Hide()
        End If

    End Sub

    Private Sub SetQuestion()

        Dim k As Short, temp As String

        answered = False

        For k = 0 To 4
            Controls.Find("_AnsMC_" & k, True)(0).BackColor = Color.Cyan
        Next k

        ' After this call the code reads quest(0) and answer(0..4), treating answer(0) as the
        ' correct answer until the swap below.
        SetQuest(0)

        Question.Rtf = rtfheader & "\qc\b\f0\fs36\cf0 " & quest(0) & rtffooter

        ' Rnd is in [0, 1), so this gives 0 to 4; e.g. Rnd = 0.93 gives Int(4.65) = 4.
        rightans = Int(5 * Rnd()) ' point at which correct answer is to be placed

        ' Swaps the correct answer into slot rightans; when rightans is 0 nothing moves.
        temp = answer(0)
        answer(0) = answer(rightans)
        answer(rightans) = temp

        ' Only slots 0 to 3 are shown. When rightans is 4, the correct answer stays hidden behind
        ' "None of these", which is then the right choice, and it is revealed after answering.
        For k = 0 To 3
            CType(Controls.Find("_AnsMC_" & k, True)(0), RichTextBox).Rtf = rtfheader & "\qc\b\f0\fs36\cf0 " &
                                                                     answer(k) & rtffooter
        Next k

        _AnsMC_4.Rtf = rtfheader & "\qc\b\f0\fs36\cf0 " & "None of these" & rtffooter

    End Sub


    Private Sub AnsMC_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _AnsMC_0.Click, _AnsMC_1.Click,
                                                                                               _AnsMC_2.Click, _AnsMC_3.Click, _AnsMC_4.Click

        Dim nam As String
        Dim nchosen As Short
        Dim mString As String

        nam = CType(eventSender, Control).Name

        ' Takes the panel index from the text after the last underscore, e.g. "_AnsMC_3" gives 3.
        nchosen = CShort(Mid(nam, InStrRev(nam, "_") + 1))
        ' A question can be answered only once; further clicks only show a message.
        If answered Then
            If nosound = 0 Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZNEGATIVE, AudioPlayMode.WaitToComplete)
            End If
            mString = "You have already answered this question." &
                      ControlChars.Cr & "For a new question, click on the yellow panel above the 5 light blue answer panels."
            MessageW.UserMInfo.Text = mString
            ReleaseCapture()

            MessageW.ShowDialog(Me)

            Exit Sub
        End If

        asked = asked + 1 ' increment counter (of actual answered questions)

        Controls.Find("_AnsMC_" & rightans, True)(0).BackColor = Color.FromArgb(0, 192, 0)

        If rightans = 4 Then
            ' Reveals in italics the hidden correct answer behind "None of these".
            _AnsMC_4.Rtf = rtfheader & "\qc\b\i\f0\fs36\cf0 " & answer(4) & rtffooter
        End If

        If nchosen = rightans Then
            If nosound = 0 Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
            End If

            score = score + 1 ' increment result counter
        Else
            If nosound = 0 Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
            End If
            Controls.Find("_AnsMC_" & nchosen, True)(0).BackColor = Color.FromArgb(255, 159, 159) ' shade incorrect choice
        End If

        ShowScore(0, score, asked, Me)

        answered = True
        ' toask counts the questions left; reaching zero ends the test through TestOver(1, 0).
        toask = toask - 1
        If toask = 0 Then
            TestOver(1, 0)
        End If

    End Sub

    Private Sub AnsMC_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _AnsMC_0.Enter, _AnsMC_1.Enter,
                                                                                             _AnsMC_2.Enter, _AnsMC_3.Enter, _AnsMC_4.Enter
        ' Moves focus off the RichTextBox to CaretHider so that no caret appears in the panel.
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub


    Private Sub Question_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Question.Click

        Dim mString As String

        ' Blocks a new question until the current one is answered, mirroring the check in
        ' AnsMC_Click.
        If Not answered Then
            If nosound = 0 Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZNEGATIVE, AudioPlayMode.WaitToComplete)
            End If
            mString = "You may not select a new question until you have answered the current one." &
                     ControlChars.Cr & "To answer, click on one of the 5 light blue panels below the yellow question panel."
            MessageW.UserMInfo.Text = mString
            ReleaseCapture()

            MessageW.ShowDialog(Me)

            Exit Sub
        End If

        SetQuestion()

        ' Shows the number of the next question only while questions remain.
        If toask > 0 Then QNum2.Text = Trim(Str(asked + 1))

    End Sub

    Private Sub Question_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Question.Enter
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub


    Private Sub Quit_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Quit.Click

        ' When EndTest(1) returns False the test continues with a fresh question.
        If Not EndTest(1) Then SetQuestion()

    End Sub
    '-----------------------------------------------
    Private Sub Timer1_Tick(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Timer1.Tick

        Dim t As Short

        ' Counts every tick even when the countdown is off; e.g. a score of 5 after 100 ticks
        ' gives speed Int(3.0) = 3.
        seconds = seconds + 1
        speed = CShort(Int(score * 60 / seconds))

        If Not countdownon Then Exit Sub

        ' The countdown is kept only in the TimeLeft2 text, which is read and written back each
        ' tick.
        t = Val(TimeLeft2.Text)
        If t > 0 Then
            t = t - 1
            TimeLeft2.Text = Trim(Str(t))
        Else
            ' While a modal dialog is open the timeout is put off; t stays 0, so it is checked
            ' again on the next tick.
            If modalopen Then Exit Sub
            TestOver(1, 1) ' timed out
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Timer2.Tick

        ' Wrapping the arguments in parentheses passes copies, so CheckMidi cannot change these
        ' variables even if its parameters are ByRef.
        If midiexists And Not nomusic Then SoundPlayer.CheckMidi((midiplayed), (midistartpoint), (midiendpoint))

    End Sub
    '-----------------------------------------------------
    Private Sub mnuExit_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuExit.Click
        Dim temp As Boolean
        temp = QuitApp(1)
        ' End stops the program at once, without going through FormClosing.
        If temp Then End
    End Sub

    Private Sub mnuSearch_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuSearch.Click

        ' Sends F1 so the HelpProvider opens the help topic set in Load.
        System.Windows.Forms.SendKeys.SendWait("{F1}")

    End Sub

    Private Sub mnuMidi_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuMidi.Click
        ToggleMidi()
    End Sub

    Private Sub mnuWave_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuWave.Click
        ToggleWave()
    End Sub

    Private Sub TestMC_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) _
        Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode

        ' F3 and F4 are keyboard shortcuts for the music and sound toggles on the menu.
        Select Case KeyCode
            Case Keys.F3
                ToggleMidi()
            Case Keys.F4
                ToggleWave()

        End Select

    End Sub


End Class
