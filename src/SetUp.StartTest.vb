' Checks the chosen test settings, starts the selected test, and holds the helpers behind that
' check. StartTest_Click runs a fixed series of checks; each failure plays a sound (unless nosound
' is set), shows a reason in MessageEs and leaves. If every check passes, the form hides itself
' and one test form, chosen by testopt, is shown. The verb-list range goes through CountTestWords
' and then ChkVocSel, and any failure comes back through the shared usererr flag. vocsize(n, 0)
' holds the item count of list n and vocsize(n, 1) marks it as selected. Word selection then fills
' wordsel, and the Latin forms of those words are gathered for FindLatinAmbiguous.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class SetUp
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Filled with column 0 of word for each selected item. It is cleared and refilled on every
	''' test start before being passed to FindLatinAmbiguous.
	''' </summary>
	Dim LatVocLst As ArrayList

	''' <summary>
	''' The checks run in a fixed order and the first failure ends the handler. Nothing is hidden,
	''' reset or shown until every check has passed.
	''' </summary>
	Private Sub StartTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StartTest.Click
		Dim T As String
		Dim Y As Integer ' Short
		Dim Z As Short
		If nosound = False Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
		End If
		If loaded = False Then
			If nosound = False Then
				My.Computer.Audio.Stop()
				My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
			End If
			T = "You have not loaded a verb list file."
			MessageEs.UserMInfo.Text = T
			MessageEs.ShowDialog(Me)
			Exit Sub
		End If
		If conjopt <= 0 Then
			If nosound = False Then
				My.Computer.Audio.Stop()
				My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
			End If
			T = "You have not selected any conjugations" & " to be tested on."
			MessageEs.UserMInfo.Text = T
			MessageEs.ShowDialog(Me)
			Exit Sub
		End If
		' When testopt is 3 (the TestPP form), the tense, voice and mood checks are skipped.
		If tensopt <= 0 And testopt <> 3 Then
			If nosound = False Then
				My.Computer.Audio.Stop()
				My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
			End If
			T = "You have not selected sufficient tenses" & " to be tested on."
			MessageEs.UserMInfo.Text = T
			MessageEs.ShowDialog(Me)
			Exit Sub
		End If
		If voicopt <= 0 And testopt <> 3 Then
			If nosound = False Then
				My.Computer.Audio.Stop()
				My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
			End If
			T = "You have not selected sufficient voices" & " to be tested on."
			MessageEs.UserMInfo.Text = T
			MessageEs.ShowDialog(Me)
			Exit Sub
		End If
		If moodopt <= 0 And testopt <> 3 Then
			If nosound = False Then
				My.Computer.Audio.Stop()
				My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
			End If
			T = "You have not selected sufficient moods etc." & " to be tested on."
			MessageEs.UserMInfo.Text = T
			MessageEs.ShowDialog(Me)
			Exit Sub
		End If
		' A timed test (timeopt of 1 or more) cannot be combined with numqopt 2.
		If timeopt >= 1 And numqopt = 2 Then
			If nosound = False Then
				My.Computer.Audio.Stop()
				My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
			End If
			T = "You may not have a timed test" & ControlChars.Cr & "with an unlimited number of questions."
			MessageEs.UserMInfo.Text = T
			MessageEs.ShowDialog(Me)
			Exit Sub
		End If
		' For a multiple choice test, or for test types 1, 2 and 4 with paraopt 1, bit 1 or bit 2
		' must be set in both voicopt and moodopt. T carries the closing phrase for the message.
		' For example, voicopt = 4 clears both bits and is rejected.
		If (testopt = 0 Or (paraopt = 1 And ((testopt = 1) Or (testopt = 2) Or (testopt = 4)))) Then
			If testopt = 0 Then
				' TestMC
				T = "for a multiple choice test."
			ElseIf testopt <> 3 Then
				T = "if 'Paradigms only' is selected."
			End If
			If ((voicopt And 1) = 0 And (voicopt And 2) = 0) Then
				If nosound = False Then
					My.Computer.Audio.Stop()
					My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
				End If
				T = "You must select at least one of Active and Passive" & ControlChars.Cr & T
				MessageEs.UserMInfo.Text = T
				MessageEs.ShowDialog(Me)
				Exit Sub
			End If
			If ((moodopt And 1) = 0 And (moodopt And 2) = 0) Then
				If nosound = False Then
					My.Computer.Audio.Stop()
					My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
				End If
				T = "You must select at least one of Indicative and Subjunctive" & ControlChars.Cr & T
				MessageEs.UserMInfo.Text = T
				MessageEs.ShowDialog(Me)
				Exit Sub
			End If
		End If
		' When userstatus is below 2, a name is required. It is trimmed and cut to 20 characters,
		' matching UserName3_TextChanged.
		If userstatus < 2 Then
			nameofuser = VB.Left(Trim(UserName3.Text), 20)
			If nameofuser = "" Then
				If nosound = False Then
					My.Computer.Audio.Stop()
					My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
				End If
				T = "You have not entered your name."
				MessageEs.UserMInfo.Text = T
				MessageEs.ShowDialog(Me)
				UserName3.Text = ""
				UserName3.Focus()
				Exit Sub
			End If
		End If
		' Argument 0 asks for a full check plus an item count. Any error message has already been
		' shown when usererr comes back True.
		CountTestWords(0)
		If usererr = True Then
			Exit Sub
		End If
		
		' Each test starts on a new test form: under Mono a hidden form can stay marked as active
		' after its messages, and showing it again then raises no Activated to set up the test.
		My.Forms.TestMC = Nothing : My.Forms.Test = Nothing : My.Forms.TestAll = Nothing : My.Forms.TestPP = Nothing : My.Forms.TestTrans = Nothing
		Hide()
		activateform = True
		WordSelInit()
		LatVocLst.Clear()
		' wordsel(0) holds the number of selected items, which sit at indexes 1 to Y. For example,
		' wordsel(0) = 3 adds word(wordsel(1), 0) through word(wordsel(3), 0).
		Z = 0
		Y = wordsel(0)
		While Z < Y
			Z = Z + 1
			LatVocLst.Add(word(wordsel(Z), 0))
		End While
		
		FindLatinAmbiguous(LatVocLst)
		' Any testopt other than 0 to 3 falls through to TestTrans.
		If testopt = 0 Then 'TestMC
			TestMC.Show()
		ElseIf testopt = 1 Then 'Test
			Test.Show()
		ElseIf testopt = 2 Then 'TestAll
			TestAll.Show()
		ElseIf testopt = 3 Then  'TestPP
			TestPP.Show()
		Else  'TestTrans
			TestTrans.Show()
		End If
		' The score window is hidden and the button text reset, so the View/Hide toggle stays in
		' step with it.
		HighScore.Hide() : ViewScores.Text = "View Scores"
		HelpTenses.Hide()
		HelpMoods.Hide()
		HelpConjug.Hide()
		HelpVerbs.Hide() : helpon = False
	End Sub

	''' <summary>
	''' N picks the message. N = 1 is a warning shown in MessageWq with a continue question. N above
	''' 1 is fatal: it uses MessageE and sets usererr. Str gives positive numbers a leading space,
	''' which Trim removes. An empty word leaves out the "(after ...)" part.
	''' </summary>
	Private Sub FileError(ByVal word As String, ByVal line As Short, ByVal N As Short)
		Dim Y As String
		Dim Z As String
		Y = "'Latin Verb Master' data file error"
		If N = 1 Then
			Y = "Data item length warning"
		End If
		Y = Y & ControlChars.Cr & "at line " & Trim(Str(line)) & ControlChars.Cr
		Z = ""
		If Not (word = "") Then
			Z = "(after '" & word & "')." & ControlChars.Cr
		End If
		Dim X As String
		X = ControlChars.Cr & "'Latin Verb Master' cannot load this file."
		If N = 1 Then
			X = ControlChars.Cr & "Items longer than 30 characters may not" & " display correctly."
		End If
		If N = 2 Then
			Z = Z & ControlChars.Cr & "You have omitted an item, its meaning," & " or its verb list number." & ControlChars.Cr
		End If
		If N = 3 Then
			Z = Z & ControlChars.Cr & "You have too many comma separators" & " in this line." & ControlChars.Cr
		End If
		If N = 4 Then
			Z = Z & ControlChars.Cr & "Verb list numbers must be in the range" & " 1 to 100." & ControlChars.Cr
		End If
		If N = 5 Then
			Z = Z & ControlChars.Cr & "You have an incorrectly used" & " square bracket in this line." & ControlChars.Cr
		End If
		If N = 6 Then
			Z = Z & ControlChars.Cr & "Square brackets may be used only after" & " the English Present Stem." & ControlChars.Cr
		End If
		If N = 7 Then
			Z = Z & ControlChars.Cr & "# indicates a verb list header line," _
			 & ControlChars.Cr & "which must contain a verb list number" & " (1-100) followed by" & ControlChars.Cr & "a space and a" & " description of the contents of the list." _
			 & ControlChars.Cr
		End If
		If N = 8 Then
			Z = Z & ControlChars.Cr & "A Latin Deponent or Semi-Deponent verb" _
			 & " must have a Perfect Stem." & ControlChars.Cr
		End If
		If N > 1 Then 'fatal error
			MessageE.UserMInfo.Text = Y & Z & X
			MessageE.ShowDialog(Me)
			usererr = True
		Else
			MessageWq.UserMInfo.Text = Y & Z & X & ControlChars.Cr & "Do you wish to ignore this and continue loading?"
			MessageWq.ShowDialog(Me)
		End If
	End Sub

	''' <summary>
	''' With voclo at 0 it returns at once and usererr keeps whatever value it already had. X = 1
	''' only checks and rewrites the selection text. X = 0 also totals the items and requires at
	''' least 10.
	''' </summary>
	Private Sub CountTestWords(ByVal X As Short)
		'checks the validity of the input and counts number of
		'words in the test
		If voclo = 0 Then Exit Sub
		Dim T As String
		Dim Y As Short
		T = "The range of verb lists you have chosen" _
		 & " does not make sense." & ControlChars.Cr & ControlChars.Cr & "You may enter only :" & ControlChars.Cr _
		 & "numbers (within the range of verb lists" _
		 & " loaded)," & ControlChars.Cr & "commas (,), dashes (-), or spaces" _
		 & ControlChars.Cr & "(check you do not have two commas or dashes" _
		 & " together)."
		usererr = False
		ChkVocSel()
		vocsize(0, 1) = 1
		If usererr = True Then
			MessageE.UserMInfo.Text = T
			MessageE.ShowDialog(Me)
			VocabSel.Focus()
			Exit Sub
		End If
		VocabSel.Text = vocabselec
		If X = 1 Then
			Exit Sub
		End If
		nw = 0
		' Only lists 1 to 100 are summed. For example, selected lists holding 6 and 5 items give
		' nw = 11, which passes. A total of 9 would fail.
		For Y = 1 To 100
			If vocsize(Y, 1) = 1 Then
				nw = nw + vocsize(Y, 0)
			End If
		Next Y

		If nw < 10 Then
			MessageEs.UserMInfo.Text = "At least 10 items must be included" _
			 & " in the test."
			MessageEs.ShowDialog(Me)
			usererr = True
			Exit Sub
		End If
	End Sub

	''' <summary>
	''' Parses VocabSel into vocsize(n, 1) flags, then rebuilds the text in a compact form in
	''' vocabselec. All flags are cleared first, so a failed parse leaves nothing selected. One
	''' trailing comma or dash is dropped, then every space is removed.
	''' </summary>
	Private Sub ChkVocSel()

		Dim T As String
		Dim S As String
		Dim Q As String
		Dim X As Short
		Dim Y As Short
		Dim Z As Short
		Dim M As Double
		Dim N As Double
		For Y = 0 To 100
			vocsize(Y, 1) = 0
		Next Y
		vocsize(0, 0) = 12
		If voclo = 0 Then Exit Sub
		T = Trim(VocabSel.Text)
		If VB.Right(T, 1) = "," Or VB.Right(T, 1) = "-" Then
			T = VB.Left(T, Len(T) - 1)
		End If
		'remove all spaces
		Do 
			Y = InStr(T, " ")
			If Y > 0 Then
				T = VB.Left(T, Y - 1) & Mid(T, Y + 1)
			End If
		Loop While InStr(T, " ")
		For Y = 1 To Len(T)
			S = Mid(T, Y, 1)
			' Val of a single character is above 0 only for digits 1 to 9, so "0" is tested on its
			' own. Setting Y to Len(T) ends the scan at the first bad character.
			If Not (S = "," Or S = "-" Or S = "0" Or VB.Val(S) > 0) Then
				'character other than required chars or digits
				usererr = True
				Y = Len(T)
			End If
		Next Y
		If usererr = True Then
			Exit Sub
		End If
		' Two separators side by side are rejected. Together with the leading-separator test
		' below, every piece between commas then starts with a digit.
		For Y = 1 To Len(T) - 1
			S = Mid(T, Y, 2)
			If S = ",," Or S = "--" Or S = ",-" Or S = "-," Then
				usererr = True
				Y = Len(T)
			End If
		Next Y
		If usererr = True Then
			Exit Sub
		End If
		If VB.Left(T, 1) = "," Or VB.Left(T, 1) = "-" Then
			usererr = True
		Else
			' Takes one comma-separated piece per pass. For "3-5,8", the first pass gives Q =
			' "3-5" and flags 3, 4 and 5. The second finds no comma (X = 0), handles "8" and ends
			' the loop.
			Do 
				X = InStr(T, ",")
				Q = T
				If X > 0 Then
					Q = VB.Left(T, X - 1)
					T = Mid(T, X + 1)
				End If
				M = VB.Val(Q)
				N = M
				Z = InStr(Q, "-")
				If Z > 0 Then
					M = VB.Val(VB.Left(Q, Z - 1))
					N = VB.Val(Mid(Q, Z + 1))
				End If
				' Both ends must lie within voclo to vochi and be in ascending order. Otherwise
				' parsing stops with usererr set.
				If M < voclo Or M > vochi Or N < voclo Or N > vochi Or N < M Then
					usererr = True
					Exit Do
				Else
					If M = N Then
						vocsize(M, 1) = 1
					Else
						For Y = M To N
							vocsize(Y, 1) = 1
						Next Y
					End If
				End If
			Loop While X
			If usererr = True Then
				Exit Sub
			End If
			
			' Lists that hold no items lose their flag, so they drop out of the rebuilt text.
			For Y = 1 To 100
				If vocsize(Y, 0) = 0 Then
					vocsize(Y, 1) = 0
				End If
			Next Y
			vocabselec = ""
			X = -1
			Z = -1
			' X moves forward to the next flagged list that has items. Z then runs on to the first
			' unflagged list. A run of one adds "n," and a longer run adds "n-m,". Flags on 3, 4,
			' 5 and 8 rebuild as "3-5,8". A run reaching 100 ends with "-100".
			Do 
				X = Z
				Do 
					X = X + 1
				Loop Until (vocsize(X, 1) = 1 And vocsize(X, 0) > 0) Or X = 100
				If vocsize(X, 1) = 1 And vocsize(X, 0) > 0 Then
					vocabselec = vocabselec & Trim(Str(X))
				End If
				If X < 100 Then
					Z = X
					Do 
						Z = Z + 1
					Loop Until vocsize(Z, 1) = 0 Or Z = 100
					If vocsize(Z, 1) = 0 Then
						If Z = X + 1 Then
							vocabselec = vocabselec & ","
						Else
							vocabselec = vocabselec & "-" & Trim(Str(Z - 1)) & ","
						End If
					Else
						vocabselec = vocabselec & "-100,"
					End If
				End If
			Loop Until X = 100 Or Z = 100
			If VB.Right(vocabselec, 1) = "," Then
				vocabselec = VB.Left(vocabselec, Len(vocabselec) - 1)
			End If
			VocabSel.Text = vocabselec
		End If
	End Sub

	Private Sub VocabSel_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VocabSel.KeyPress
		Dim KeyAscii As Integer ' Short
		KeyAscii = Asc(eventArgs.KeyChar)
		'----------------------------------------------------------
		If KeyAscii = Keys.Return Then
			CountTestWords(0)
			If usererr = True Then
				VocabSel.Focus()
			Else
				StartTest.Focus()
			End If
		End If
		'---------------------------------------------------------------
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	Private Sub ViewScores_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ViewScores.Click
		Dim T As String
		If nosound = False Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
		End If
		' The button text records the toggle state. Scores can be shown only after fileP has been
		' set.
		If ViewScores.Text = "View Scores" Then
			If fileP = "" Then
				If nosound = False Then
					My.Computer.Audio.Stop()
					My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
				End If
				T = "You must load a verb list file" _
				 & " before you can view high scores."
				MessageEs.UserMInfo.Text = T
				MessageEs.ShowDialog(Me)
			Else
				HighScore.Show()
				ViewScores.Text = "Hide Scores"
			End If
		Else
			HighScore.Hide()
			ViewScores.Text = "View Scores"
		End If
	End Sub

	''' <summary>
	''' Replaces the brace markup codes with RTF control words. The colour codes map to \cf1 to
	''' \cf17, which select entries of an RTF colour table. T is ByRef, so the caller's string is
	''' changed as well.
	''' </summary>
	Private Function ReplaceRTFcode(ByRef T As String) As String
		Dim X As Short
		Dim Y As Short
		T = Replace(T, "{b+}", "\b ")
		T = Replace(T, "{b-}", "\b0 ")
		T = Replace(T, "{i+}", "\i ")
		T = Replace(T, "{i-}", "\i0 ")
		T = Replace(T, "{u+}", "\ul ")
		T = Replace(T, "{u-}", "\ul0 ")
		T = Replace(T, "{u.}", "\uld ")
		T = Replace(T, "{u_}", "\uldash ")
		T = Replace(T, "{u'}", "\uldashd ")
		T = Replace(T, "{u!}", "\uldashdd ")
		T = Replace(T, "{u~}", "\ulwave ")
		T = Replace(T, "{S+}", "\super ")
		T = Replace(T, "{s+}", "\sub ")
		T = Replace(T, "{s-}", "\nosupersub ")
		T = Replace(T, "{=+}", "\strike ")
		T = Replace(T, "{=-}", "\strike0 ")
		T = Replace(T, "!f", "\f")
		T = Replace(T, "!fs", "\fs")
		T = Replace(T, "{la}", "\ql ")
		T = Replace(T, "{ra}", "\qr ")
		T = Replace(T, "{ca}", "\qc ")
		T = Replace(T, "{ja}", "\qj ")
		T = Replace(T, "{K}", "\cf1 ")
		T = Replace(T, "{B}", "\cf2 ")
		T = Replace(T, "{C}", "\cf3 ")
		T = Replace(T, "{G}", "\cf4 ")
		T = Replace(T, "{M}", "\cf5 ")
		T = Replace(T, "{R}", "\cf6 ")
		T = Replace(T, "{Y}", "\cf7 ")
		T = Replace(T, "{W}", "\cf8 ")
		T = Replace(T, "{b}", "\cf9 ")
		T = Replace(T, "{c}", "\cf10 ")
		T = Replace(T, "{g}", "\cf11 ")
		T = Replace(T, "{m}", "\cf12 ")
		T = Replace(T, "{r}", "\cf13 ")
		T = Replace(T, "{y}", "\cf14 ")
		T = Replace(T, "{k}", "\cf15 ")
		T = Replace(T, "{w}", "\cf16 ")
		T = Replace(T, "{p}", "\cf17 ")
		Do 
			X = InStr(T, "&#")
			If X > 0 Then
				Y = InStr(X, T, ";")
				If Y > X + 2 Then
					Dim S As String
					Dim Q As Short
					S = Mid(T, X + 2, Y - X - 2)
					For Q = 1 To Len(S)
						If Asc(Mid(S, Q, 1)) < 48 Or Asc(Mid(S, Q, 1)) > 57 Then
							T = "#err#"
							Exit For
						End If
					Next Q
					If Not (T = "#err#") Then
						T = VB.Left(T, X - 1) & "{\u" & S & "}" & Mid(T, Y + 1)
					End If
				Else
					T = "#err#"
				End If
			End If
		Loop While X
		ReplaceRTFcode = T
	End Function


	''' <summary>
	''' Return moves focus to the start button without checking anything.
	''' </summary>
	Private Sub UserName3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UserName3.KeyPress
		Dim KeyAscii As Integer ' Short
		KeyAscii = Asc(eventArgs.KeyChar)
		'----------------------------------------------------------
		If KeyAscii = Keys.Return Then StartTest.Focus()
		'---------------------------------------------------------------
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

    ''' <summary>
    ''' Keeps nameofuser current on every edit, using the same trim and 20-character limit as
    ''' StartTest_Click.
    ''' </summary>
    Private Sub UserName3_TextChanged(sender As Object, e As EventArgs) Handles UserName3.TextChanged
        nameofuser = VB.Left(Trim(UserName3.Text), 20)
    End Sub

    Public Sub mnuAbout_Click(sender As Object, e As EventArgs) Handles mnuAbout.Click
        About()
    End Sub

    Public Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        ' End stops the program at once, but only when QuitApp(4) returns True.
        If QuitApp(4) Then
            End
        End If
    End Sub

    Private Sub mnuSearch_Click(sender As Object, e As EventArgs) Handles mnuSearch.Click
        ' Sends an F1 keystroke and waits until it is processed, so this menu item acts like
        ' pressing F1.
        System.Windows.Forms.SendKeys.SendWait("{F1}")
    End Sub
    Public Sub mnuPurchase_Click(sender As Object, e As EventArgs) Handles mnuPurchase.Click
        Buy()
    End Sub

End Class
