' Runs a quiz that shows a verb form and has the user name its number, person, tense, mood and
' voice with five groups of radio buttons. Each group's CheckedChanged handler writes its digit of
' the four-character usercode: the first digit is person and number, then tense, mood and voice.
' OK_Click compares usercode with LatVerb.qcode, scores the answer, marks the right buttons in
' green, locks the buttons and turns the button into "Next", whose next click calls SetQuestion.
' The handlers share usercode, usernumb, userpers and usermood with the module flags
' LatVerb.nosound, score, asked and toask. Timer1 tracks elapsed time, speed and an optional
' countdown, and Timer2 keeps the MIDI music going.
Option Strict Off
Option Explicit On

Partial Friend Class TestAll
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The user's answer as four digits, compared character by character with LatVerb.qcode. It is
    ''' reset to "0000" whenever the first button of each group is checked again.
    ''' </summary>
    Dim usercode As String
    ''' <summary>
    ''' Index of the checked Number button: 0 is singular, 1 is plural. The Number and Person
    ''' handlers combine it with userpers into the first digit of usercode.
    ''' </summary>
    Dim usernumb As Short
    Dim userpers As Short
    ''' <summary>
    ''' Index of the checked Moods button, 0 to 5. A value of 2 or more switches the first digit of
    ''' usercode to the 8/9 scheme and makes the Person handler ignore clicks.
    ''' </summary>
    Dim usermood As Short
    ''' <summary>
    ''' When True, every CheckedChanged handler returns at once, so clicks made after an answer is
    ''' marked cannot change usercode.
    ''' </summary>
    Dim DisableClick As Boolean = False
    ''' <summary>
    ''' Set only at the end of Load, so CheckedChanged events raised while the designer code sets up
    ''' the buttons are ignored.
    ''' </summary>
    Dim IsInitialized As Boolean = False
    Dim IsClosing As Boolean = False

    Private Sub TestAll_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        IsClosing = False

        'establish the help file for this form
        HelpProvider1.HelpNamespace = LatVerb.helpPath
        ' These calls tie F1 on this form to the topic keyword given below within
        ' LatVerb.helpPath. mnuSearch_Click relies on this.
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#ptest")

        IsInitialized = True
    End Sub

    Private Sub TestAll_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' When the flag is False, this activation only sets it again and skips the reset.
        ' Deactivate clears the flag, so coming back to the form does not restart the test. The
        ' full reset runs only when the flag is already True on entry.
        If Not LatVerb.activateform Then
            LatVerb.activateform = True
            Exit Sub
        End If

        ' While the help window is open, activation changes are ignored, so switching between help
        ' and the quiz keeps the current question.
        If LatVerb.helpon Then Exit Sub

        ' The cover frame hides the buttons while they are shown, hidden and re-checked below.
        CoverFrame.Visible = True
        CoverFrame.Enabled = True

        ' The programmatic checks below raise CheckedChanged, and nosound keeps those handlers
        ' from playing click sounds.
        LatVerb.nosound = True
        If Not LatVerb.midiplaying Then LatVerb.LoadPlayMidi()

        LatVerb.LoadedInfo(2)

        LatVerb.TestInitialize(2, 0)
        _Number_0.Checked = True
        _Person_0.Checked = True

        Dim k As Short
        ' tensopt is a bit mask: bit k shows _Tenses_k. For example, tensopt = 5 sets bits 0 and
        ' 2, so only _Tenses_0 and _Tenses_2 are visible.
        For k = 0 To 5
            If (LatVerb.tensopt And 2 ^ k) Then
                Me.Controls.Find("_Tenses_" & k, True)(0).Visible = True
            Else
                Me.Controls.Find("_Tenses_" & k, True)(0).Visible = False
            End If
        Next k
        _Tenses_0.Checked = True
        For k = 0 To 5
            If (LatVerb.moodopt And 2 ^ k) Then
                Me.Controls.Find("_Moods_" & k, True)(0).Visible = True
            Else
                Me.Controls.Find("_Moods_" & k, True)(0).Visible = False
            End If
        Next k
        _Moods_0.Checked = True
        For k = 0 To 2
            If (LatVerb.voicopt And 2 ^ k) Then
                Me.Controls.Find("_Voices_" & k, True)(0).Visible = True
            Else
                Me.Controls.Find("_Voices_" & k, True)(0).Visible = False
            End If
        Next k

        ' _Voices_3 has no bit of its own. It shares bit 2 (value 4) with _Voices_2, so the two
        ' are always shown or hidden together.
        If (LatVerb.voicopt And 4) Then
            Me.Controls.Find("_Voices_3", True)(0).Visible = True
        Else
            Me.Controls.Find("_Voices_3", True)(0).Visible = False
        End If

        _Voices_0.Checked = True

        ' Clears whatever digits the checks above wrote through the handlers, so the answer starts
        ' from the first button of each group.
        usercode = "0000"
        usermood = 0
        userpers = 0
        usernumb = 0

        AutoCheckOff(False)
        DisableClick = False

        Randomize()

        SetQuestion()

        LatVerb.nosound = False

        CoverFrame.Visible = False
        CoverFrame.Enabled = False
    End Sub

    Private Sub TestAll_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        If LatVerb.helpon Then Exit Sub

        SoundPlayer.StopMidi()
        Timer1.Enabled = False

        LatVerb.activateform = False
    End Sub

    Private Sub TestAll_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Application.Exit raises FormClosing again on each open form. Once IsExiting is set,
        ' those calls return here at once.
        If LatVerb.IsExiting Then Exit Sub
        If Not IsClosing Then
            ' If QuitApp(2) returns False, the close is cancelled and the form stays open.
            If LatVerb.QuitApp(2) Then
                IsClosing = True
            Else
                e.Cancel = True
            End If
        End If

        If IsClosing Then

            ' MUST STOP MIDI HERE in FormClosing EVENT else App cannot quit
            ' if midi is loading, i.e. the music is not turned off and playing.
            SoundPlayer.StopMidi()

            LatVerb.IsExiting = True

            ' Application.Exit needs a running message loop. Without one, End stops the process
            ' directly.
            If Application.MessageLoop Then
                Application.Exit()
            Else
                End
            End If

        End If
    End Sub

    Private Sub TestAll_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ' Integer division centres the frame. For example, a form 800 wide and a frame 600 wide
        ' give Left = 100.
        MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
        MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2 ' allow for the 24 pixels taken up by the MenuStrip
    End Sub

    ''' <summary>
    ''' Loads the next question from LatVerb.SetQuest(2), shows it as centred bold RTF, clears all
    ''' green marks, and leaves the first button of each group checked. That matches the "0000"
    ''' usercode.
    ''' </summary>
    Private Sub SetQuestion()

        ' The unchecking and re-checking below raise CheckedChanged, so sound is muted until the
        ' end of this method.
        LatVerb.nosound = True
        usercode = "0000"
        usermood = 0
        userpers = 0
        usernumb = 0

        Dim k As Short

        LatVerb.SetQuest(2)
        ' In RTF, \fs36 is measured in half-points, so the question shows at 18 point.
        Question.Rtf = LatVerb.rtfheader & "\qc\b\f0\fs36\cf0 " & LatVerb.quest(0) & LatVerb.rtffooter

        ' Unchecking every button first makes sure the later Checked = True on the first button is
        ' a real change. If DisableClick is False, that change runs the group's handler.
        For k = 0 To 1
            Me.Controls.Find("_Number_" & k, True)(0).ForeColor = Color.White
            CType(Me.Controls.Find("_Number_" & k, True)(0), RadioButton).Checked = False
        Next k
        For k = 0 To 2
            Me.Controls.Find("_Person_" & k, True)(0).ForeColor = Color.White
            CType(Me.Controls.Find("_Person_" & k, True)(0), RadioButton).Checked = False
        Next k
        For k = 0 To 3
            Me.Controls.Find("_Voices_" & k, True)(0).ForeColor = Color.White
            CType(Me.Controls.Find("_Voices_" & k, True)(0), RadioButton).Checked = False
        Next k
        For k = 0 To 5
            Me.Controls.Find("_Tenses_" & k, True)(0).ForeColor = Color.White
            CType(Me.Controls.Find("_Tenses_" & k, True)(0), RadioButton).Checked = False
            Me.Controls.Find("_Moods_" & k, True)(0).ForeColor = Color.White
            CType(Me.Controls.Find("_Moods_" & k, True)(0), RadioButton).Checked = False
        Next k

        ' When DisableClick is False, checking _Moods_0 here runs Moods_CheckedChanged. That
        ' handler enables again any buttons an earlier mood of 2 or more had disabled.
        _Number_0.Checked = True
        _Person_0.Checked = True
        _Tenses_0.Checked = True
        _Moods_0.Checked = True
        _Voices_0.Checked = True
        OK.Text = "OK"
        Answer1.Text = ""
        LatVerb.nosound = False
    End Sub

    Private Sub HelpVerb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpVerb.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
        End If
        If Not My.Forms.HelpVerbs.Visible Then
            LatVerb.helpon = True
            My.Forms.HelpVerbs.Show()
        Else
            My.Forms.HelpVerbs.Hide()
        End If
    End Sub

    Private Sub Question_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles Question.Enter
        ' Moves focus off the read-only question box so no caret blinks inside it.
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub

    Private Sub Number_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _Number_0.CheckedChanged, _Number_1.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If DisableClick Then Exit Sub

        If sender.Checked Then
            Dim sName As String = CType(sender, Control).Name
            ' Takes the index after the last underscore of the control name. For example,
            ' "_Number_1" gives 1.
            Dim i As Short = CShort(Mid(sName, InStrRev(sName, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
            End If

            usernumb = i
            ' In Visual Basic True is -1, so -4 * (i = 1) adds 4 for plural. Plural with second
            ' person (userpers = 1) gives 1 + 1 + 4 = 6, and singular gives just userpers (0 to
            ' 2).
            Mid$(usercode, 1, 1) = Trim(Str(i + userpers - 4 * (i = 1)))
            If usermood >= 2 Then
                ' For moods 2 and above, person does not count: singular is coded 8 and plural 9.
                Mid$(usercode, 1, 1) = Trim(Str(i + 8))
            End If
        End If
    End Sub

    Private Sub Person_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _Person_0.CheckedChanged, _Person_1.CheckedChanged, _Person_2.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If DisableClick Then Exit Sub

        If sender.Checked Then
            Dim sName As String = CType(sender, Control).Name
            Dim i As Short = CShort(Mid(sName, InStrRev(sName, "_") + 1))
            ' With mood 2 or more the Person buttons are disabled and the person digit is not
            ' used, so userpers is left alone.
            If usermood >= 2 Then Exit Sub

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
            End If

            userpers = i
            ' This is the same first digit as in the Number handler, built from the other side.
            ' For example, third person (i = 2) with plural checked gives 2 + 5 = 7.
            Mid$(usercode, 1, 1) = Trim(Str(i - 5 * (usernumb = 1)))
        End If
    End Sub

    Private Sub Tenses_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _Tenses_0.CheckedChanged, _Tenses_1.CheckedChanged, _Tenses_2.CheckedChanged, _Tenses_3.CheckedChanged, _Tenses_4.CheckedChanged, _Tenses_5.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If DisableClick Then Exit Sub

        If sender.Checked Then
            Dim sName As String = CType(sender, Control).Name
            Dim i As Short = CShort(Mid(sName, InStrRev(sName, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
            End If

            Mid$(usercode, 2, 1) = Trim(Str(i))
        End If
    End Sub

    Private Sub Moods_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _Moods_0.CheckedChanged, _Moods_3.CheckedChanged, _Moods_4.CheckedChanged, _Moods_5.CheckedChanged, _Moods_2.CheckedChanged, _Moods_1.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If DisableClick Then Exit Sub

        If sender.Checked Then
            Dim sName As String = CType(sender, Control).Name
            Dim i As Short = CShort(Mid(sName, InStrRev(sName, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
            End If

            ' usermood is stored before the forced checks below, because the Number handler they
            ' trigger reads it to choose the 8/9 code.
            Mid$(usercode, 3, 1) = Trim(Str(i))
            usermood = i

            ' The forced Checked changes below run the other handlers, which would otherwise each
            ' play a click.
            LatVerb.nosound = True
            Dim j As Short
            For j = 0 To 1
                Me.Controls.Find("_Number_" & j, True)(0).Enabled = True
            Next j
            For j = 0 To 2
                Me.Controls.Find("_Person_" & j, True)(0).Enabled = True
            Next j
            For j = 0 To 5
                Me.Controls.Find("_Tenses_" & j, True)(0).Enabled = True
            Next j
            ' Every group is enabled again first, so each mood applies its limits from a clean
            ' state instead of adding to the previous mood's.
            _Voices_0.Enabled = True
            ' Moods 2 and above force Number and Person back to the first item. Moods 2 and 4 keep
            ' Number selectable. Moods 2 and 5 lock Tense to Present. Mood 5 disables Active and
            ' forces Passive. Moods 0 and 1 rebuild the person-and-number digit from the picks.
            If usermood >= 2 Then
                ' Checking _Number_0 next runs the Number handler if _Number_0 was not already
                ' checked, and that handler turns the digit into 8.
                Mid$(usercode, 1, 1) = Trim(Str(usernumb + 8))
                For j = 0 To 1
                    Me.Controls.Find("_Number_" & j, True)(0).Enabled = False
                Next j
                _Number_0.Checked = True
                For j = 0 To 2
                    Me.Controls.Find("_Person_" & j, True)(0).Enabled = False
                Next j
                ' The Person handler returns early once usermood is 2 or more, so userpers has to
                ' be cleared here directly.
                _Person_0.Checked = True : userpers = 0
                If usermood = 2 Or usermood = 4 Then
                    For j = 0 To 1
                        Me.Controls.Find("_Number_" & j, True)(0).Enabled = True
                    Next j
                End If
                If usermood = 2 Or usermood = 5 Then
                    For j = 0 To 5
                        Me.Controls.Find("_Tenses_" & j, True)(0).Enabled = False
                    Next j
                    _Tenses_0.Checked = True
                End If
                If usermood = 5 Then
                    _Voices_0.Enabled = False
                    _Voices_1.Checked = True
                End If
            Else
                Mid$(usercode, 1, 1) = Trim(Str(userpers - 5 * (usernumb = 1)))
            End If
            LatVerb.nosound = False
        End If
    End Sub

    Private Sub Voices_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _Voices_0.CheckedChanged, _Voices_1.CheckedChanged, _Voices_2.CheckedChanged, _Voices_3.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If DisableClick Then Exit Sub

        If sender.Checked Then
            Dim sName As String = CType(sender, Control).Name
            Dim i As Short = CShort(Mid(sName, InStrRev(sName, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
            End If

            Mid$(usercode, 4, 1) = Trim(Str(i))
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, AudioPlayMode.WaitToComplete)
        End If

        ' Taking focus here means the Enter key, which KeyDown sends to this method, acts on the
        ' OK/Next button and not on a radio button.
        OK.Focus()
        ' Each click starts with the buttons unlocked. The "OK" path locks them again after
        ' marking the answer.
        AutoCheckOff(False)
        DisableClick = False

        If OK.Text = "OK" Then

            LatVerb.asked += 1
            ' A 3rd singular pick with Perfect, Fut. Perf. or Pluperfect and a non-active voice
            ' rewrites a she or it question's person digit (3 or 4) to 2, so that pick is accepted.
            If Mid$(usercode, 1, 1) = "2" And Val(Mid$(usercode, 2, 1)) >= 3 And Val(Mid$(usercode, 4, 1)) >= 1 And Val(Strings.Left(LatVerb.qcode, 1)) >= 3 And Val(Strings.Left(LatVerb.qcode, 1)) <= 4 Then
                Mid$(LatVerb.qcode, 1, 1) = "2"
            End If
            ' For a semideponent verb the expected voice digit is forced to 3, whatever voice the
            ' question code had.
            If LatVerb.semidep Then
                Mid$(LatVerb.qcode, 4, 1) = "3"
            End If
            If usercode = LatVerb.qcode Then
                If Not LatVerb.nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = Color.Green
                Answer1.Text = "Correct"
                LatVerb.score += 1
            Else
                If Not LatVerb.nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = Color.Red
                Answer1.Text = "Wrong - correct answer in green above"

                ' The first digit of qcode is decoded back into buttons to mark the right ones.
                ' Digits 0 to 4 and 8 are singular; 5 to 7 and 9 are plural. Digits 0 and 5 are
                ' first person, 1 and 6 second person, and 2 to 4 and 7 third person. Digits 8 and
                ' 9 mark no person.
                If Val(Strings.Left(LatVerb.qcode, 1)) <= 4 Or Val(Strings.Left(LatVerb.qcode, 1)) = 8 Then _Number_0.ForeColor = Color.FromArgb(0, 192, 0)
                If Val(Strings.Left(LatVerb.qcode, 1)) >= 5 And Val(Strings.Left(LatVerb.qcode, 1)) <> 8 Then _Number_1.ForeColor = Color.FromArgb(0, 192, 0)
                If Val(Strings.Left(LatVerb.qcode, 1)) = 0 Or Val(Strings.Left(LatVerb.qcode, 1)) = 5 Then _Person_0.ForeColor = Color.FromArgb(0, 192, 0)
                If Val(Strings.Left(LatVerb.qcode, 1)) = 1 Or Val(Strings.Left(LatVerb.qcode, 1)) = 6 Then _Person_1.ForeColor = Color.FromArgb(0, 192, 0)
                If Val(Strings.Left(LatVerb.qcode, 1)) >= 2 And Val(Strings.Left(LatVerb.qcode, 1)) <= 4 Or Val(Strings.Left(LatVerb.qcode, 1)) = 7 Then _Person_2.ForeColor = Color.FromArgb(0, 192, 0)
                ' The tense, mood and voice digits are used directly as button indexes. For
                ' example, a qcode of "6231" marks _Tenses_2, _Moods_3 and _Voices_1.
                Me.Controls.Find("_Tenses_" & Val(Mid(LatVerb.qcode, 2, 1)), True)(0).ForeColor = Color.FromArgb(0, 192, 0)
                Me.Controls.Find("_Moods_" & Val(Mid(LatVerb.qcode, 3, 1)), True)(0).ForeColor = Color.FromArgb(0, 192, 0)
                Me.Controls.Find("_Voices_" & Val(Mid(LatVerb.qcode, 4, 1)), True)(0).ForeColor = Color.FromArgb(0, 192, 0)
            End If

            LatVerb.ShowScore(0, LatVerb.score, LatVerb.asked, Me)

            OK.Text = "Next"
            ' Locking both AutoCheck and the handlers keeps the marked answer on screen until the
            ' user clicks Next.
            AutoCheckOff(True)
            DisableClick = True

            LatVerb.toask -= 1
            ' TestOver runs on the click that answers the last question, before the button is used
            ' as Next.
            If LatVerb.toask = 0 Then LatVerb.TestOver(2, 0)

        Else
            SetQuestion()
            AutoCheckOff(False)
            DisableClick = False
            ' The question number is shown one ahead of asked, because asked counts only questions
            ' already answered.
            If LatVerb.toask > 0 Then QNum2.Text = Trim(Str(LatVerb.asked + 1))
        End If

    End Sub

    ''' <summary>
    ''' Every group's AutoCheck is first turned on, and then turned off again when N is True. With N
    ''' False all buttons respond to clicks, and with N True none do.
    ''' </summary>
    Private Sub AutoCheckOff(ByVal N As Boolean)
        Dim j As Short

        For j = 0 To 1
            CType(Me.Controls.Find("_Number_" & j, True)(0), RadioButton).AutoCheck = True
        Next j
        For j = 0 To 2
            CType(Me.Controls.Find("_Person_" & j, True)(0), RadioButton).AutoCheck = True
        Next j
        For j = 0 To 5
            CType(Me.Controls.Find("_Tenses_" & j, True)(0), RadioButton).AutoCheck = True
        Next j
        For j = 0 To 3
            CType(Me.Controls.Find("_Voices_" & j, True)(0), RadioButton).AutoCheck = True
        Next j
        For j = 0 To 5
            CType(Me.Controls.Find("_Moods_" & j, True)(0), RadioButton).AutoCheck = True
        Next j

        If N Then

            For j = 0 To 1
                CType(Me.Controls.Find("_Number_" & j, True)(0), RadioButton).AutoCheck = False
            Next j
            For j = 0 To 2
                CType(Me.Controls.Find("_Person_" & j, True)(0), RadioButton).AutoCheck = False
            Next j
            For j = 0 To 5
                CType(Me.Controls.Find("_Tenses_" & j, True)(0), RadioButton).AutoCheck = False
            Next j
            For j = 0 To 3
                CType(Me.Controls.Find("_Voices_" & j, True)(0), RadioButton).AutoCheck = False
            Next j
            For j = 0 To 5
                CType(Me.Controls.Find("_Moods_" & j, True)(0), RadioButton).AutoCheck = False
            Next j

        End If


    End Sub

    Private Sub Quit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Quit.Click
        ' The next question is loaded only when EndTest returns False.
        If Not LatVerb.EndTest(2) Then SetQuestion()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        LatVerb.seconds += 1
        ' seconds is incremented first, so when it starts at zero or above, the divisor is at
        ' least 1. The result is correct answers per minute: a score of 10 after 120 seconds gives
        ' 5.
        LatVerb.speed = CShort(Int(LatVerb.score * 60 / LatVerb.seconds))
        If Not LatVerb.countdownon Then Exit Sub
        ' The countdown is kept only in the label text, and Val turns it back into a number on
        ' each tick.
        Dim x As Short = CShort(Val(TimeLeft2.Text))
        If x > 0 Then
            x -= 1
            TimeLeft2.Text = Trim(Str(x))
        Else
            ' While a modal dialog is open the timeout is put off, and every later tick at zero
            ' tries again.
            If Not LatVerb.modalopen Then LatVerb.TestOver(2, 1)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        If LatVerb.midiexists And Not LatVerb.nomusic Then
            SoundPlayer.CheckMidi(LatVerb.midiplayed, LatVerb.midistartpoint, LatVerb.midiendpoint)
        End If
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        If LatVerb.QuitApp(1) Then
            End
        End If
    End Sub

    Private Sub mnuSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearch.Click
        ' Simulates F1 so the help provider opens the topic set in Load.
        SendKeys.SendWait("{F1}")
    End Sub

    Private Sub mnuMidi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMidi.Click
        LatVerb.ToggleMidi()
    End Sub

    Private Sub mnuWave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWave.Click
        LatVerb.ToggleWave()
    End Sub

    Private Sub TestAll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' KeyDown event is raised only when a control has the focus; if so the form receives the keys 
        ' not used by the control. In practice it only raises the event for KeyCodes F1 to F12, KeyCode Enter.

        Dim KeyCode As Short = CShort(e.KeyCode)  ' returns the keycode; equivalent to wParam

        ' Enter acts like clicking OK or Next, so the quiz can be answered from the keyboard. The
        ' key press is suppressed so the focused control does not also react to it.
        If KeyCode = Keys.Return Then
            OK_Click(OK, New System.EventArgs)
            e.SuppressKeyPress = True  ' tell Windows not to raise the KeyPress event
        End If

        If KeyCode = Keys.F3 Then
            LatVerb.ToggleMidi()
        End If
        If KeyCode = Keys.F4 Then
            LatVerb.ToggleWave()
        End If
    End Sub

End Class
