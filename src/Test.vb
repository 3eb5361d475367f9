''' <summary>
''' A WinForms quiz form where the user types an answer to each question. The OK button alternates
''' between checking the answer and loading the next one, and it updates module-level score, asked
''' and toask as it goes. On activation the form shows a cover panel while the test is initialised
''' and the first question is set. Timer1 counts elapsed seconds and an optional countdown, and
''' Timer2 polls the background music. Closing is confirmed through QuitApp, and IsClosing and
''' IsExiting stop that question being asked twice.
''' </summary>
Friend Class Test
	Inherits System.Windows.Forms.Form
	Dim IsClosing As Boolean = False
	
	Private Sub Test_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		IsClosing = False
		HelpProvider1.HelpNamespace = helpPath
		HelpProvider1.SetShowHelp(Me, True)
		HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
		HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#titest")
	End Sub
	
	Private Sub Test_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Setup only runs when activateform is already True on entry; when it is False this
		' handler just sets it. Deactivate clears it again.
		If activateform = False Then
			activateform = True
		Else
			' helpon is set when the help panel is opened, so coming back from help keeps the
			' current test instead of restarting it.
			If helpon = True Then Exit Sub
			CoverFrame.Visible = True
			CoverFrame.Enabled = True
			If midiplaying = False Then LoadPlayMidi()
			LoadedInfo(0)
			Call TestInitialize(0, 0)
			' Reseeds the VB random generator before the first question is chosen.
			Call Randomize()
			SetQuestion()
			CoverFrame.Visible = False
			CoverFrame.Enabled = False
			AnswerBox.ReadOnly = False
		End If
	End Sub
	
	Private Sub Test_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Deactivate
		If helpon = True Then Exit Sub
		Call StopMidi()
		Timer1.Enabled = False
		activateform = False
	End Sub
	
	Private Sub Test_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		If IsExiting Then Exit Sub
        ' The Else belongs to the inner If: confirming sets IsClosing, and declining cancels the
        ' close.
        If Not IsClosing Then If QuitApp(0) Then IsClosing = True Else eventArgs.Cancel = True
        If IsClosing Then
            StopMidi()
            ' Application.Exit raises FormClosing again, and IsExiting makes that second pass
            ' return at once.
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
	
	Private Sub Test_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
		' Centres MainFrame. For example, a Width of 800 and a MainFrame width of 600 give Left =
		' 100. The 24 taken off the height allows for the area above the client area.
		MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
		MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2
	End Sub
	
	Private Sub HelpVerb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HelpVerb.Click
		If nosound = False Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
		End If
		If Not HelpVerbs.Visible Then
			helpon = True
			HelpVerbs.Show()
		Else
            HelpVerbs.Hide()
		End If
	End Sub
	
	Private Sub AnswerBox_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AnswerBox.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter in the answer box submits, the same as clicking OK.
        If KeyAscii = System.Windows.Forms.Keys.Return Then OK_Click(OK, New System.EventArgs())
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		Dim inpword, altword As String
		Dim i As Short
		' When toask is zero no questions remain, so both checking and advancing are ignored.
		If toask = 0 Then Exit Sub
		If nosound = False Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, AudioPlayMode.WaitToComplete)
		End If
		OK.Focus()
		' Holds up to five accepted spellings, all starting as the lowercased answer with RTF
		' codes stripped.
		Dim correct(4) As String
		correct(0) = StripRTFcodes(LCase(answer(0)))
		For i = 1 To 4
			correct(i) = correct(0)
		Next i
		' A leading "~" marks a pronoun slot, and the text from the first space is kept. For
		' example, "~ runs" gives "he runs", "she runs", "it runs", "s/he runs" and "he/she/it
		' runs".
		If Microsoft.VisualBasic.Left(correct(0), 1) = "~" And langopt = 0 Then
			correct(0) = "he" & Mid(correct(0), InStr(correct(0), " "))
			correct(1) = "she" & Mid(correct(0), InStr(correct(0), " "))
			correct(2) = "it" & Mid(correct(0), InStr(correct(0), " "))
			correct(3) = "s/he" & Mid(correct(0), InStr(correct(0), " "))
			correct(4) = "he/she/it" & Mid(correct(0), InStr(correct(0), " "))
		End If
		' For Latin, setting 1 adds a feminine form in correct(1) and setting 2 also adds a neuter
		' form in correct(2). Later matches overwrite earlier ones, so "boni" gives "bonae" and
		' "bona".
		If latgenderalt > 0 And langopt = 1 Then
			If InStr(correct(0), "us ") > 0 Then
				correct(1) = Replace(correct(0), "us ", "a ")
				If latgenderalt = 2 Then correct(2) = Replace(correct(0), "us ", "um ")
			End If
			If Microsoft.VisualBasic.Right(correct(0), 2) = "us" Then
				correct(1) = Microsoft.VisualBasic.Left(correct(0), Len(correct(0)) - 2) & "a"
				If latgenderalt = 2 Then correct(2) = Microsoft.VisualBasic.Left(correct(0), Len(correct(0)) - 2) & "um"
			End If
			If InStr(correct(0), "i ") > 0 Then
				correct(1) = Replace(correct(0), "i ", "ae ")
				If latgenderalt = 2 Then correct(2) = Replace(correct(0), "i ", "a ")
			End If
			If Microsoft.VisualBasic.Right(correct(0), 1) = "i" Then
				correct(1) = Microsoft.VisualBasic.Left(correct(0), Len(correct(0)) - 1) & "ae"
				If latgenderalt = 2 Then correct(2) = Microsoft.VisualBasic.Left(correct(0), Len(correct(0)) - 1) & "a"
			End If
		End If
		' The button caption is the state: "OK" means check the answer, and anything else means
		' show the next question.
		If OK.Text = "OK" Then
			AnswerBox.ReadOnly = True
			inpword = LCase(Trim(AnswerBox.Text))
			asked = asked + 1
			If inpword = correct(0) Or inpword = correct(1) Or inpword = correct(2) Or inpword = correct(3) Or inpword = correct(4) Then
				If nosound = False Then
					My.Computer.Audio.Stop()
					My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
				End If
				Answer1.ForeColor = System.Drawing.Color.Green
				Answer1.Text = "Correct"
				score = score + 1
			Else
				If nosound = False Then
					My.Computer.Audio.Stop()
					My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
				End If
				Answer1.ForeColor = System.Drawing.Color.Red
				Answer1.Text = "Wrong - the correct answer is :"
				' The displayed answer keeps its original case, unlike the lowercased copies used
				' for comparison.
				altword = StripRTFcodes(answer(0))
				If Microsoft.VisualBasic.Left(altword, 1) = "~" Then altword = "he/she/it" & Mid(altword, InStr(altword, " "))
				Answer1b.Text = altword
			End If
			Call ShowScore(0, score, asked, Me)
			OK.Text = "Next"
			' The test ends as soon as the last remaining question has been answered.
			toask = toask - 1
			If toask = 0 Then Call TestOver(0, 0)
		Else
			AnswerBox.ReadOnly = False
			SetQuestion()
			' The question number shown is the count asked so far plus one.
			If toask > 0 Then QNum2.Text = Trim(Str(asked + 1))
		End If
	End Sub
	Private Sub Question_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Question.Enter
		' Moves focus off the question box so no caret shows in it.
		CaretHider.Text = ""
		CaretHider.Focus()
	End Sub
	
	Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quit.Click
		If Not EndTest(0) Then SetQuestion()
	End Sub
	
	Private Sub SetQuestion()
		Call SetQuest(1)
		Dim qfont As String = "\qc\b\f0\fs36\cf0 "
		' Questions longer than 35 visible characters switch from font f0 to f1 in the RTF font
		' table. Both are drawn at fs36, which is 18 points.
		If Len(StripRTFcodes(quest(0))) > 35 Then qfont = "\qc\b\f1\fs36\cf0 "
		Question.Rtf = rtfheader & qfont & quest(0) & rtffooter
		AnswerBox.Text = ""
		OK.Text = "OK"
		Answer1.Text = ""
		Answer1b.Text = ""
		AnswerBox.Focus()
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Dim timeleft As Short
		seconds = seconds + 1
		' Correct answers per minute, updated even when no countdown is running. For example, a
		' score of 10 after 120 seconds gives 5.
		speed = Int((score * 60) / seconds)
		If countdownon = False Then Exit Sub
		' The countdown is stored only in TimeLeft2's text. At zero, TestOver is retried on each
		' tick until no modal dialog is open.
		timeleft = Val(TimeLeft2.Text)
		If timeleft > 0 Then
			timeleft = timeleft - 1
			TimeLeft2.Text = Trim(Str(timeleft))
		Else
			If modalopen = False Then Call TestOver(0, 1)
		End If
	End Sub
	
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        If midiexists = True And nomusic = False Then Call CheckMidi(midiplayed, midistartpoint, midiendpoint)
    End Sub
	Private Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		' End stops the program immediately, without raising FormClosing.
		If QuitApp(1) Then End
    End Sub
	Private Sub mnuSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSearch.Click
		' Sends F1 so the HelpProvider opens this form's help topic.
		SendKeys.SendWait("{F1}")
	End Sub
	Private Sub mnuMidi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMidi.Click
		Call ToggleMidi()
	End Sub
	Private Sub mnuWave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWave.Click
		Call ToggleWave()
	End Sub
	Private Sub Test_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		If KeyCode = System.Windows.Forms.Keys.Return Then
            OK_Click(OK, New System.EventArgs())
            ' Suppressing the key press keeps AnswerBox_KeyPress from calling OK_Click a second
            ' time for the same Enter.
            eventArgs.SuppressKeyPress = True
        End If
        If KeyCode = System.Windows.Forms.Keys.F3 Then Call ToggleMidi()
		If KeyCode = System.Windows.Forms.Keys.F4 Then Call ToggleWave()
	End Sub
End Class
