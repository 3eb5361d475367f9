''' <summary>
''' A verb-phrase quiz form: the user builds an English answer by clicking word buttons into
''' AnswerBox, and OK checks it against answer(0). Activation prepares the test through shared
''' module state (quest, answer, engforms, score, asked, toask). SetQuestion loads each item and
''' relabels buttons 32–36. AllowedPart decides which word may follow the current text. OK_Click
''' alternates between checking and advancing, keyed on its own caption, while Timer1 keeps time and
''' a countdown and Timer2 polls the music.
''' </summary>
Public Class TestTrans
    ''' <summary>
    ''' Set once QuitApp(4) approves closing, so a later FormClosing pass skips the confirmation
    ''' prompt.
    ''' </summary>
    Private IsClosing As Boolean = False
    
    Private Sub TestTrans_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsClosing = False
        HelpProvider1.HelpNamespace = helpPath
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#citest")
    End Sub

    Private Sub TestTrans_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' When activateform is False, this activation only sets it and returns; setup runs only if
        ' it was already True on entry. Deactivate clears it again.
        If Not activateform Then activateform = True : Exit Sub
        ' Activations while help is showing leave the current question and score untouched.
        If helpon Then Exit Sub
        ' CoverFrame hides the controls while the test is set up and is removed once the first
        ' question is loaded.
        CoverFrame.Visible = True
        CoverFrame.Enabled = True
        If Not midiplaying Then LoadPlayMidi()
        LoadedInfo(4)
        TestInitialize(4, 0)
        Randomize()
        SetQuestion()
        CoverFrame.Visible = False
        CoverFrame.Enabled = False
    End Sub
    Private Sub TestTrans_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' A deactivation caused by the help window keeps the music and timer running.
        If helpon Then Exit Sub
        StopMidi()
        Timer1.Enabled = False
        activateform = False
    End Sub
    Private Sub TestTrans_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' IsExiting is set by the first confirmed pass, so FormClosing events raised by the exit
        ' itself return at once.
        If IsExiting Then Exit Sub
        If Not IsClosing Then
            If QuitApp(4) Then
                IsClosing = True
            Else
                e.Cancel = True
            End If
        End If
        If IsClosing Then
            StopMidi()
            IsExiting = True
            If Application.MessageLoop Then
                    ' WinForms app
                    Application.Exit()
            Else
                    ' Console app
                    End
            End If
        End If

	End Sub
	Private Sub TestTrans_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
		' Centres MainFrame; vertically, 24 more pixels are taken off before halving. Example:
		' Width 800 and frame width 600 give Left 100.
		MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
		MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2
	End Sub
    Private Sub HelpVerb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpVerb.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        ' helpon is set when help opens but is not cleared when it is hidden here.
        If Not HelpVerbs.Visible Then helpon = True : HelpVerbs.Show() Else HelpVerbs.Hide()
    End Sub
    Private Sub AnswerBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnswerBox.KeyPress
        ' Enter (code 13) submits the answer; a null character is swallowed, and other keys pass
        ' through unchanged.
        Dim k As Short = Asc(e.KeyChar)
        If k = Keys.Enter Then OK_Click(OK, New System.EventArgs)
        e.KeyChar = Chr(k)
        If k = 0 Then e.Handled = True
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim answ As String, rightanswer As String
        Dim a(2) As String
        ' toask reaching zero means the test has ended, so OK does nothing.
        If toask = 0 Then Exit Sub
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, AudioPlayMode.WaitToComplete)
        End If
        OK.Focus()
        ' a() holds up to three accepted answers, lowercased and stripped of RTF codes; normally
        ' all three are the same.
        a(0) = StripRTFcodes(LCase(answer(0)))
        a(1) = a(0)
        a(2) = a(0)
        ' A leading "~" stands for any third-person subject. For "~ runs", InStr finds the space
        ' at 2, so a(0) becomes "he runs". Then a(0)'s space is at 3, giving "she runs" and "it
        ' runs".
        If Strings.Left(a(0), 1) = "~" Then a(0) = "he" & Mid(a(0), InStr(a(0), " ")) : a(1) = "she" & Mid(a(0), InStr(a(0), " ")) : a(2) = "it" & Mid(a(0), InStr(a(0), " "))
        ' The caption doubles as state: "OK" means check the typed answer, anything else means go
        ' to the next question.
        If OK.Text = "OK" Then
            answ = LCase(Trim(AnswerBox.Text))
            asked += 1
            ' The match is whole-string, case-insensitive and ignores outer spaces.
            If answ = a(0) Or answ = a(1) Or answ = a(2) Then
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
                End If
                Shape3.BackColor = Color.FromArgb(0, 192, 0)
                AnswerBox.BackColor = Color.FromArgb(0, 192, 0)
                Answer1b.ForeColor = Color.FromArgb(0, 128, 0)
                Answer1b.Text = "Correct"
                score += 1
            Else
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
                End If
                Shape3.BackColor = Color.FromArgb(255, 159, 159)
				AnswerBox.BackColor = Color.FromArgb(255, 159, 159)
				Answer1b.ForeColor = Color.FromArgb(192, 0, 192)
				rightanswer = StripRTFcodes(answer(0))
				' A "~" answer is shown with its subject as "he/she/it", for example "he/she/it
				' runs".
				If Strings.Left(rightanswer, 1) = "~" Then rightanswer = "he/she/it" & Mid(rightanswer, InStr(rightanswer, " "))
				Answer1b.Text = rightanswer
            End If
            ShowScore(0, score, asked, Me)
            OK.Text = "Next"
            ' toask drops only when an answer is checked; the last one ends the test through
            ' TestOver(4, 0).
            toask -= 1
            If toask = 0 Then TestOver(4, 0)
        Else
            SetQuestion()
            ' The question counter shows the next question number, one past the count already
            ' asked.
            If toask > 0 Then QNum2.Text = Trim(Str(asked + 1))
        End If
    End Sub
    Private Sub Question_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question.Enter
        ' Moves focus out of the question box into CaretHider.
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub
    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        ' A new question is set only when EndTest(4) returns False.
        If Not EndTest(4) Then SetQuestion()
    End Sub
    Private Sub SetQuestion()
        Dim s As Short, q As String
        SetQuest(4)
        ' Buttons _VPart_32 to _VPart_36 take engforms(0) to engforms(4) in order. A blank form
        ' leaves its button hidden and disabled, so only forms that exist can be clicked.
        For s = 32 To 36
            Me.Controls.Find("_VPart_" & s, True)(0).Text = engforms(s - 32)
            Me.Controls.Find("_VPart_" & s, True)(0).Enabled = False
            Me.Controls.Find("_VPart_" & s, True)(0).Visible = False
            If Me.Controls.Find("_VPart_" & s, True)(0).Text <> "" Then Me.Controls.Find("_VPart_" & s, True)(0).Enabled = True : Me.Controls.Find("_VPart_" & s, True)(0).Visible = True
        Next
        q = "\qc\b\f0\fs36\cf0 "
        ' Questions over 35 visible characters switch from font f0 to f1 in the RTF code.
        If Len(StripRTFcodes(quest(0))) > 35 Then q = "\qc\b\f1\fs36\cf0 "
        Question.Rtf = rtfheader & q & quest(0) & rtffooter
        AnswerBox.Text = ""
        OK.Text = "OK"
        Shape3.BackColor = Color.Cyan
        AnswerBox.BackColor = Color.Cyan
        Answer1b.Text = ""
        AnswerBox.Focus()
    End Sub
    Private Sub VPart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _VPart_0.Click, _VPart_1.Click, _VPart_2.Click, _VPart_3.Click, _VPart_4.Click, _VPart_5.Click, _VPart_6.Click, _VPart_7.Click, _VPart_8.Click, _VPart_9.Click, _VPart_10.Click, _VPart_11.Click, _VPart_12.Click, _VPart_13.Click, _VPart_14.Click, _VPart_15.Click, _VPart_16.Click, _VPart_17.Click, _VPart_18.Click, _VPart_19.Click, _VPart_20.Click, _VPart_21.Click, _VPart_22.Click, _VPart_23.Click, _VPart_24.Click, _VPart_25.Click, _VPart_26.Click, _VPart_27.Click, _VPart_28.Click, _VPart_29.Click, _VPart_30.Click, _VPart_31.Click, _VPart_32.Click, _VPart_33.Click, _VPart_34.Click, _VPart_35.Click, _VPart_36.Click
        Dim k As String = CType(sender, Control).Name
        Dim n As Short = Mid(k, InStrRev(k, "_") + 1)
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        Dim t As String = CStr(sender.text)
        Dim allowed As Boolean = AllowedPart(AnswerBox.Text, t)
        If Not allowed Then Exit Sub
        ' "!" is appended directly to the last word; other parts get a leading space, which Trim
        ' drops when the box was empty.
        If t <> "!" Then t = " " & t
        AnswerBox.Text = Trim(AnswerBox.Text & t)
    End Sub
    Private Function AllowedPart(ByVal S As String, ByVal P As String) As Boolean
        If S = "" Then Return True
        Dim person As Short, word As String
        ' vtype is the last verb form, engforms(4), or engforms(3) when that is blank.
        Dim vtype As String = engforms(4)
        If engforms(4) = "" Then vtype = engforms(3)
        ' After "!", only a "(s)" or "(p)" marker may follow.
        If Strings.Right(S, 1) = "!" And P <> "(s)" And P <> "(p)" Then Return False
        word = S
        person = InStrRev(S, " ")
        ' The last word is used, except that "you (s)" and "you (p)" are kept whole because they
        ' contain a space.
        If person > 0 And S <> "you (s)" And S <> "you (p)" Then word = Mid(S, person + 1)
        Select Case word
            Case "I"
                If P <> engforms(0) And P <> engforms(3) And P <> "will" And P <> "may" And P <> "might" And P <> "am" And P <> "was" And P <> "have" And P <> "had" And P <> "do" And P <> "did" Then Return False
            Case "he", "she", "it"
                If P <> engforms(1) And P <> engforms(3) And P <> "will" And P <> "may" And P <> "might" And P <> "is" And P <> "was" And P <> "has" And P <> "had" And P <> "does" And P <> "did" Then Return False
            Case "you (s)", "you (p)", "we", "they"
                If P <> engforms(0) And P <> engforms(3) And (P <> engforms(1) Or Strings.Left(engforms(1), 4) <> "are ") And P <> "will" And P <> "may" And P <> "might" And P <> "are" And P <> "were" And P <> "have" And P <> "had" And P <> "do" And P <> "did" Then Return False
            Case "will", "may", "might"
                If P <> engforms(0) And P <> "be" And P <> "have" Then Return False
            Case "am", "are", "is", "was", "were"
                If P <> engforms(2) And P <> vtype And P <> "being" And P <> "having" Then Return False
            Case "be"
                If P <> engforms(2) And P <> vtype And P <> "having" And P <> "about to" And P <> "!" Then Return False
            Case "being", "been"
                If P <> vtype Then Return False
            Case "have", "has", "had", "having"
                If P <> vtype And P <> "been" And P <> "had" And (P <> engforms(3) Or Strings.Left(engforms(3), 5) <> "been ") Then Return False
            Case "to"
                If P <> engforms(0) And P <> "be" And P <> "have" And Not (Strings.Right(engforms(0), 3) = " to" And (P = "!" Or P = "(s)" Or P = "(p)")) Then Return False
            Case "do", "does", "did"
                If P <> engforms(0) Or Strings.Left(engforms(0), 4) <> "not " Then Return False
        End Select
        ' Once S ends with the base form (unless that is "be") or with vtype, only "!" may follow.
        If ((Strings.Right(S, Len(engforms(0))) = engforms(0) And engforms(0) <> "be") Or (Strings.Right(S, Len(vtype)) = vtype)) And P <> "!" Then Return False
        ' Ending with engforms(2) allows only a "(s)" or "(p)" marker, unless that form is
        ' "being".
        If (Strings.Right(S, Len(engforms(2))) = engforms(2)) And (engforms(2) <> "being") And (P <> "(s)" And P <> "(p)") Then Return False
        If P = "!" Then Return True
        ' A "!" has already been accepted above. Ending with engforms(1), engforms(3) or a
        ' trailing marker that is not part of "you (s)" or "you (p)" blocks everything else.
        If (Strings.Right(S, Len(engforms(1))) = engforms(1)) Or (Strings.Right(S, Len(engforms(3))) = engforms(3)) Or (Strings.Right(S, 3) = "(s)" And S <> "you (s)") Or (Strings.Right(S, 3) = "(p)" And S <> "you (p)") Then Return False
        Return True
    End Function
    Private Sub AnswerClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerClearAll.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        AnswerBox.Text = ""
    End Sub
    Private Sub AnswerClearLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerClearLast.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        Dim s As Short
        s = InStrRev(AnswerBox.Text, " ")
        If s = 0 Then AnswerBox.Text = "" Else AnswerBox.Text = Strings.Left(AnswerBox.Text, s - 1)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

		' seconds is incremented before the division, so it is never zero there. speed is correct
		' answers per minute, truncated: score 5 after 120 seconds gives 2.
		seconds += 1
		speed = Int((score * 60) / seconds)
		If Not countdownon Then Exit Sub
		' The countdown's remaining seconds are read back from the label each tick. At zero the
		' test ends, unless a modal window is open.
		Dim n As Short = Val(TimeLeft2.Text)
		If n > 0 Then
			n -= 1
			TimeLeft2.Text = Trim(Str(n))
		Else
			If Not modalopen Then TestOver(4, 1)
		End If

	End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Polls music playback only when a MIDI file exists and music is on.
        If midiexists And Not nomusic Then CheckMidi(midiplayed, midistartpoint, midiendpoint)
    End Sub
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        If QuitApp(1) Then End
    End Sub
    Private Sub mnuSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearch.Click
        ' Simulates F1 so that HelpProvider1 opens the help topic.
        SendKeys.SendWait("{F1}")
    End Sub
    Private Sub mnuMidi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMidi.Click
        ToggleMidi()
    End Sub
    Private Sub mnuWave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWave.Click
        ToggleWave()
	End Sub

    Private Sub Test_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim k As Short = e.KeyCode
        ' Enter submits the answer. SuppressKeyPress stops a KeyPress from being raised for the
        ' same key.
        If k = Keys.Enter Then OK_Click(OK, New System.EventArgs) : e.SuppressKeyPress = True
        If k = Keys.F3 Then ToggleMidi()
        If k = Keys.F4 Then ToggleWave()
    End Sub

End Class
