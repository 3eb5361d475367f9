Imports Microsoft.VisualBasic.FileIO
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.Drawing
Module LatVerb

    '########################################################################################################'
    '                                    GLOBAL VARIABLE DECLARATIONS                                        '
    '########################################################################################################'

    Public word(1000, 6), ending(7, 11), qcode, qprcode As String
    ''' <summary>
    ''' wordsel(0) holds how many words are selected, and wordsel(1) up to wordsel(wordsel(0)) hold
    ''' their row numbers in word(), as WordSelInit fills them. prevqcount is the next slot, 0 to 4,
    ''' of the five-question history prevq() that SetQuest checks.
    ''' </summary>
    Public endcode(7, 11), prevqcount, wordsel(1000), voclo, vochi As Short
    ''' <summary>
    ''' vocsize(c, 1) is 1 when vocabulary section c is chosen for testing. The section number comes
    ''' from column 6 of a word row. WordSelInit reads only this column of the array.
    ''' </summary>
    Public vocsize(100, 1) As Short, vocabselec, contents(100) As String
    ''' <summary>
    ''' rtfheader opens an RTF document with a font table and a colour table, and rtffooter closes
    ''' it; Initialize builds both.
    ''' </summary>
    Public rtfheader, rtffooter, viewitemsrtf As String
    ''' <summary>
    ''' P is the number of rows in word() that WordSelInit scans from row 1. fileN names the loaded
    ''' word file; TestInitialize compares it with prevfile to decide whether the last score still
    ''' applies.
    ''' </summary>
    Public P As Short, fileP, fileN As String, loaded, highlightendings, _
        usererr, answered As Boolean
    ''' <summary>
    ''' score counts right answers and asked counts questions put; TestInitialize resets both, and
    ''' ShowScore and UpdateHighScores read them. toask is 10 or 20 for a fixed-length test and
    ''' stays -1 otherwise. nw is the item count shown in the test info and used as the base of the
    ''' score weight.
    ''' </summary>
    Public nw, score, asked, toask, speed, rightans As Short
    ''' <summary>
    ''' conjugations(M) is the short label of conjugation code M (0 to 11). These are the same codes
    ''' FindConjugation returns and conjopt selects by bit M.
    ''' </summary>
    Public conjugations(11) As String
    ''' <summary>
    ''' quest(0) and answer(0) hold the main question and answer. Test form 0 also gets four more
    ''' forms of the same verb in slots 1 to 4. prevq keeps the last five main questions so SetQuest
    ''' can avoid repeating them.
    ''' </summary>
    Public quest(4), answer(4), prevq(4) As String
    ''' <summary>
    ''' Index meanings used by the parse codes. Tense: 0 Present, 1 Future, 2 Imperfect, 3 Perfect,
    ''' 4 Future Perfect, 5 Pluperfect. Voice: 0 Active, 1 Passive, 2 Deponent. Mood: 0 Indicative,
    ''' 1 Subjunctive, 2 Imperative, 3 Infinitive, 4 Participle, 5 Gerundive.
    ''' </summary>
    Public Tenses(5), Voices(2), Moods(5) As String
    ''' <summary>
    ''' conjopt, tensopt, voicopt and moodopt are bitmasks: bit n set allows index n of the matching
    ''' array, so a tensopt of 9 (1 + 8) allows Present and Perfect only. testopt is a plain number
    ''' from 0 to 4 that selects the kind of test.
    ''' </summary>
    Public conjopt, tensopt, voicopt, moodopt, testopt As Short
    ''' <summary>
    ''' langopt 0 shows Latin and expects English, and 1 does the reverse. timeopt 0 is untimed, 1
    ''' and 2 are timed, and 2 gives half the time. numqopt 0 and 1 fix 10 and 20 questions. paraopt
    ''' 1 limits words to the first twelve selected ones for tests other than 3. mascopt 0 lets
    ''' feminine participle and gerundive endings be drawn at random when Latin is shown.
    ''' </summary>
    Public langopt, timeopt, numqopt, paraopt, mascopt As Short
    ''' <summary>
    ''' prep carries every word of the English meaning after the first, for example " not";
    ''' VocabRead splits it off. latq and engq are the finished Latin and English forms. verbok
    ''' turns False when StemEnd cannot find a valid form, and irregcheck marks a form supplied by
    ''' LatIrregVerb.
    ''' </summary>
    Public prep, latq, engq As String, mixed, verbok, irregcheck As Boolean
    ''' <summary>
    ''' latprefix is the part of an irregular compound before its base verb, such as "ab" in
    ''' "absum". VocabRead sets semidep and impersonalpassive for each word, and LatinVerb sets
    ''' facioP for each form.
    ''' </summary>
    Public latprefix As String, semidep, facioP, impersonalpassive As Boolean
    ''' <summary>
    ''' nopassive is 0 when passive forms exist. It is 1 when the supine column is "-" or starts
    ''' with "*", or when the verb is reflexive. It is 2 when the supine column starts with "$".
    ''' </summary>
    Public nopassive As Short, nopassiveperfect, reflexive As Boolean
    ''' <summary>
    ''' latambigverb has one bit for each pair of look-alike verbs tested in LatAmbigVerbs, for
    ''' example value 1 for facio/fio and value 2 for sum/edo. latgenderalt is reset to 0 by
    ''' LatinVerb and set to 1 or 2 whenever a random gender ending is offered.
    ''' </summary>
    Public latambigverb As ULong, latgenderalt As Short
    ''' <summary>
    ''' midiplayed is the path of the tune last started. midistartpoint and midiendpoint are the
    ''' optional play range read by LoadPlayMidi; they are left empty when absent or invalid.
    ''' </summary>
    Public midiplayed, midistartpoint, midiendpoint As String
    ''' <summary>
    ''' ToggleMidi and ToggleWave switch nomusic and nosound. Each call in this module that plays a
    ''' sound checks nosound first.
    ''' </summary>
    Public midiexists, midiplaying, nomusic, nosound As Boolean
    ''' <summary>
    ''' totalscore is the weighted score computed by ShowScore and stored in the high-score tables.
    ''' </summary>
    Public totalscore As Double
    ''' <summary>
    ''' UpdateHighScores saves prevscore and prevtotalscore, and TestInitialize shows them again
    ''' while fileN equals prevfile. scoredisp is the "Score : S out of A" text built by ShowScore.
    ''' </summary>
    Public prevscore, prevtotalscore, prevfile, scoredisp As String
    ''' <summary>
    ''' top10(M, 0..4) hold the name, time and date, total score, right/asked and settings code of
    ''' rank M+1, parsed from fixed columns of the top-10 file. top10(M, 5) exists only in memory
    ''' and is "1" for the entry just added. top250(M) holds a whole line of the top-250 file.
    ''' </summary>
    Public top10(9, 5), top250(249) As String, nameofuser, crasherror As String
    ''' <summary>
    ''' usernameformat is "ULU", "UL", "L" or "U" after Initialize. highf1 and highf2 are the paths
    ''' of the top-10 and top-250 files, and highheader is written into their first line. messages()
    ''' feeds labels on the About and Purchase forms.
    ''' </summary>
    Public _
        usernameformat, highf1, highf2, highheader, password, _
        messages(10) As String

    ''' <summary>
    ''' passwordok starts True in Initialize and is cleared when userstatus is 2. password1 and
    ''' password2 are the first two lines of Password.txt.
    ''' </summary>
    Public _
        passwordok As Boolean, _
        password1, password2, pwinstruct As String
    Public wronglicence As Boolean = False
    ''' <summary>
    ''' userstatus starts at -1. Only the value 2 makes Initialize read the password and name-format
    ''' files and fetch the Windows user name.
    ''' </summary>
    Public userstatus As Short = -1
    Public helpon, activateform, modalopen As Boolean
    ''' <summary>
    ''' numtensesel and numconjsel multiply the total in ShowScore. presetopt values 2 to 7 remove
    ''' groups of forms from random questions in StemEnd.
    ''' </summary>
    Public numtensesel, numconjsel, presetopt As Short
    ''' <summary>
    ''' countdownon is True during a timed test. seconds is zeroed by TestInitialize and divides the
    ''' score in ShowScore.
    ''' </summary>
    Public countdownon As Boolean, seconds As Integer
    ''' <summary>
    ''' querychoice is the button code left by the message dialogs. QuitApp and EndTest test it for
    ''' the values 2, 6 and 7.
    ''' </summary>
    Public querychoice, fnum As Short
    Public callingform As Form

    ''' <summary>
    ''' GetUserNameA writes the logged-on user name as ANSI text into a buffer of the size the
    ''' caller passes; Get_User_Name uses 25 characters.
    ''' </summary>
    Public Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer
    ''' <summary>
    ''' ReleaseCapture frees any mouse capture held by this thread; TestOver calls it before opening
    ''' a modal dialog.
    ''' </summary>
    Public Declare Function ReleaseCapture Lib "user32" () As Integer
    Public Declare Function GetActiveWindow Lib "user32" () As IntPtr

    '   DECLARATION OF ARRAYS USED FOR CONJUGATION:                                      '

    Public perp(7), engp(7), latp(7, 2) As String

    '   PASSIVE REFLEXIVE TRANSLATIONS FOR IMPERSONAL VERBS:                             '

    Public imperspass(9) As String

    '   INITIALIZE OUTPUT STRING ARRAYS:                                                 '

    Public ptens(5), pmood(5), pvoic(2), voc(5), parse(5), lat(6), eng(3) As String
    ''' <summary>
    ''' pars(0..3) hold the person, tense, mood and voice codes of the current form. parse(0..5)
    ''' hold their labels plus the dictionary form and the English gloss. StemEnd sets them, and
    ''' every builder reads them.
    ''' </summary>
    Public pars(3) As Short, etens(23) As String
    Public LastUsed(1) As String
    ''' <summary>
    ''' SetQuest fills engforms(0..4) for test 4 with the English base form, third-person present,
    ''' -ing form, past and past participle.
    ''' </summary>
    Public engforms(4) As String
    Public IsExiting As Boolean = False
    Public helpPath As String = My.Application.Info.DirectoryPath & "\Files\LatinVerb.chm"

    '########################################################################################################'
    '                                 FUNCTION FileExist( RETURNS BOOLEAN )                                  '
    '########################################################################################################'
    Public Function FileExist(ByVal sFileName As String) As Boolean
        ' Dir returns the name of the first file matching sFileName, or an empty string when none
        ' matches, so a wildcard pattern also counts as existing.
        Return Dir(sFileName) <> ""
    End Function

    '########################################################################################################'
    '                               SUBROUTINE ShowScore( N,S,A,Form D )                                     '
    '########################################################################################################'
    Sub ShowScore(ByVal N As Short, ByVal S As Short, ByVal A As Short, ByRef D As Form)

        ' Computes the weighted total and the percentage, then writes them to named controls on
        ' form D. D must contain Score2, Score2a, Percent and Total2, because Find(...)(0) throws
        ' when no control matches.
        Dim scorepc As Short, scorestr As String, scorecolor As Color
        ' N : number of test
        ' S : score
        ' A : number of questions asked
        ' D : resultant form

        totalscore = 0
        ' A total is computed only when time has been counted and at least one question was asked,
        ' so the divisions by seconds and by A never see zero.
        If seconds > 0 And A > 0 Then
            ' Worked example: nw = 20, testopt 0, one conjugation, one tense, moodopt 2, voicopt
            ' 3, S = 8, A = 10 and seconds = 60. The base is 32, then 32 * 8 * 8 = 2048, then 2048
            ' * 64 / 100 = 1310.72, which is stored as 1310.
            totalscore = nw + 12

            ' Paradigm mode uses a fixed base of 12 instead of the item count.
            If paraopt = 1 Then totalscore = 12
            ' A true comparison is -1 in Visual Basic, so each bracket is 1 unless its test holds.
            ' The base is multiplied by 3 for testopt 2, by 10 for testopt 1 and by 5 for testopt
            ' 3 or 4.
            totalscore = _
                totalscore * (1 - 2 * (testopt = 2)) * _
                 (1 - 9 * (testopt = 1)) * (1 - 4 * (testopt = 3 Or testopt = 4))
            ' More chosen conjugations and tenses raise the weight. When moodopt or voicopt is
            ' exactly 1, the same -1 rule makes that factor 2; otherwise it is 1.
            totalscore = totalscore * numconjsel * numtensesel * (1 - (moodopt = 1) * 1) * _
                (1 - (voicopt = 1) * 1)
            ' Speed term: the right answers times the right answers per minute (60 * S / seconds),
            ' so faster answering raises the total.
            totalscore = totalscore * S * (CDbl(60 * S) / seconds)
            ' Multiplying by (S / A) squared weighs accuracy; 8 right out of 10 keeps 64 percent
            ' of the value.
            totalscore = (totalscore * (S ^ 2)) / (A ^ 2)
            ' Int keeps the whole part, which is what the labels and the high-score files show.
            totalscore = Int(totalscore)
        End If

        scoredisp = "Score :  " & Trim(Str(S)) & " out of " & Trim(Str(A))
        scorestr = "" : scorepc = 0
        ' With no questions asked, the percentage stays 0 and its text empty, which selects black
        ' below.
        If A > 0 Then
            ' Int truncates, so 2 right out of 3 gives 66, not 67.
            scorepc = Int(S / A * 100)
            scorestr = Trim(Str(scorepc)) & "%"
        End If

        ' The colour bands follow the truncated percentage; 80 falls in 65 to 84 and gives green.
        ' The same colour then fills the Rating shape of whichever test form D is.
        Select Case scorepc
            Case 0
                scorecolor = Color.Black
            Case 1 To 24
                scorecolor = Color.Red
            Case 25 To 49
                scorecolor = Color.Orange
            Case 50 To 64
                scorecolor = Color.Yellow
            Case 65 To 84
                scorecolor = Color.Green
            Case 85 To 94
                scorecolor = Color.Cyan
            Case 95 To 99
                scorecolor = Color.Magenta
            Case 100
                scorecolor = Color.White
        End Select

        D.Controls.Find("Score2", True)(0).Text = Trim(CStr(S))
        D.Controls.Find("Score2a", True)(0).Text = Trim(CStr(A))
        D.Controls.Find("Percent", True)(0).Text = scorestr
        D.Controls.Find("Percent", True)(0).BackColor = scorecolor
        D.Controls.Find("Total2", True)(0).Text = Trim(CStr(totalscore))
        ' D is compared with each test form, so only the form passed in gets its Rating colour
        ' changed.
        If D.Equals(Test) Then Test.Rating.FillColor = scorecolor
        If D.Equals(TestMC) Then TestMC.Rating.FillColor = scorecolor
        If D.Equals(TestAll) Then TestAll.Rating.FillColor = scorecolor
        If D.Equals(TestPP) Then TestPP.Rating.FillColor = scorecolor
        If D.Equals(TestTrans) Then TestTrans.Rating.FillColor = scorecolor

    End Sub
    '########################################################################################################'
    '                               SUBROUTINE LoadedInfo( N )                                               '
    '########################################################################################################'
    Sub LoadedInfo(ByVal N As Short)

        ' Writes the current settings into the info labels of test form N (0 Test, 1 TestMC, 2
        ' TestAll, 3 TestPP, 4 TestTrans). Returns without change when that form is hidden.
        Dim M As Short, mess, abb As String, f As Form
        ' N : TEST
        ' Fill in Info about loaded file:

        f = Test
        If N = 1 Then f = TestMC
        If N = 2 Then f = TestAll
        If N = 3 Then f = TestPP
        If N = 4 Then f = TestTrans
        If Not f.Visible Then Exit Sub

        mess = vocabselec
        ' A section list longer than 27 characters is cut to 24, then back to its last comma, and
        ' marked "etc."; a shorter list is shown whole.
        If Len(mess) > 27 Then
            mess = Left(mess, 24)
            Do Until Right(mess, 1) = ","
                mess = Left(mess, Len(mess) - 1)
            Loop
            mess = mess & " etc."
        End If
        f.Controls.Find("TestInfo2", True)(0).Text = mess & "  (" & Trim(Str(nw)) & " items)"
        ' In paradigm mode, tests 0, 1, 2 and 4 show "Paradigms only". This matches SetQuest,
        ' which then draws only from the first twelve selected words.
        If paraopt = 1 And (N <= 2 Or N = 4) Then f.Controls.Find("TestInfo2", True)(0).Text = "Paradigms only"
        mess = ""
        ' Lists the label of every conjugation whose bit is set in conjopt; conjopt 3 gives "1, 2"
        ' once the trailing comma and space are cut.
        For M = 0 To 11
            If (conjopt And (CLng(2 ^ M))) Then
                abb = conjugations(M)
                mess = mess & abb & ", "
            End If
        Next M
        If Right(mess, 2) = ", " Then mess = Left(mess, Len(mess) - 2)
        f.Controls.Find("TestInfo0", True)(0).Text = mess

        ' Only tests 0, 1, 2 and 4 use the tense, voice and mood choices; test 3 shows dashes for
        ' them.
        If N <= 2 Or N = 4 Then

            mess = ""
            For M = 0 To 5
                ' Bits 6 and up of tensopt are moved down by six (integer division by 64) and
                ' merged with bits 0 to 5 before masking with 63. A tense therefore shows if
                ' either copy of its bit is set; tensopt 65 shows Present. Each label is the first
                ' three letters of the tense, and Future Perfect is written "F.P.".
                If ((tensopt Or CLng(Int(tensopt / 64))) And 63 And CLng(2 ^ M)) Then
                    abb = Left(Tenses(M), 3)
                    If M = 4 Then
                        abb = "F.P."
                    End If
                    mess = mess & abb & ", "
                End If
            Next M
            If Right(mess, 2) = ", " Then mess = Left(mess, Len(mess) - 2)
            f.Controls.Find("TestInfo1", True)(0).Text = mess

            mess = ""
            For M = 0 To 2
                If ((voicopt And CLng(2 ^ M))) Then
                    mess = mess & Left(Voices(M), 3) & ", "
                End If
            Next M
            If Right(mess, 2) = ", " Then mess = Left(mess, Len(mess) - 2)
            f.Controls.Find("TestInfo3", True)(0).Text = mess

            mess = ""
            For M = 0 To 5
                If ((moodopt And CLng(2 ^ M))) Then
                    mess = mess & Left(Moods(M), 3) & ", "
                End If
            Next M
            If Right(mess, 2) = ", " Then mess = Left(mess, Len(mess) - 2)
            f.Controls.Find("TestInfo4", True)(0).Text = mess

        Else

            f.Controls.Find("TestInfo1", True)(0).Text = "-"
            f.Controls.Find("TestInfo3", True)(0).Text = "-"
            f.Controls.Find("TestInfo4", True)(0).Text = "-"

        End If
    End Sub
    '########################################################################################################'
    '                               SUBROUTINE Initialize()                                                  '
    '########################################################################################################'
    Sub Initialize()
        ' Load strings containing names of conjugations, tenses, voices and moods: 

        conjugations(0) = "1"
        ' Index M is the label shown for conjugation code M; code 4, the mixed 3rd/4th group, is
        ' shown as "5".
        conjugations(1) = "2"
        conjugations(2) = "3"
        conjugations(3) = "4"
        conjugations(4) = "5"
        conjugations(5) = "sum"
        conjugations(6) = "possum"
        conjugations(7) = "eo"
        conjugations(8) = "fero"
        conjugations(9) = "volo"
        conjugations(10) = "nolo"
        conjugations(11) = "malo"

        ' The order of these arrays fixes what the tense, voice and mood codes in pars() mean, and
        ' what each bit of tensopt, voicopt and moodopt selects.
        Tenses(0) = "Present" : Tenses(1) = "Future"
        Tenses(2) = "Imperfect" : Tenses(3) = "Perfect"
        Tenses(4) = "Future Perfect" : Tenses(5) = "Pluperfect"

        Voices(0) = "Active" : Voices(1) = "Passive" : Voices(2) = "Deponent"

        Moods(0) = "Indicative" : Moods(1) = "Subjunctive"
        Moods(2) = "Imperatives" : Moods(3) = "Infinitives"
        Moods(4) = "Participles" : Moods(5) = "Gerundive"

        usererr = False
        ' crasherror is appended to error messages that are followed by ending the program.
        crasherror = ControlChars.Cr & "has caused Latin Verb Master to crash." & _
         ControlChars.Cr & ControlChars.Cr & "Please close this message box and re-run the program."
        activateform = True
        modalopen = False
        ' Randomize seeds Rnd from the system timer, so the question choices differ from run to
        ' run.
        Randomize()
        ' The header selects code page 1252 and defines fonts f0 to f6 and a colour table. It ends
        ' by starting a centred bold paragraph in font f1 at 18 points, since fs36 counts
        ' half-points.
        rtfheader = "{\rtf1\ansi\ansicpg1252\deff0\deflang2057\deflangfe2057"
        rtfheader = rtfheader & "{\fonttbl{\f0\fswiss\fprq2\fcharset0 Arial;}" & _
            "{\f1\fswiss\fprq2\fcharset0 Arial Narrow;}" & _
            "{\f2\fswiss\fprq2\fcharset0 Arial Unicode MS;}" & _
             "{\f3\froman\fprq2\fcharset0 Times New Roman;}" & _
             "{\f4\fdecor\fprq2\fcharset0 Comic Sans MS;}" & _
             "{\f5\fmodern\fprq1\fcharset0 Courier New;}" & _
             "{\f6\ftech\fprq2\fcharset2 Symbol;}}"
        ' The empty entry before the first semicolon is colour 0 (automatic). So \cf2 is blue and
        ' \cf6 red, the colours LatinVerb uses to highlight endings, and \cf11 is the dark green
        ' that LatAmbigEnd uses for hints.
        rtfheader = rtfheader & "{\colortbl;\red0\green0\blue0;\red0\green0\blue255;" & _
          "\red0\green255\blue255;\red0\green255\blue0;\red255\green0\blue255;" & _
           "\red255\green0\blue0;\red255\green255\blue0;\red255\green255\blue255;" & _
           "\red0\green0\blue192;\red0\green192\blue192;\red0\green128\blue0;" & _
           "\red192\green0\blue192;\red192\green0\blue0;\red192\green192\blue0;" & _
            "\red128\green128\blue128;\red192\green192\blue192;\red255\green192\blue192;}"
        rtfheader = rtfheader & "\viewkind4\uc1\pard\qc\b\cf0\f1\fs36 "

        rtffooter = "\par}"

        passwordok = True

        ' Only status 2 loads the two password lines and the name format, then fetches and formats
        ' the user name and clears passwordok.
        If userstatus = 2 Then

            Dim PWfile As String

            PWfile = My.Application.Info.DirectoryPath & "\Files\Password.txt"

            Dim stream_reader As StreamReader                       ' For reading from the file.
            ' These defaults stay when Password.txt is absent. A file with one line leaves
            ' password2 as Nothing, because ReadLine returns Nothing at end of file.
            password = ""
            password1 = "password"
            password2 = "password"

            If FileExist(PWfile) Then
                ' A read error is shown in the MessageE dialog, and any line not yet read keeps
                ' its default.
                Try
                    stream_reader = New StreamReader(PWfile)
                    password1 = stream_reader.ReadLine
                    password2 = stream_reader.ReadLine
                    stream_reader.Close()
                Catch exc As Exception
                    MessageE.UserMInfo.Text = exc.Message
                    MessageE.ShowDialog()
                End Try
            End If

            ' LOAD user name format from file                     

            PWfile = My.Application.Info.DirectoryPath & "\Files\NameFormat.txt"
            If FileExist(PWfile) Then
                Try
                    stream_reader = New StreamReader(PWfile)
                    usernameformat = stream_reader.ReadLine
                    stream_reader.Close()
                Catch exc As Exception
                    MessageE.UserMInfo.Text = exc.Message
                    MessageE.ShowDialog()
                End Try
            End If

            ' Any unknown or missing format falls back to "U", which Get_User_Name treats as all
            ' capitals.
            If Not (usernameformat = "ULU" Or usernameformat = "UL" Or usernameformat = "L") Then
                usernameformat = "U"
            End If
            ' Get_User_Name reads usernameformat, so it has to follow the file read and the
            ' fallback above.
            Get_User_Name()
            passwordok = False
        End If
        helpon = False
    End Sub

    '########################################################################################################'
    '                                 FUNCTION QuitApp(N As Short)                                           '
    '########################################################################################################'
    Function QuitApp(ByVal N As Short) As Boolean
        ' N : Calling form
        QuitApp = False

        ' Asks for confirmation in the modal MessageQs dialog. Only a querychoice of 6 left by
        ' that dialog stops the music and returns True; the caller decides what to close.
        MessageQs.UserMInfo.Text = "Do you really want to quit?"
        MessageQs.ShowDialog()

        If querychoice = 6 Then
            SoundPlayer.StopMidi()
            QuitApp = True
        End If

    End Function

    '########################################################################################################'
    '                                  FUNCTION EndTest( N As Short )                                        '
    '########################################################################################################'
    Function EndTest(ByVal N As Short) As Boolean
        ' N : test (0 - Test, 1 - TestMC, 2 - TestAll, 3 - TestPP, 4 - TestTrans)    '
        Dim Message, Setups, Quits As String
        ' Maps test number N to its form; any N other than 1 to 4 leaves Test.
        Dim f As Form = Test
        If N = 1 Then f = TestMC
        If N = 2 Then f = TestAll
        If N = 3 Then f = TestPP
        If N = 4 Then f = TestTrans
        ' EndTest returns True on every path; its work is done by the dialogs, timers and form
        ' switching below.
        EndTest = True

        ' Test 0 counts a question as answered when its OK button reads "Next", and test 1 uses
        ' the answered flag. Tests 2 to 4 can be ended at any time.
        If (N = 0 And Not Test.OK.Text = "Next") Or _
           (N = 1 And Not answered) Then

            ' Can't click to end test until current question is answered:

            Message = "You must answer the current question before you can end this test."
            If N = 0 Then Message = Message & _
                    ControlChars.Cr & ControlChars.Cr & "Type your answer in the white box and press " & _
                     "'Return' or 'Enter' or click on 'OK'."

            If N = 1 Then Message = Message & _
                    ControlChars.Cr & ControlChars.Cr & "Click on one of the five blue panels " & _
                    "(and then click on the yellow panel if you wish to continue with another question)."
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZNEGATIVE, AudioPlayMode.Background)
            End If
            MessageW.UserMInfo.Text = Message
            MessageW.ShowDialog()
            ' Focus returns to the answer box so the user can go on typing.
            If N = 0 Then Test.AnswerBox.Focus()
        Else

            ' Give chance to quit at end of test:

            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
            End If

            Message = "Click 'Continue' to go on with this test." & ControlChars.Cr
            Setups = "Click 'Setup' to return to the Setup panel." & ControlChars.Cr
            Quits = "Click 'Quit' to close down 'Latin Verb Master'."

            ' The three choices come back as querychoice 2 (continue), 6 (back to setup) and 7
            ' (quit), as tested below.
            MessageQc.UserMInfo.Text = Message & Setups & Quits
            MessageQc.ShowDialog()
            If querychoice = 2 Then
                If N = 0 Then Test.OK.Focus()
            Else

                ' Any choice other than Continue stops the music and both timers of the current
                ' form. UpdateHighScores runs before the program may end, so the result is saved
                ' even when quitting.
                SoundPlayer.StopMidi()
                SoundPlayer.StopMidi()

                ' End the test:

                If N = 0 Then
                    Test.Timer1.Enabled = False
                    Test.Timer2.Enabled = False
                ElseIf N = 1 Then
                    TestMC.Timer1.Enabled = False
                    TestMC.Timer2.Enabled = False
                ElseIf N = 2 Then
                    TestAll.Timer1.Enabled = False
                    TestAll.Timer2.Enabled = False
                ElseIf N = 3 Then
                    TestPP.Timer1.Enabled = False
                    TestPP.Timer2.Enabled = False
                ElseIf N = 4 Then
                    TestTrans.Timer1.Enabled = False
                    TestTrans.Timer2.Enabled = False
                End If

                UpdateHighScores(N)

                ' End terminates the whole application at once, so nothing after it runs for
                ' choice 7.
                If querychoice = 7 Then
                    End
                End If

                If querychoice = 6 Then
                    ' Refreshes the score labels with the final counts, then hides the form and
                    ' shows SetUp. A choice other than 2, 6 or 7 stops the test but leaves the
                    ' form on screen.
                    ShowScore(0, score, asked, f)
                    HelpVerbs.Hide()
                    helpon = False
                    f.Hide()
                    SetUp.Show()
                End If
            End If
        End If

    End Function

    '########################################################################################################'
    '                               SUBROUTINE TestOver( N,A )                                               '
    '########################################################################################################'
    Sub TestOver(ByVal N As Short, ByVal A As Short)
        ' N : Test No  
        ' A = 1 : ENDED BECAUSE RAN OUT OF TIME
        Dim Message As String
        ' Ends test N because it was completed or, when A = 1, because time ran out. Stops music
        ' and timers, tells the user why, saves high scores and returns to SetUp.
        Dim f As Form = Test
        If N = 1 Then f = TestMC
        If N = 2 Then f = TestAll
        If N = 3 Then f = TestPP
        If N = 4 Then f = TestTrans

        SoundPlayer.StopMidi()
        SoundPlayer.StopMidi()

        ' Turn off the pace watch:

        If N = 0 Then
            Test.Timer1.Enabled = False
            Test.Timer2.Enabled = False
        ElseIf N = 1 Then
            TestMC.Timer1.Enabled = False
            TestMC.Timer2.Enabled = False
        ElseIf N = 2 Then
            TestAll.Timer1.Enabled = False
            TestAll.Timer2.Enabled = False
        ElseIf N = 3 Then
            TestPP.Timer1.Enabled = False
            TestPP.Timer2.Enabled = False
        ElseIf N = 4 Then
            TestTrans.Timer1.Enabled = False
            TestTrans.Timer2.Enabled = False
        End If

        Message = ControlChars.Cr & "Press 'OK' to return to the setup panel."

        ' Clears the countdown flag that TestInitialize set for timed tests.
        countdownon = False
        If A = 1 Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_DOWNTONE02, AudioPlayMode.Background)
            End If
            MessageIs.UserMInfo.Text = "You have run out of time on this test."
            MessageIs.ShowDialog()
        Else
            MessageIs.UserMInfo.Text = "You have completed this test."
            ' Any mouse capture held by this thread is released before the modal dialog opens.
            ReleaseCapture()
            MessageIs.ShowDialog()
        End If
        ' UpdateHighScores has to run before score and asked are zeroed, because it reads them and
        ' totalscore. The ShowScore call after the reset clears the display and sets totalscore
        ' back to 0.
        UpdateHighScores(N)
        score = 0 : asked = 0
        ShowScore(0, score, asked, f)
        If HelpVerbs.Visible Then
            HelpVerbs.Hide()
            helpon = False
        End If
        f.Hide()
        SetUp.Show()

    End Sub
    '########################################################################################################'
    '                               SUBROUTINE TestInitialize( N,A )                                         '
    '########################################################################################################'
    Sub TestInitialize(ByVal N As Short, ByVal A As Short)
        ' N : TEST
        ' A : NUMBER OF VERBS SELECTED

        Dim f As Form = Test
        ' Resets the counters, the repeat history and the display of test form N, then sets its
        ' timers. Timer1, ticking every 1000 ms, is started last, after seconds is zeroed.
        If N = 1 Then f = TestMC
        If N = 2 Then f = TestAll
        If N = 3 Then f = TestPP
        If N = 4 Then f = TestTrans
        score = 0 : asked = 0 : toask = -1 : totalscore = 0
        ' Clearing prevq, prevqcount and qcode makes SetQuest's repeat check start empty for the
        ' new test.
        Array.Clear(prevq, 0, prevq.Length)
        prevqcount = 0 : qcode = ""
        qprcode = ""

        ' Timer1 is stopped while the display is set up and restarted at the end; Timer2 ticks
        ' every 500 ms from here on.
        If N = 0 Then
            Test.Timer1.Enabled = False
            Test.Timer1.Interval = 1000
            Test.Timer2.Enabled = True
            Test.Timer2.Interval = 500
        ElseIf N = 1 Then
            TestMC.Timer1.Enabled = False
            TestMC.Timer1.Interval = 1000
            TestMC.Timer2.Enabled = True
            TestMC.Timer2.Interval = 500
        ElseIf N = 2 Then
            TestAll.Timer1.Enabled = False
            TestAll.Timer1.Interval = 1000
            TestAll.Timer2.Enabled = True
            TestAll.Timer2.Interval = 500
        ElseIf N = 3 Then
            TestPP.Timer1.Enabled = False
            TestPP.Timer1.Interval = 1000
            TestPP.Timer2.Enabled = True
            TestPP.Timer2.Interval = 500
        ElseIf N = 4 Then
            TestTrans.Timer1.Enabled = False
            TestTrans.Timer1.Interval = 1000
            TestTrans.Timer2.Enabled = True
            TestTrans.Timer2.Interval = 500
        End If

        ' Number of questions to ask:

        If numqopt = 0 Then
            ' numqopt 0 and 1 fix the test length. Any other value leaves toask at -1, and the
            ' question-number labels stay blank below.
            toask = 10
        ElseIf numqopt = 1 Then
            toask = 20
        End If

        f.Controls.Find("Score2", True)(0).Text = "0"
        f.Controls.Find("Score2a", True)(0).Text = "0"
        f.Controls.Find("Total2", True)(0).Text = "0"
        ' The previous result is shown only when the same word file is tested again. Otherwise the
        ' new file name is remembered and the labels are blanked.
        If fileN = prevfile Then
            f.Controls.Find("LastScore", True)(0).Text = prevscore
            f.Controls.Find("LastTotal", True)(0).Text = prevtotalscore
        Else
            prevfile = fileN
            f.Controls.Find("LastScore", True)(0).Text = ""
            f.Controls.Find("LastTotal", True)(0).Text = ""
        End If
        ' A new test starts at 100% in white, the colour ShowScore uses for 100.
        f.Controls.Find("Percent", True)(0).Text = "100%"
        f.Controls.Find("Percent", True)(0).BackColor = Color.White

        If N = 0 Then Test.Rating.FillColor = Color.White
        If N = 1 Then TestMC.Rating.FillColor = Color.White
        If N = 2 Then TestAll.Rating.FillColor = Color.White
        If N = 3 Then TestPP.Rating.FillColor = Color.White
        If N = 4 Then TestTrans.Rating.FillColor = Color.White

        ' On every form except test 3, the Question control is cast to RichTextBox and emptied;
        ' CType throws if that control is of another type.
        If Not N = 3 Then CType(f.Controls.Find("Question", True)(0), RichTextBox).Rtf = ""

        f.Controls.Find("QNum1", True)(0).Text = "" : f.Controls.Find("QNum2", True)(0).Text = ""
        If numqopt < 2 Then
            f.Controls.Find("QNum1", True)(0).Text = "Question"
            f.Controls.Find("QNum2", True)(0).Text = Trim(CStr(asked + 1))
        End If

        ' Show number of questions :

        If numqopt = 0 Then
            f.Controls.Find("QNum1a", True)(0).Text = "of 10"
        ElseIf numqopt = 1 Then
            f.Controls.Find("QNum1a", True)(0).Text = "of 20"
        Else
            f.Controls.Find("QNum1a", True)(0).Text = ""
        End If

        ' Time allowed per question is 8 s for testopt 0, 20 s for 1 and 4, 14 s for 2 and 24 s
        ' for 3, since each true comparison adds its coefficient; timeopt 2 halves these. For 10
        ' questions with testopt 2 and timeopt 1, the limit is 10 * 14 = 140 seconds.
        If Not timeopt < 1 Then
            f.Controls.Find("TimeLeft1", True)(0).Text = "Time left :"
            f.Controls.Find("TimeLeft1a", True)(0).Text = "seconds"
            f.Controls.Find("TimeLeft2", True)(0).Text = Trim(CStr(toask * (8 - 12 * (testopt = 1 Or testopt = 4) - 6 * (testopt = 2) - 16 * (testopt = 3))))
            If timeopt = 2 Then f.Controls.Find("TimeLeft2", True)(0).Text = Trim(CStr(toask * (4 - 6 * (testopt = 1 Or testopt = 4) - 3 * (testopt = 2) - 8 * (testopt = 3))))
            countdownon = True
        Else
            f.Controls.Find("TimeLeft1", True)(0).Text = ""
            f.Controls.Find("TimeLeft1a", True)(0).Text = ""
            f.Controls.Find("TimeLeft2", True)(0).Text = ""
            countdownon = False
        End If
        ' seconds is zeroed before Timer1 restarts; ShowScore divides by it only when it is
        ' positive.
        seconds = 0

        If N = 0 Then
            Test.Timer1.Enabled = True
        ElseIf N = 1 Then
            TestMC.Timer1.Enabled = True
        ElseIf N = 2 Then
            TestAll.Timer1.Enabled = True
        ElseIf N = 3 Then
            TestPP.Timer1.Enabled = True
        ElseIf N = 4 Then
            TestTrans.Timer1.Enabled = True
        End If
    End Sub
    '########################################################################################################'
    '                             FUNCTION ShuffleNumArray( items() , X As Boolean )                         '
    '########################################################################################################'
    Function ShuffleNumArray(ByVal items() As Short, ByVal X As Boolean)
        ' Returns an array of Shorts with items in random order

        Dim max As Short
        ' Shuffles items in place with the Fisher-Yates method and returns the same array. An
        ' array is a reference, so the caller's array is shuffled too, even though the parameter
        ' is ByVal.
        Dim j As Short, temp, r As Short
        ' IF X=TRUE THEN WORD INDEXED 0 IS FIXED :
        If items.Rank > 1 Then Return items
        ' Multi-dimensional arrays, and arrays of fewer than three items, come back unchanged.
        If items.Length < 3 Then

            Return items

        End If

        Dim rand As New Random

        max = items.Length

        ' With X set, items(0) is read as an index r. The entry at r moves into slot 0, r is
        ' stored at position r, and only slots 0 to r - 2 are shuffled. Afterwards the entry left
        ' in slot 0 goes to slot r, and items(0) is set back to r.
        If X Then

            r = items(0)
            items(0) = items(r)
            items(r) = r
            max = r - 1

        End If

        ' Each pass picks j uniformly from 0 to the new max and swaps it into slot max, so the
        ' slots settle from the top down; with 5 items, max runs 4, 3, 2, 1.
        Do While max > 1

            max = max - 1
            j = CShort(rand.Next(max + 1))

            temp = items(j)
            items(j) = items(max)
            items(max) = temp

        Loop

        If X Then

            items(r) = items(0)
            items(0) = r

        End If

        Return items

    End Function
    '########################################################################################################'
    '                               SUBROUTINE WordSelInit()                                                 '
    '########################################################################################################'
    Sub WordSelInit()
        ' Initializes word selection for current word file


        Dim l, c, w As Short

        ' Clearing first means that, when fewer words are selected than last time, no entries past
        ' wordsel(0) keep old indices.
        Array.Clear(wordsel, 0, wordsel.Length)

        ' wordsel() is the array of selected words for use in test. 
        ' wordsel(0) = number of selected words
        ' word(w, 6) = vocabulary section of word w
        ' vocsize(c, 1) = 1 if vocabulary section is selected, 0 if not selected.
        l = 0
        ' Example: P = 3 with sections 1, 2, 1 and only section 1 chosen gives wordsel(1) = 1,
        ' wordsel(2) = 3 and wordsel(0) = 2. Val turns a non-numeric section into 0.
        For w = 1 To P
            c = Val(word(w, 6))   ' vocab section
            If vocsize(c, 1) = 1 Then
                l = l + 1
                wordsel(l) = w  ' list of selected word indices
            End If
        Next w
        wordsel(0) = l ' number of vocab words selected

    End Sub

    '########################################################################################################'
    '                                       SUBROUTINE SetQuest( N )                                         '
    '########################################################################################################'
    Sub SetQuest(ByVal N As Short)
        ' Builds the next question for test N. Words are drawn until one of a selected conjugation
        ' gives a form StemEnd accepts and that differs from the last five questions. That form is
        ' recorded in prevq, and test 0 also gets four more distinct forms of the same verb.
        Dim RRchk, allused As Boolean, w, C, M, I As Short

        ' PICKS A RANDOM WORD AND SETS UP THE QUESTION(S) FOR IT

        Array.Clear(answer, 0, answer.Length)

        Dim quest0, ans0 As String

        Do
            ' DoEvents keeps the windows responsive while the random search loops.
            DoEvents()
            verbok = True
            Do

                DoEvents()

                ' Paradigm mode draws only from the first twelve selected words. Test 3 draws from
                ' all selected words but rejects row numbers 12 and below, and the other tests
                ' draw from all. Int(wordsel(0) * Rnd()) + 1 ranges over 1 to wordsel(0).
                If paraopt = 1 And Not N = 3 Then
                    w = wordsel(CShort(Int(12 * Rnd()) + 1))
                Else
                    If N = 3 Then
                        Do
                            w = wordsel(CShort(Int(wordsel(0) * Rnd()) + 1))
                        Loop Until w > 12
                    Else
                        w = wordsel(CShort(Int(wordsel(0) * Rnd()) + 1))
                    End If
                End If

                ' Words are drawn again until the bit of their conjugation code is set in conjopt;
                ' a stem ending in a gives code 0, which is accepted only when conjopt is odd.
                C = CShort(FindConjugation(word(w, 0), word(w, 1)))

            Loop Until (CLng(2 ^ C) And conjopt)
            ' Test 3 asks for principal parts; its first part, answer(0), is what the repeat check
            ' compares.
            If N = 3 Then
                PrincipalParts(C, w, 0)
                quest0 = answer(0) : ans0 = Str(w)
            Else
                ' Test 4 also needs the verb's English forms: base, third-person present, -ing,
                ' past and past participle. A trailing " not" is moved in front.
                If N = 4 Then
                    VocabRead(C, w)
                    engforms(0) = voc(3) & prep
                    If prep = " not" Then engforms(0) = "not " & voc(3)
                    engforms(3) = voc(4) & prep
                    If prep = " not" Then engforms(3) = "not " & voc(3)
                    engforms(4) = voc(5) & prep
                    If prep = " not" Then engforms(4) = "not " & voc(5)


                    ' EngPres3S is called with N = 1, so it adds the third-person ending to any
                    ' verb but "be" and leaves prep untouched.
                    engforms(1) = EngPres3S(voc(3), 1) & prep
                    If prep = " not" Then engforms(1) = "not " & voc(3)
                    engforms(2) = EngImperfect(voc(3)) & prep
                    If prep = " not" Then engforms(2) = "not " & EngImperfect(voc(3))

                    For k As Short = 0 To 4
                        engforms(k) = RemoveSquareBrackets(engforms(k))
                    Next

                    ' A meaning of the form "be X" becomes "X", "being X", "been X" and "X"; "be
                    ' happy" gives "happy", "being happy", "been happy" and "happy".
                    If Left(engforms(0), 3) = "be " Then
                        engforms(1) = Mid(engforms(0), 4) : engforms(2) = "being " & engforms(1)
                        engforms(3) = "been " & engforms(1) : engforms(4) = engforms(1)
                    End If
                    ' When the past participle equals the past form, it is stored only once, in
                    ' engforms(3).
                    If engforms(4) = engforms(3) Then engforms(4) = ""
                End If

                ' With R True, StemEnd picks every parse code from the option masks, and the -1
                ' arguments have no effect.
                StemEnd(C, w, 0, True, -1, -1, -1, -1)
                quest0 = quest(0)
            End If
            ' A question counts as a repeat if its text equals any of the five remembered ones.
            ' The outer loop also runs again when StemEnd gave up and cleared verbok.
            RRchk = True
            For M = 0 To 4
                If quest0 = prevq(M) Then RRchk = False
            Next M
        Loop Until RRchk And verbok

        ' Remember the last 5 questions so that none of them is repeated
        prevq(prevqcount) = quest0
        ' prevq is a ring of five, overwritten in the order 0, 1, 2, 3, 4, 0 and so on.
        prevqcount = (prevqcount + 1) Mod 5
        ' Test 0 shows five forms at once, so slots 1 to 4 get more random forms of the same word.
        ' M advances only when the new question and answer both differ from every earlier slot.
        If N = 0 Then
            Dim ind1, ind2 As Short
            M = 1

            Do Until M > 4


                DoEvents()

                StemEnd(C, w, M, True, -1, -1, -1, -1)
                allused = True
                For I = 0 To M - 1
                    If quest(M) = quest(I) Or answer(M) = answer(I) Then allused = False : Exit For
                Next
                If allused Then M = M + 1
            Loop
            For M = 1 To 4
                ' A trailing hint in brackets is cut, with the space before it, only if it holds
                ' at least two characters: "amas (Pres.)" becomes "amas", while " (s)" and " (p)"
                ' stay. Slot 0 keeps its hint.
                ind1 = InStrRev(quest(M), "(") : ind2 = InStrRev(quest(M), ")")
                If ind1 > 1 And ind2 > ind1 + 2 Then quest(M) = Left(quest(M), ind1 - 2)
                ind1 = InStrRev(answer(M), "(") : ind2 = InStrRev(answer(M), ")")
                If ind1 > 1 And ind2 > ind1 + 2 Then answer(M) = Left(answer(M), ind1 - 2)
            Next M
        End If

    End Sub

    '########################################################################################################'
    '                            FUNCTION FindConjugation( W0$ , W1$ ) AS Short                             '
    '########################################################################################################'
    Function FindConjugation(ByVal W0 As String, ByVal W1 As String)
        ' Return Short code number from 0 - 12 of conjugation type based on the ending of W0$:

        Dim FConj As Short, ML3, ML4 As String

        ' Remove marker characters from the end of W0$:
        If Right(W0, 1) = "~" Or Right(W0, 1) = "#" Or _
            Right(W0, 1) = "%" Then W0 = Left(W0, Len(W0) - 1)
        ' The last letter of the stored stem sets the code: a gives 0 (1st conjugation), e gives 1
        ' (2nd), i gives 3 (4th), and anything else gives 2 (3rd). The tests below override this
        ' in order, so the last match wins.
        ML3 = LCase(Right(W0, 1))

        FConj = 2
        If ML3 = "a" Then FConj = 0
        If ML3 = "e" Then FConj = 1
        If ML3 = "i" Then FConj = 3

        ' The listed four-letter endings mark mixed 3rd/4th verbs, code 4. "capi" and "fugi" would
        ' otherwise count as 4th conjugation.
        ML4 = LCase(Right(W0, 4))
        If ML4 = "capi" Or ML4 = "cipi" Or _
            ML4 = "faci" Or ML4 = "fici" Or ML4 = "iaci" Or _
            ML4 = "fugi" Or ML4 = "cupi" Or ML4 = "rapi" Or _
            ML4 = "ripi" Or ML4 = "mori" Or ML4 = "pati" Then _
             FConj = 4

        ' ML3 is reused here for the last five letters; any stem ending in "ici" is also code 4.
        ML3 = LCase(Right(W0, 5))
        If ML3 = "spici" Or ML3 = "gredi" Or _
           LCase(Right(W0, 3)) = "ici" Then FConj = 4

        ' A stem ending in "sum" gets code 5 only when W1, the perfect column, ends in "fu".
        If LCase(Right(W0, 3)) = "sum" And LCase(Right(W1, 2)) = "fu" _
                Then FConj = 5

        ' Stems ending in "eo" get code 7 and stems ending in "fero" get code 8, so "transeo"
        ' gives 7 and "affero" gives 8.
        If LCase(Right(W0, 2)) = "eo" Then FConj = 7
        If LCase(Right(W0, 4)) = "fero" Then FConj = 8

        ' Whole-word tests come last: possum 6, volo 9, nolo 10, malo 11, and edo and comedo 12.
        ' Letter case is ignored throughout.
        ML4 = LCase(W0)
        If ML4 = "possum" Then FConj = 6
        If ML4 = "volo" Then FConj = 9
        If ML4 = "nolo" Then FConj = 10
        If ML4 = "malo" Then FConj = 11

        If ML4 = "edo" Or ML4 = "comedo" Then FConj = 12
        FindConjugation = FConj

    End Function

    '########################################################################################################'
    '                               FUNCTION ConvertConj( conj$ ) AS STRING                                  '
    '########################################################################################################'
    Function ConvertConj(ByVal C As String)

        ' Turns a conjugation code given as text into its display name. Code "4" reads "Mixed
        ' 3/4", and an unknown code gives an empty string.
        Dim M As String

        M = ""
        Select Case C
            Case "0" : M = "1"
            Case "1" : M = "2"
            Case "2" : M = "3"
            Case "3" : M = "4"
            Case "4" : M = "Mixed 3/4"
            Case "5" : M = "sum"
            Case "6" : M = "possum"
            Case "7" : M = "eo"
            Case "8" : M = "fero"
            Case "9" : M = "volo"
            Case "10" : M = "nolo"
            Case "11" : M = "malo"
            Case "12" : M = "edo"
        End Select
        Return M
    End Function

    '########################################################################################################'
    '                               SUBROUTINE StemEnd( C,W,A,R,persU,tensU,voicU,moodU )                                               '
    '########################################################################################################'
    Sub StemEnd(ByVal C As Short, ByVal W As Short, ByVal A As Short, ByVal R As Boolean, ByVal persU As Short, ByVal tensU As Short, ByVal voicU As Short, ByVal moodU As Short)
        ' Chooses person, tense, mood and voice, either at random within the option masks (R True)
        ' or from persU, tensU, voicU and moodU. Checks that verb W has that form, has EnglishVerb
        ' and LatinVerb build it, and stores the question and answer in slot A.
        Dim E1, E2, E3, E4, M As Short, SimpleDeponent, repeatitem, noform(7), othercheck As Boolean

        ' C = conjugation, W = word index
        ' A = answer number
        ' R = TRUE ->random, FALSE -> via selection inputs
        '  persU,tensU,voicU ,moodU = specific selections by user

        SimpleDeponent = False
        ' semidep is cleared here and set again by VocabRead inside the loop, so on later attempts
        ' the presetopt tests below see the value from the previous attempt.
        semidep = False

        Do

            qcode = ""


            ' M counts attempts. After 25 failed attempts the verb is given up and verbok is
            ' cleared, so SetQuest draws another word.
            M = 0
            Do
                DoEvents()
                M += 1


                Do
                    ' A voice is drawn again until its bit is set in voicopt; with R False, voicU
                    ' then replaces it.
                    E3 = CShort(Int(3 * Rnd()))
                Loop Until (CLng(2 ^ E3)) And voicopt
                If R = False Then E3 = voicU
                parse(3) = pvoic(E3) : pars(3) = E3

                Do

                    Do
                        E2 = CShort(Int(6 * Rnd()))
                    Loop Until ((CLng(2 ^ E2)) And moodopt)
                    If R = False Then E2 = moodU
                    parse(2) = pmood(E2) : pars(2) = E2

                    Do
                        E1 = CShort(Int(6 * Rnd()))
                    Loop Until (CLng(2 ^ E1)) And tensopt
                    If R = False Then E1 = tensU

                    repeatitem = False

                    ' Keeps only tense and mood pairs that exist. Indicative takes any tense;
                    ' subjunctive excludes Future and Future Perfect; infinitive and participle
                    ' exclude Imperfect, Future Perfect and Pluperfect. The imperative, and the
                    ' gerundive outside the active voice, take only the Present. And binds tighter
                    ' than Or here. Any other pair sends the loop back to draw mood and tense
                    ' again.
                    If pars(2) = 0 Or (pars(2) = 1 _
                        And (Not E1 = 1) And (Not E1 = 4)) Or _
                        ((pars(2) = 3 Or pars(2) = 4) _
                        And Not E1 = 2 And Not E1 = 4 And Not E1 = 5) _
                        Or ((pars(2) = 2 Or pars(2) = 5 And pars(3) > 0) _
                        And E1 = 0) Then
                        parse(1) = ptens(E1) : pars(1) = E1
                        repeatitem = True
                    End If

                    ' Each presetopt value from 2 to 7 removes more combinations, but only from
                    ' random questions; a removed combination also sends the loop back to draw
                    ' again.
                    If R Then
                        If presetopt = 2 Then
                            ' Level 2 leaves out the perfect infinitive.
                            If pars(1) = 3 And pars(2) = 3 Then
                                repeatitem = False
                            End If
                        End If

                        If presetopt = 3 Then
                            ' Level 3 leaves out the future and perfect infinitives.
                            If (pars(1) = 1 Or pars(1) = 3) And pars(2) = 3 Then
                                repeatitem = False
                            End If
                        End If

                        If presetopt = 4 Then
                            ' Level 4 leaves out present passive imperatives and infinitives, the
                            ' imperfect passive subjunctive, future and perfect infinitives,
                            ' future participles, and present, perfect and pluperfect
                            ' subjunctives.
                            If (pars(3) = 1 And ((pars(1) = 0 And (pars(2) = 2 Or _
                                   pars(2) = 3)) Or (pars(1) = 2 And pars(2) = 1))) Then
                                repeatitem = False
                            End If
                            If (pars(2) = 3 And ((pars(1) = 1) Or (pars(1) = 3))) Then
                                repeatitem = False
                            End If
                            If (pars(2) = 4 And pars(1) = 1) Then
                                repeatitem = False
                            End If
                            If (pars(2) = 1 And ((pars(1) = 0 Or pars(1) = 3 Or pars(1) = 5))) Then
                                repeatitem = False
                            End If
                        End If

                        If presetopt = 5 Then
                            ' Level 5 leaves out future infinitives and participles, and every
                            ' subjunctive that is passive, deponent, semi-deponent, present or
                            ' perfect.
                            If pars(1) = 1 And (pars(2) = 3 Or pars(2) = 4) Then
                                repeatitem = False
                            End If

                            If pars(2) = 1 And (pars(3) >= 1 Or (pars(3) = 0 And _
                                        semidep) Or pars(1) = 0 Or pars(1) = 3) Then
                                repeatitem = False
                            End If
                        End If

                        If presetopt = 6 Or presetopt = 7 Then
                            ' Levels 6 and 7 leave out present and perfect subjunctives and the
                            ' future passive infinitive.
                            If pars(2) = 1 And (pars(1) = 0 Or pars(1) = 3) Then
                                repeatitem = False
                            End If
                            If pars(3) = 1 And pars(2) = 3 And pars(1) = 1 Then
                                repeatitem = False
                            End If
                        End If

                    End If
                Loop Until repeatitem


                ' Imperatives carry no tense label; only the Present reaches this point for them,
                ' so pars(1) is already 0.
                If pars(2) = 2 Then parse(1) = "" : pars(1) = 0

                ' Randomise person/number:

                Do

                    ' Person codes: 0 and 1 are 1st and 2nd singular, 2 to 4 are third singular
                    ' (he, she, it), and 5 to 7 are first to third plural. 8 and 9 are singular
                    ' and plural of non-finite forms. With R False, a persU of 7 or less is used
                    ' directly.
                    E4 = CShort(Int(8 * Rnd()))
                    If R = False And persU <= 7 Then E4 = persU
                    parse(0) = perp(E4) : pars(0) = E4

                    ' Codes 3 and 4 stay distinct only in the perfect system of passive, deponent
                    ' or semi-deponent verbs, where PerfPass can give them the participle endings
                    ' -a and -um. Everywhere else, codes 2 to 4 collapse to 2.
                    If (pars(3) = 0 And (Not (semidep And pars(1) >= 3))) _
                                Or (pars(3) >= 1 And pars(1) <= 2) Then
                        If E4 >= 2 And E4 <= 4 Then parse(0) = "3rd Person Singular" : pars(0) = 2
                    End If

                    ' Non-finite moods drop the person and get code 8 with an empty label. Present
                    ' imperatives and participles instead get "Singular", or "Plural" with code 9,
                    ' chosen at random or forced when persU is 9.
                    If Not pars(2) < 2 Then
                        parse(0) = "" : pars(0) = 8
                        If pars(2) = 2 Or pars(2) = 4 Then
                            If pars(1) = 0 Then
                                parse(0) = "Singular"
                                If R = True And Int(2 * Rnd()) = 1 Then _
                                            parse(0) = "Plural" : pars(0) = 9
                                If persU = 9 Then
                                    parse(0) = "Plural"
                                    pars(0) = 9
                                End If
                            End If
                        End If
                    End If
                    repeatitem = True
                    ' Level 6 also limits random passive, deponent and semi-deponent questions to
                    ' third-person and non-finite forms.
                    If presetopt = 6 Then
                        If R Then
                            If (pars(3) >= 1 Or (pars(3) = 0 And semidep)) _
                                        And (pars(0) = 0 Or pars(0) = 1 Or _
                                        pars(0) = 5 Or pars(0) = 6) Then repeatitem = False
                        End If
                    End If

                Loop Until repeatitem

                ' Check whether the verb has the chosen form:
                VocabRead(C, W)
                ' parse(4) is the dictionary form: stem plus o, with a final "ao" shortened, so
                ' "ama" gives "amo". Deponents add r, so "horta" gives "hortor". parse(5) is "I"
                ' plus the first word of the meaning.
                parse(4) = voc(0) & "o"
                If Right(parse(4), 2) = "ao" Then parse(4) = Left(parse(4), Len(parse(4)) - 2) & "o"
                parse(5) = "I " & voc(3)

                If pars(3) = 2 Then parse(4) = parse(4) & "r"

                ' noform(n) = TRUE IF THE FORM DOES NOT EXIST:
                othercheck = (voc(2) = "") And ((pars(3) >= 1 And _
                                pars(1) >= 3) Or ((pars(2) = 3 Or pars(2) = 4) And _
                                pars(1) = 1)) Or (pars(3) = 1 And nopassive = 1 And pars(2) < 5)
                ' noform(0) holds when there is no supine stem and a perfect-system passive or
                ' deponent, or a future infinitive or participle, is wanted. It also holds when a
                ' non-gerundive passive is wanted of a verb with nopassive 1.
                noform(0) = othercheck


                ' noform(1): nopassive 1 verbs that have a perfect stem get no passive, deponent
                ' or semi-deponent form except the gerundive.
                noform(1) = (nopassive = 1 And Not voc(1) = "") And _
                            ((pars(3) >= 1 Or (pars(3) = 0 And semidep)) And pars(2) < 5)

                ' noform(2): nopassive 2 verbs allow passive-type forms only as a present
                ' imperative, infinitive, participle or gerundive, or as a future or perfect
                ' infinitive or participle.
                noform(2) = (nopassive = 2 And Not voc(1) = "") _
                            And ((pars(3) >= 1 Or (pars(3) = 0 And semidep)) And _
                            Not ((pars(1) = 0 And pars(2) >= 2) Or ((pars(1) = 1 Or pars(1) = 3) _
                            And (pars(2) = 3 Or pars(2) = 4))))

                ' SimpleDeponent holds when the voice does not fit the verb. That is active or
                ' passive asked of a verb with no perfect stem that is not semi-deponent, or
                ' deponent voice asked of a verb with a perfect stem. It also covers a perfect
                ' active participle or a present or future passive participle.
                SimpleDeponent = (pars(3) <= 1 And Not semidep And voc(1) = "") _
                        Or ((pars(3) = 2 Or (pars(3) = 0 And semidep)) And Not (voc(1) = "")) _
                                  Or (pars(2) = 4 And ((pars(1) = 3 And pars(3) = 0 And Not semidep) _
                                  Or ((pars(1) = 0 Or pars(1) = 1) And pars(3) = 1)))

                noform(3) = SimpleDeponent

                ' noform(4): possum, volo and malo have no imperative or gerundive. noform(5):
                ' possum and malo have no participle, and sum and nolo have no gerundive.
                noform(4) = ((C = 6 Or C = 9 Or C = 11) And (pars(2) = 2 Or pars(2) = 5))

                noform(5) = ((C = 6 Or C = 11) And pars(2) = 4) _
                    Or ((C = 5 Or C = 10) And pars(2) = 5)

                ' noform(6): fio has no participle or gerundive and only the present infinitive.
                ' noform(7): semi-deponent and reflexive verbs get no passive or deponent voice.
                noform(6) = (voc(0) = "fi" And ((pars(2) = 4 Or pars(2) = 5) Or _
                                        (pars(2) = 3 And pars(1) > 0)))

                noform(7) = (semidep Or reflexive) And pars(3) >= 1

                ' Only random questions are drawn again when the form does not exist. With R False
                ' the form is kept, and passabs below leaves the question and answer empty.
                If R Then
                    If noform(0) Then repeatitem = False
                    If noform(1) Then repeatitem = False
                    If noform(2) Then repeatitem = False
                    If noform(3) Then repeatitem = False
                    If noform(4) Then repeatitem = False
                    If noform(5) Then repeatitem = False
                    If noform(6) Then repeatitem = False
                    If noform(7) Then repeatitem = False
                End If

            Loop Until (repeatitem = True Or M > 25)


            If M > 25 Then

                verbok = False : Exit Sub

            End If

            qprcode = qcode
            ' qcode becomes the four parse digits in person, tense, mood and voice order; person
            ' 2, tense 0, mood 0, voice 0 gives "2000".
            For M = 0 To 3
                qcode = qcode & Trim(Str(pars(M)))
            Next M

        Loop Until Not qcode = qprcode

        ' passabs is True when any noform test holds; the English and Latin builders then do not
        ' run, and latq and engq stay empty.
        Dim passabs As Boolean
        passabs = False
        For M = 0 To 7
            passabs = passabs Or noform(M)
        Next

        latq = "" : engq = ""
        ' Both builders read pars(), voc() and the verb flags set by VocabRead above. EnglishVerb
        ' may rewrite prep to place "not" for negative meanings.
        If Not passabs Then EnglishVerb(C, R) : LatinVerb(C, R)
        If R Then
            ' Latin to English: hints in square brackets are dropped from the expected English.
            ' The leading ~ that marks a randomly chosen he, she or it is removed unless testopt
            ' is 1 or 4.
            If langopt = 0 Then

                engq = RemoveSquareBrackets(engq)

                ' Remove the ~ that marks a he/she/it pronoun

                If Not (testopt = 1 Or testopt = 4) And Left(engq, 1) = "~" Then engq = Mid(engq, 2)
                quest(A) = latq : answer(A) = engq
            End If

            ' English to Latin: bracket hints stay in the English question when testopt is 1 or 4,
            ' and the ~ marker is always removed.
            If langopt = 1 Then
                If Not (testopt = 1 Or testopt = 4) Then engq = RemoveSquareBrackets(engq)

                ' Remove the ~ that marks a he/she/it pronoun

                If Left(engq, 1) = "~" Then engq = Mid(engq, 2)
                quest(A) = engq : answer(A) = latq
            End If
        Else
            ' A set (non-random) form shows Latin as the question and English as the answer.
            engq = RemoveSquareBrackets(engq)

            ' Remove the ~ that marks a he/she/it pronoun

            If Left(engq, 1) = "~" Then engq = Mid(engq, 2)
            quest(A) = latq : answer(A) = engq
        End If
    End Sub
    '########################################################################################################'
    '                              FUNCTION GetPrincipalParts( W,C,col$ ) AS STRING                          '
    '########################################################################################################'
    Function GetPrincipalParts(ByVal W As Short, ByVal Conj As Short, ByVal col As String)
        ' Returns the four principal parts and the meaning as one line, such as "amo, amare,
        ' amavi, amatum, " followed by col and "love". RTF codes and bracketed hints are stripped,
        ' and empty parts are shown as "-". Overwrites answer(), pars() and latq.
        Dim pp As String, M As Short

        PrincipalParts(Conj, W, 1)

        For M = 0 To 4
            answer(M) = RemoveHints(StripRTFcodes(answer(M)))
            If answer(M) = "" Then answer(M) = "-"
        Next

        ' where word item 2 starts with "*" show the future participle in brackets
        If Left(word(W, 2), 1) = "*" And Right(answer(3), 2) = "um" Then answer(3) = "(" & Left(answer(3), Len(answer(3)) - 2) & "urus)"
        pp = answer(0) & ", " & answer(1) & ", " & answer(2) & ", " & answer(3) & ", " & col & answer(4)
        Return pp
    End Function

    '########################################################################################################'
    '                       SUBROUTINE PrincipalParts(C,W,N)'
    '########################################################################################################'
    Sub PrincipalParts(ByVal C As Short, ByVal W As Short, ByVal N As Short)
        ' C - Conjugation, W - word index
        ' Puts the principal parts and the meaning of word W into answer(0) - answer(4)
        ' N = 0 : also sets up quest() with the part(s) shown as the question
        Dim M, j As Short
        ' VocabRead has to run first: it fills voc() and the verb flags that every step below
        ' reads.
        VocabRead(C, W)

        answer(0) = voc(0)
        ' Irregular verbs (code above 4) keep voc(0) unchanged as their first part.
        If Not C > 4 Then
            ' REGULAR VERBS:
            answer(0) = voc(0) & "o"

            ' 1st conjugation: stem in -a + o -> -o
            If Right(answer(0), 2) = "ao" Then answer(0) = Left(answer(0), Len(answer(0)) - 2) & "o"
            ' A verb with no perfect stem is deponent unless it is semi-deponent, so its first
            ' part ends in r, as in "hortor".
            If voc(1) = "" And Not semidep Then answer(0) = answer(0) & "r"


            ' Reflexive verbs:
            If reflexive Then answer(0) = "me " & answer(0)
        End If

        ' Present infinitive:
        pars(1) = 0 : pars(2) = 3
        ' answer(1) reuses the Latin builder for the present infinitive, active or, for deponents,
        ' deponent: stem "ama" with ending "re" joins to "amare". Any highlight codes in it are
        ' stripped later by GetPrincipalParts.
        pars(3) = 0
        If voc(1) = "" And Not semidep Then pars(3) = 2 ' Deponent
        LatinVerb(C, True)
        answer(1) = latq
        ' Third part: the perfect stem plus i ("amav" gives "amavi"). For deponents it is the
        ' supine stem plus "us sum" ("hortat" gives "hortatus sum").
        answer(2) = voc(1) & "i"
        If voc(1) = "" Then _
            answer(2) = voc(2) & "us sum"

        If reflexive Then answer(2) = "me " & answer(2)

        ' Supine 
        answer(3) = voc(2) & "um"

        ' Leading "*" or "$" markers of the stored stems are not part of the Latin word and are
        ' dropped here.
        For j = 2 To 3
            If Left(answer(j), 1) = "*" Or Left(answer(j), 1) = "$" Then
                answer(j) = Mid(answer(j), 2)
            End If
        Next j

        If reflexive Then answer(3) = "se " & answer(3)
        ' Deponents, and verbs without a supine, get no fourth part; GetPrincipalParts shows it as
        ' "-".
        If voc(1) = "" Or voc(2) = "" Then answer(3) = ""

        ' A meaning of "want" with prep " not" becomes "want not", then "not want".
        answer(4) = RemoveSquareBrackets(voc(3) & prep)

        ' if answer(4) ends with not, put not at beginning of verb
        If Right(answer(4), 4) = " not" Then answer(4) = Right(answer(4), 3) & " " & Left(answer(4), Len(answer(4)) - 4)

        ' N = 0 also picks the part shown as the question. Paradigm mode shows the first part;
        ' otherwise a random non-empty part with index 0 to 3 is shown, never the meaning.
        If N = 0 Then
            For M = 0 To 4
                quest(M) = ""
            Next M
            If paraopt = 1 Then
                quest(0) = answer(0)
            Else
                Do
                    M = CShort(Int(4 * Rnd()))
                    quest(M) = answer(M)
                Loop Until Not quest(M) = ""
            End If
        End If

    End Sub
    '########################################################################################################'
    '                              FUNCTION RemoveHints( W$ )                                                '
    '########################################################################################################'

    Function RemoveHints(ByVal W As String) 'AS STRING
        ' Remove text between ( and ) in W$:

        Dim G, H As Short, X As String
        ' Repeatedly cuts from the first "(" to the first ")", then collapses double spaces once
        ' and trims: "amo (Pres.) x" becomes "amo x". Stops when no "(" remains or the first ")"
        ' comes before it. Any error returns the text as it stands.
        Try
            Do

                G = InStr(W, "(") : H = InStr(W, ")")
                If G > 0 And H > G Then
                    X = Mid(W, G, H - G + 1)
                    W = Replace(W, X, "")
                End If

            Loop Until G = 0 Or H <= G
            W = Trim(Replace(W, "  ", " "))
        Catch ex As Exception

        End Try
        Return W
    End Function
    '########################################################################################################'
    '                               SUBROUTINE EnglishVerb( C,RR )                                           '
    '########################################################################################################'
    Private Sub EnglishVerb(ByVal C As Short, ByVal RR As Boolean)
        ' Builds engq from four parts: eng(0) is the pronoun or "to", eng(1) the tense auxiliary,
        ' eng(2) the passive helper, and eng(3) the main verb with prep and any imperative marks.
        Dim ppp2 As String
        Dim G, M As Short

        ' ARRAY eng(3) CONTAINS THE PARTS OF THE ENGLISH VERB.
        ' Initialize:
        For M = 0 To 3 : eng(M) = "" : Next M

        ' Finite, non-imperative forms take their pronoun from engp. Third singular is drawn at
        ' random as he, she or it with a leading ~. Perfect-system forms of passive, deponent and
        ' semi-deponent verbs that are not impersonal passives keep engp's fixed entry instead.
        If pars(0) <= 7 And Not pars(2) = 2 Then
            eng(0) = engp(pars(0))
            If pars(0) >= 2 And pars(0) <= 4 And (pars(1) <= 2 Or impersonalpassive Or (pars(1) >= 3 And _
                       pars(3) = 0 And Not semidep)) Then
                ' G values 0, 1 and 2 select he, she and it.
                G = CShort(Int(3 * Rnd()))
                eng(0) = "~he"
                If G > 0 Then
                    eng(0) = "~she"
                    If G > 1 Then eng(0) = "~it"
                End If
            End If
        ElseIf pars(2) = 3 Then
            eng(0) = "to"
        ElseIf pars(2) = 5 Then
            eng(0) = "fit to"
        End If

        ' etens holds four blocks of six, indexed by tense: +0 indicative, +6 subjunctive, +12
        ' infinitive, +18 participle. Imperatives and gerundives get no auxiliary.
        eng(1) = etens(pars(1))
        If pars(2) = 1 Then : eng(1) = etens(pars(1) + 6)
        End If

        If pars(2) = 2 Or pars(2) = 5 Then : eng(1) = ""
        End If

        If pars(2) = 3 Then : eng(1) = etens(pars(1) + 12)
        End If
        If pars(2) = 4 Then : eng(1) = etens(pars(1) + 18)
        End If

        ' The perfect passive indicative uses "were", which becomes "was" for codes 0 and 2 to 4.
        If pars(1) = 3 And pars(2) = 0 And pars(3) = 1 Then : eng(1) = "were"
        End If
        If eng(1) = "were" And (pars(0) = 0 Or (pars(0) >= 2 And pars(0) <= 4)) Then
            eng(1) = "was"
        End If

        ' eng(2) is the passive helper. It is "been" for perfect-system and participle forms, and
        ' "be" for the future, present and imperfect subjunctive, imperative and infinitive. It is
        ' "am", "is" or "are" for the present indicative and "being" for the imperfect indicative.
        If pars(3) = 1 And (pars(1) = 4 Or pars(1) = 5 Or _
            (pars(1) = 3 And pars(2) = 1) Or _
            pars(2) = 4 Or (pars(2) = 3 And pars(1) = 3)) Then
            eng(2) = "been"
        ElseIf pars(3) = 1 And (pars(1) = 1 Or (pars(2) = 1 And (pars(1) = 0 Or pars(1) = 2)) _
            Or pars(2) = 2 Or pars(2) = 3) Then
            eng(2) = "be"
        ElseIf pars(2) = 5 And pars(3) >= 1 And (Not (voc(1) = "" _
            Or semidep Or nopassive > 0)) Then
            eng(2) = "be"
        ElseIf pars(3) = 1 And pars(2) = 0 And pars(1) = 0 Then
            eng(2) = "are"
            If pars(0) >= 2 And pars(0) <= 4 Then : eng(2) = "is"
            End If
            If pars(0) = 0 Then : eng(2) = "am"
            End If
        ElseIf pars(3) = 1 And pars(2) = 0 And pars(1) = 2 Then : eng(2) = "being"
        End If

        ' eng(3) defaults to the past participle voc(5); active forms replace it. The perfect
        ' indicative takes the simple past, and gerundives of verbs without a passive take the
        ' base form. The imperfect indicative and present participle take the -ing form, and other
        ' forms the base or third-person present.
        eng(3) = voc(5)
        If Not pars(3) = 1 And pars(2) = 0 And pars(1) = 3 Then

            eng(3) = voc(4)
            ' "have been" agrees with he, she or it as "has been".
            If eng(3) = "have been" And pars(0) >= 2 And pars(0) <= 4 Then : eng(3) = "has been"
            End If

        ElseIf pars(2) = 5 And (voc(1) = "" Or semidep Or nopassive > 0) Then
            eng(3) = voc(3)

        ElseIf Not pars(3) = 1 And (pars(2) = 0 And pars(1) = 2 Or pars(2) = 4 _
            And pars(1) = 0) Then

            eng(3) = voc(3)
            ' The verb "be" takes no -ing form in the imperfect: it becomes "was" or "were" with
            ' no auxiliary, or "being" as a participle.
            If eng(3) = "be" Then

                eng(3) = "were"
                eng(1) = ""
                If pars(0) = 0 Or (pars(0) >= 2 And pars(0) <= 4) Then
                    eng(3) = "was"
                End If
                If pars(2) = 4 Then
                    eng(3) = "being"
                End If
            Else
                eng(3) = EngImperfect(eng(3))
            End If
        ElseIf Not pars(3) = 1 And (pars(2) = 1 And (pars(1) = 0 Or pars(1) = 2) _
                    Or (pars(2) = 0 And pars(1) <= 1) Or (pars(1) = 0 And _
                    (pars(2) = 2 Or pars(2) = 3)) Or (pars(1) = 1 And (pars(2) = 3 Or _
                    pars(2) = 4))) Then

            eng(3) = voc(3)
            If pars(2) = 0 And pars(1) = 0 Then
                eng(3) = EngPres3S(eng(3), 0)
            End If
        End If
        ' A negative meaning in the perfect active indicative becomes "did not" plus the base
        ' verb; "love" with prep " not" gives "did not love".
        If pars(1) = 3 And pars(2) = 0 And pars(3) = 0 And prep = " not" Then
            prep = " not " & voc(3) : eng(3) = "did"
        End If
        ppp2 = ""
        ' Imperatives and present participles are marked "(s)", or "(p)" for code 9. Imperatives
        ' also get "!" before the mark, as in "love! (s)".
        If pars(2) = 2 Or (pars(2) = 4 And pars(1) = 0) Then
            ppp2 = " (s)"
            If pars(0) = 9 Then
                ppp2 = " (p)"
            End If
        End If
        If pars(2) = 2 Then : ppp2 = "!" & ppp2
        End If
        If Left(prep, 4) = " not" And Not (pars(3) = 0 And pars(2) = 0 And _
            (pars(1) = 0 Or pars(1) = 3)) Then
            eng(3) = prep & " " & eng(3) & ppp2
            If pars(2) = 2 Then
                eng(3) = "do " & eng(3)
            End If
        Else
            eng(3) = eng(3) & prep & ppp2
        End If

        engq = eng(0) & " " & eng(1) & " " & eng(2) & " " & eng(3)

        EngAmbig()
        engq = Trim(RemoveSpaces(engq))

    End Sub

    '########################################################################################################'
    '                              FUNCTION EngPres3S( E$, N% ) AS STRING                                '
    '########################################################################################################'
    Private Function EngPres3S(ByVal E As String, ByVal N As Short)
        Dim ModEnd, Last2 As String, MoT As Short

        MoT = 0
        If prep = " not" And Not N = 1 Then
            prep = " not " & voc(3) : E = "do"
        End If

        If E = "be" Then
            E = "are"
            If pars(0) >= 2 And pars(0) <= 4 Then : E = "is"
            End If
            If pars(0) = 0 Then : E = "am"
            End If
        ElseIf Not E = "be" Then
            If pars(0) >= 2 And pars(0) <= 4 Or N = 1 Then
                If E = "have" Then : E = "has" : MoT = 1
                End If
                ModEnd = "s"
                Last2 = Right(E, 2)
                If Last2 = "ss" Or Last2 = "sh" Or Last2 = "ch" Then : ModEnd = "es"
                End If
                If Right(Last2, 1) = "y" And InStr("aeiou", Left(Last2, 1)) = 0 Then
                    E = Left(E, Len(E) - 1) & "ies" : MoT = 1
                End If
                If Right(E, 1) = "o" Then : ModEnd = "es"
                End If
                If Not MoT = 1 Then : E = E & ModEnd
                End If
            End If
        End If

        Return E

    End Function
    '########################################################################################################'
    '                                   FUNCTION EngImperfect( E$ ) AS STRING                       '
    '########################################################################################################'
    Private Function EngImperfect(ByVal E As String)
        Dim V As Short
        Dim V1, lastchar, lastchar2 As String
        Dim secondlast, lastused, vowelcount As Short
        vowelcount = 0 : lastused = 0
        lastchar = Right(E, 1) : lastchar2 = Right(E, 2)

        'VERBS ENDING IN y, w, ee, en or er - final consonant not doubled

        If lastchar = "y" Or lastchar = "w" Or _
           lastchar2 = "ee" Or lastchar2 = "en" Or lastchar2 = "er" And _
           InStr("|deter|inter|infer|confer|" & "transfer|prefer|defer|refer|aver|", "|" & E & "|") = 0 _
             Then : E = E & "ing" : Return E
        End If

        'VERBS ENDING IN "ie"
        If lastchar2 = "ie" Then
            E = Left(E, Len(E) - 2) & "y" : E = E & "ing" : Return E
        End If

        'VERB ENDINGS IN "e"
        If lastchar = "e" And Not E = "dye" And _
           Not E = "singe" And Not E = "be" Then
            E = Left(E, Len(E) - 1) : E = E & "ing" : Return E
        End If

        'VERBS ENDING IN "ic":

        If Right(E, 2) = "ic" Then : E = E & "king" : Return E
        End If

        ' END OF THE SPECIAL CASES

        For V = 1 To Len(E)
            V1 = Mid(E, V, 1)
            If InStr("aeiou", V1) Then
                vowelcount += 1 : secondlast = lastused : lastused = V
            End If
        Next
        If (vowelcount > 1 And lastused <> secondlast + 1 Or vowelcount = 1) And lastused = Len(E) - 1 _
            And InStr("|benefit|profit|visit|limit|pardon|reason|season|", "|" & E & "|") = 0 Then E = E & lastchar
        E = E & "ing"

        Return E

    End Function

    '########################################################################################################'
    '                              SUBROUTINE EngAmbig( ) '
    '########################################################################################################'
    Private Sub EngAmbig()
        Dim volist As String
        volist = voc(3)
        If InStr(volist, " ") > 0 Then volist = Left(volist, InStr(volist, " ") - 1)
        If Not volist = voc(4) Then Exit Sub
        If (moodopt And 1) And (voicopt And 1) And pars(2) = 0 And _
            (pars(1) = 0 Or pars(1) = 3) And pars(3) = 0 And _
            (pars(0) <= 1 Or pars(0) >= 5) Then

            If pars(1) = 0 Then : engq = engq & " (Pres.)"
            End If
            If pars(1) = 3 Then : engq = engq & " (Perf.)"
            End If

        End If
    End Sub
    '########################################################################################################'
    '                               SUBROUTINE LatinVerb( C, RR ) '
    '########################################################################################################'
    Private Sub LatinVerb(ByVal C As Short, ByVal RR As Boolean)
        ' C - conjugation
        ' Builds the Latin form in lat() from voc() and the parse codes in pars(),
        ' then joins the parts into latq.

        Dim M As Short
        ' initialize question strings for this question
        For M = 0 To 6 : lat(M) = "" : Next M
        latgenderalt = 0
        facioP = False

        lat(0) = voc(0) ' present stem

        ' perfect stem for active perfect tenses
        If pars(3) = 0 And pars(1) >= 3 Then lat(0) = voc(1)

        ' supine stem for passive perfect tenses and future participles/infinitives
        If (pars(3) >= 1 Or (pars(3) = 0 And semidep)) And _
            pars(1) >= 3 Or (pars(1) = 1 And (pars(2) = 3 Or _
            pars(2) = 4)) Then
            lat(0) = voc(2)
            If Left(voc(2), 1) = "*" Or Left(voc(2), 1) = "$" Then lat(0) = Mid(lat(0), 2)
        End If
        If voc(0) = "faci" And pars(3) = 1 And pars(1) <= 2 And pars(2) < 5 And Not (pars(1) = 1 _
        And pars(2) = 3) Then
            ' facio -> fio
            lat(0) = "fi"
            facioP = True
        End If

        irregcheck = False
        ' CHECK IF VERB IRREGULAR
        If C >= 5 And pars(1) <= 2 And (Not ((pars(2) = 3 Or pars(2) = 4) _
            And pars(1) = 1)) Then

            irregcheck = True
            latprefix = ""
            LatIrregVerb(C, RR)
            If Not latprefix = "" Then lat(0) = latprefix & lat(0)
        End If

        If Not irregcheck Then

            ' CHECK IF VERB IS A MIXTURE OF 3RD AND 4TH CONJUGATIONS
            mixed = False
            If pars(2) = 1 And pars(1) = 2 Or pars(0) = 1 And pars(1) = 0 And pars(2) = 0 And pars(3) >= 1 _
                Or pars(1) = 0 And (pars(2) = 2 Or pars(2) = 3) Then MixConj()

            ' Future participle and infinitive stems
            If pars(1) = 1 And (pars(2) = 3 Or pars(2) = 4) _
                And Not pars(3) = 1 Then

                If voc(0) = "ru" Then lat(0) = "ruit"
                If InStr("|ori|abori|adori|coori|exori|obori|subori|", _
                    "|" & voc(0) & "|") > 0 Or InStr("|iuva|lava|mori|pari|", _
                    "|" & Right(voc(0), 4) & "|") > 0 Then
                    lat(0) = voc(0) & "t"
                End If

            End If

            ' Future indicative
            If pars(1) = 1 And pars(2) = 0 Then
                If Right(lat(0), 1) = "a" Or Right(lat(0), 1) = "e" Then
                    lat(2) = "b"
                Else
                    lat(2) = "e"
                    If pars(0) = 0 And (pars(3) = 0 Or Not impersonalpassive) Then lat(2) = "a"
                End If
            End If

            ' Imperfect indicative and subjunctive
            If pars(1) = 2 Then
                lat(2) = "ba"
                If pars(2) = 1 Then
                    lat(2) = "re"
                    If voc(0) = "fi" Or facioP Then lat(2) = "ere"
                    If C = 8 Then lat(2) = "" ' fero
                End If
            End If

            ' Present subjunctive
            If pars(2) = 1 And pars(1) = 0 Then
                lat(2) = "a"
                If Right(lat(0), 1) = "a" Then
                    lat(0) = Left(lat(0), Len(lat(0)) - 1) : lat(2) = "e"
                End If
            End If

            ' Present participle
            If pars(2) = 4 And pars(1) = 0 Then
                lat(6) = "ns"
                If pars(0) = 9 Then
                    lat(6) = "ntes"
                End If
            End If

            ' Gerundive
            If pars(2) = 5 Then
                lat(6) = "ndus"
                If mascopt = 0 And RR Then
                    latgenderalt = 2
                    If langopt = 0 And Int(2 * Rnd()) = 1 Then lat(6) = "nda"
                End If
            End If

            ' Imperatives
            If pars(2) = 2 Then Imperative()

            ' Perfect passive and deponent tenses
            If (pars(3) >= 1 Or (pars(3) = 0 And semidep)) And pars(1) >= 3 _
                    And pars(2) <= 1 Then

                PerfPass(RR)
                lat(6) = latp(pars(0), 0)
                If lat(5) = "er" Then lat(6) = "o"
                If impersonalpassive Then
                    lat(6) = latp(4, 0)
                    lat(0) = imperspass(pars(0)) & " " & lat(0)
                End If
            End If

            ' Present passive infinitive
            If pars(2) = 3 And pars(1) = 0 And pars(3) >= 1 Then

                lat(6) = "i"
                If Right(lat(0), 1) = "a" Or Right(lat(0), 1) = "e" Or _
                   Right(lat(0), 1) = "i" And Not mixed Then lat(6) = "r" & lat(6)
                If facioP Then lat(6) = "eri"

            End If

        End If

        ' Active forms
        If pars(3) = 0 Then
            If Not semidep Then
                ' Future perfect indicative and perfect subjunctive
                If pars(1) = 4 And pars(2) = 0 Or (pars(1) = 3 And pars(2) = 1) Then lat(2) = "er"
                ' Pluperfect
                If pars(1) = 5 Then
                    lat(2) = "era"
                    If pars(2) = 1 Then
                        lat(2) = "isse"
                    End If
                End If

                ' Perfect infinitive
                If pars(2) = 3 And pars(1) = 3 Then lat(6) = "isse"
            End If

            ' Present infinitive
            If pars(2) = 3 And pars(1) = 0 And Not irregcheck Then
                lat(6) = "re"
                If voc(0) = "fi" Or facioP Then lat(6) = "eri"
            End If
        End If

        ' Future participle and infinitive
        If (pars(3) = 0 Or pars(3) = 2) And (pars(2) = 3 Or _
             pars(2) = 4) And pars(1) = 1 Then

            lat(2) = "ur"
            If Left(lat(0), 1) = "*" Or Left(lat(0), 1) = "$" Then lat(0) = Mid(lat(0), 2)
        End If


        ' Participle endings
        If (pars(1) = 1 Or (pars(1) = 3 And (pars(3) >= 1 Or _
                (pars(3) = 0 And semidep)))) And (pars(2) = 3 Or _
                pars(2) = 4) Then

            lat(4) = "us"
            If mascopt = 0 And RR Then
                latgenderalt = 2
                If langopt = 0 And Int(2 * Rnd()) = 1 Then lat(4) = "a"
            End If

            If pars(2) = 3 Then
                lat(5) = "esse"
                If pars(1) = 1 And pars(3) = 1 Then lat(4) = "um" : lat(5) = "iri"
            End If
        End If

        ' Personal endings
        If pars(2) <= 1 And Not irregcheck Then
            If pars(3) >= 1 And pars(1) <= 2 Then

                lat(6) = latp(pars(0), 2)
                If impersonalpassive Then
                    lat(6) = latp(4, 2)
                    lat(0) = imperspass(pars(0)) & " " & lat(0)
                End If
            End If

            If pars(3) = 0 And Not semidep And pars(1) = 3 And pars(2) = 0 Then

                lat(6) = latp(pars(0), 1)
            End If
            If pars(3) = 0 And Not (pars(1) = 3 And pars(2) = 0) Or pars(3) = 1 And facioP Then
                lat(6) = latp(pars(0), 0)
                If pars(0) = 0 And pars(2) = 0 And (pars(1) = 4 Or _
                    pars(1) = 0 And Not C = 5 And Not C = 6 Or _
                    pars(1) = 1 And (lat(2) = "b" Or _
                    (C >= 5 And C <= 7))) Then
                    lat(6) = "o"
                    If pars(1) = 0 And Right(lat(0), 1) = "a" Then
                        lat(0) = Left(lat(0), Len(lat(0)) - 1)
                    End If
                End If
            End If
        End If

        ' joining stuff starts here
        If (Not irregcheck) Or (C >= 5 And (pars(1) >= 3 Or _
            (pars(1) = 1 And pars(2) = 3))) Then

            If Not lat(2) = "" Then
                LatJoin(2, 6)
                If pars(1) <= 2 Then

                    LatJoin(0, 2)

                End If
            End If

            If lat(2) = "" And pars(1) = 0 Then

                LatJoin(0, 6)

                If lat(1) = "o" And Right(lat(0), 1) = "a" Then
                    lat(0) = Left(lat(0), Len(lat(0)) - 1)
                End If
            End If

            If Not lat(4) = "" Then lat(4) = lat(4) & " "

        End If

        ' highlight the endings
        latq = ""

        If highlightendings And testopt <> 3 Then

            lat(2) = "\cf2 " & lat(2)
            lat(3) = lat(3) & "\cf6 "

        End If

        For M = 0 To 6 : latq = latq & lat(M) : Next M

        LatAmbigEnd(C)
        latq = Trim(latq)
        If Right(latq, 4) = "\cf6" Then latq = Left(latq, Len(latq) - 4)
        If pars(2) = 2 And (testopt = 1 Or testopt = 4) _
            And InStr(latq, "!") = 0 Then latq = latq & "\cf0 !"

        ' Reflexive verbs:

        If reflexive Then
            Dim preflexive1 As String = "se "
            Select Case pars(2)
                Case 0, 1
                    Select Case pars(0)
                        Case 0 : preflexive1 = "me "
                        Case 1 : preflexive1 = "te "
                        Case 5 : preflexive1 = "nos "
                        Case 6 : preflexive1 = "vos "
                    End Select
                Case 2
                    preflexive1 = "te " : If pars(0) = 9 Then preflexive1 = "vos "
            End Select
            latq = preflexive1 & latq
        End If

    End Sub
    '########################################################################################################' 
    '                               SUBROUTINE MixConj()  ' 
    '########################################################################################################'
    Private Sub MixConj()
        If facioP Then Exit Sub
        If InStr("|ori|abori|adori|coori|exori|obori|subori|", _
            "|" & voc(0) & "|") > 0 And Not (pars(1) = 0 And pars(2) = 3) Then

            lat(0) = Left(voc(0), Len(voc(0)) - 1) : mixed = True

            ' -ici compounds and other verbs of the mixed 3rd/4th conjugation

        ElseIf (Right(voc(0), 3) = "ici" And Right(voc(2), 3) = "ect") Or _
           InStr("|capi|cipi|faci|iaci|fugi|cupi|rapi|ripi|fodi|cuti|lici|pari|" & _
            "sapi|mori|pati|", "|" & Right(voc(0), 4) & "|") > 0 Or _
            InStr("|quati|gredi|gradi|", "|" & Right(voc(0), 5) & "|") > 0 Then

            lat(0) = Left(voc(0), Len(voc(0)) - 1) : mixed = True

        End If

    End Sub

    '########################################################################################################' 
    '                               SUBROUTINE LatIrregVerb( C,RR )'
    ' Conjugation C = 5 (sum), 6 (possum), 7 (eo), 8 (fero),                                                '
    '                 9 (volo), 10 (nolo), 11 (malo) or 12 (edo)                                            '
    '########################################################################################################'
    Private Sub LatIrregVerb(ByVal C As Short, ByVal RR As Boolean)
        ' Personal endings for finite forms:
        If Not pars(2) > 1 Then
            If pars(3) = 0 Then lat(6) = latp(pars(0), 0)
            If Not pars(3) < 1 Then lat(6) = latp(pars(0), 2)
        End If

        '   FOR SUM AND POSSUM:

        If C = 5 Or C = 6 Then

            If C = 5 And Len(lat(0)) > 3 Then latprefix = Left(lat(0), Len(lat(0)) - 3)
            If pars(2) = 0 Then

                If pars(1) = 0 Then
                    lat(0) = "es"
                    If C = 6 Then lat(0) = "potes"
                    If pars(0) = 0 Or pars(0) = 5 Or pars(0) = 7 Then
                        lat(0) = "su"
                        If C = 6 Then lat(0) = "possu"
                    End If
                End If

                If pars(1) = 1 Then
                    lat(0) = "er"
                    If C = 6 Then lat(0) = "poter"
                End If

                If pars(1) = 2 Then
                    lat(0) = "era"
                    If C = 6 Then lat(0) = "potera"
                End If

                LatJoin(0, 6)

                ' Present tense:
                If pars(1) = 0 Then
                    lat(1) = ""
                    If pars(0) = 0 Then lat(6) = "m"
                    If pars(0) = 1 Then
                        lat(0) = "e"
                        If C = 6 Then lat(0) = "pote"
                    End If
                End If

                ' Future tense:
                If pars(1) = 1 Then
                    If pars(0) = 0 Then lat(1) = "" : lat(6) = "o"
                    If pars(0) = 7 Then lat(1) = "u"
                End If

            ElseIf pars(2) = 1 Then
                If pars(1) = 0 Then
                    lat(0) = "si"
                    If C = 6 Then lat(0) = "possi"
                End If

                If pars(1) = 2 Then
                    lat(0) = "esse"
                    If C = 6 Then lat(0) = "posse"
                End If

            ElseIf pars(2) = 2 Then
                ' Imperative:
                lat(0) = "es"
                If pars(0) = 8 Then lat(6) = ""
                If pars(0) = 9 Then lat(6) = "te"

            ElseIf pars(2) = 3 Then
                ' Infinitive:
                lat(0) = "es"
                If C = 6 Then lat(0) = "pos"
                lat(6) = "se"

            ElseIf pars(2) = 4 Then
                ' Participle:
                lat(0) = "se"
                If pars(0) = 8 Then lat(6) = "ns"
                If pars(0) = 9 Then lat(6) = "ntes"

            End If

            If latprefix = "pro" And Left(lat(0), 1) = "e" Then latprefix = "prod"
        End If

        '   FOR EO:

        If C = 7 Then

            If Len(lat(0)) > 2 Then latprefix = Left(lat(0), Len(lat(0)) - 2)

            lat(0) = "i"

            If pars(2) = 0 Then
                If pars(1) = 0 Then
                    If pars(0) = 0 Then lat(0) = "e" : irregcheck = False
                    If pars(0) = 7 Then lat(0) = "eu"
                End If

                If pars(1) = 1 Then
                    lat(0) = "ibi"
                    If pars(0) = 0 Then lat(0) = "ib" : lat(6) = "o" : If pars(3) >= 1 Then lat(6) = "or"
                    If pars(0) = 1 And pars(3) >= 1 Then lat(0) = "ibe"
                    If pars(0) = 7 Then lat(0) = "ibu"
                End If

                If pars(1) = 2 Then lat(0) = "iba"

            ElseIf pars(2) = 1 Then
                If pars(1) = 0 Then lat(0) = "ea"
                If pars(1) = 2 Then lat(0) = "ire"

            ElseIf pars(2) = 4 Then
                If pars(0) = 8 Then lat(0) = "ie" : lat(6) = "ns"
                If pars(0) = 9 Then lat(0) = "eu" : lat(6) = "ntes"

            ElseIf pars(2) = 5 Then
                ' Gerundive:
                lat(0) = "eu" : lat(6) = "ndus"
                If mascopt = 0 And RR Then
                    latgenderalt = 2
                    If langopt = 0 And Int(2 * Rnd()) = 1 Then lat(6) = "nda"
                End If

            End If

            If pars(2) = 2 Or pars(2) = 3 Then irregcheck = False

            ' END OF EO CONJUGATION:

        End If

        '   FOR FERO:

        If C = 8 Then

            If Len(lat(0)) > 4 Then latprefix = Left(lat(0), Len(lat(0)) - 4)
            lat(0) = "fer"
            If pars(2) = 0 Then

                If pars(1) = 0 Then

                    ' Present indicative active and passive
                    LatJoin(0, 6)
                    If pars(3) = 0 Then
                        If pars(0) >= 1 And pars(0) <= 4 Or pars(0) = 6 Then lat(1) = ""
                        If pars(0) = 0 Then
                            lat(1) = ""
                            lat(6) = "o"
                        End If
                    End If

                    If pars(3) = 1 Then
                        If pars(0) >= 1 And pars(0) <= 4 Then lat(1) = ""
                    End If
                End If

                If Not pars(1) < 1 Then irregcheck = False

            ElseIf pars(2) = 1 Then  ' Subjunctive
                If pars(1) = 0 Then lat(0) = "fer"
                If pars(1) = 2 Then lat(0) = "ferre"
                irregcheck = False

            ElseIf pars(2) = 2 Then  ' Imperative active and passive 
                lat(0) = "fer"
                If pars(3) = 0 Then
                    If pars(0) = 8 Then lat(6) = ""
                    If pars(0) = 9 Then lat(6) = "te"
                End If
                If pars(3) = 1 Then
                    If pars(0) = 8 Then lat(6) = "re"
                    If pars(0) = 9 Then lat(6) = "imini"
                End If

            ElseIf pars(2) = 3 Then  ' INFINITIVES:

                lat(0) = "fer"
                If pars(3) = 0 Then lat(6) = "re"
                If pars(3) = 1 Then lat(6) = "ri"

            End If

            If Not pars(2) < 4 Then irregcheck = False

        End If

        '   FOR VOLO:

        If C = 9 Then

            lat(0) = "vol"
            If pars(2) = 0 Then

                If pars(1) = 0 Then
                    LatJoin(0, 6)

                    If pars(3) = 0 Then
                        If pars(0) = 0 Then lat(1) = "" : lat(6) = "o"
                        If pars(0) = 1 Then
                            lat(0) = "vi"
                            lat(1) = ""
                        End If
                        If pars(0) >= 2 And pars(0) <= 4 Or pars(0) = 6 Then
                            lat(0) = "vul" : lat(1) = ""
                        End If
                        If pars(0) = 5 Then
                            lat(0) = "volu" : lat(1) = ""
                        End If
                    End If
                End If
                If Not pars(1) < 1 Then irregcheck = False

            ElseIf pars(2) = 1 Then
                ' Present subjunctive
                If pars(1) = 0 Then lat(0) = "veli"
                ' Imperfect subjunctive
                If pars(1) = 2 Then lat(0) = "velle"

            ElseIf pars(2) = 3 Then     ' INFINITIVE:

                lat(0) = "vel" : lat(6) = "le"
            End If

            If Not pars(2) < 4 Then irregcheck = False
            ' END OF VOLO CONJUGATION:

        End If

        '   FOR NOLO:

        If C = 10 Then

            lat(0) = "nol"
            If pars(2) = 0 Then

                If pars(1) = 0 Then
                    LatJoin(0, 6)

                    If pars(3) = 0 Then
                        If pars(0) = 0 Then lat(1) = "" : lat(6) = "o"
                        If pars(0) = 1 Then
                            lat(0) = "non vi"
                            lat(1) = ""
                        End If

                        If pars(0) >= 2 And pars(0) <= 4 Or pars(0) = 6 Then
                            lat(0) = "non vul" : lat(1) = ""
                        End If
                        If pars(0) = 5 Then
                            lat(0) = "nolu" : lat(1) = ""
                        End If
                    End If
                End If
                If Not pars(1) < 1 Then irregcheck = False

            ElseIf pars(2) = 1 Then
                ' Present subjunctive
                If pars(1) = 0 Then lat(0) = "noli"
                ' Imperfect subjunctive
                If pars(1) = 2 Then lat(0) = "nolle"

            ElseIf pars(2) = 2 Then ' Imperative: noli, nolite
                lat(0) = "noli"
                If pars(0) = 8 Then lat(6) = ""
                If pars(0) = 9 Then lat(6) = "te"

            ElseIf pars(2) = 3 Then     ' INFINITIVE:

                lat(0) = "nol" : lat(6) = "le"

            End If
            If Not pars(2) < 4 Then irregcheck = False
            ' END OF NOLO CONJUGATION:

        End If

        '   FOR MALO:

        If C = 11 Then

            lat(0) = "mal"
            If pars(2) = 0 Then

                If pars(1) = 0 Then
                    LatJoin(0, 6)

                    If pars(3) = 0 Then
                        If pars(0) = 0 Then lat(1) = "" : lat(6) = "o"
                        If pars(0) = 1 Then
                            lat(0) = "mavi"
                            lat(1) = ""
                        End If

                        If pars(0) >= 2 And pars(0) <= 4 Or pars(0) = 6 Then
                            lat(0) = "mavul" : lat(1) = ""
                        End If
                        If pars(0) = 5 Then
                            lat(0) = "malu" : lat(1) = ""
                        End If
                    End If
                End If
                If Not pars(1) < 1 Then irregcheck = False

            ElseIf pars(2) = 1 Then
                ' Present subjunctive
                If pars(1) = 0 Then lat(0) = "mali"
                ' Imperfect subjunctive
                If pars(1) = 2 Then lat(0) = "malle"

            ElseIf pars(2) = 3 Then     ' INFINITIVE:

                lat(0) = "mal" : lat(6) = "le"

            End If
            If Not pars(2) < 4 Then irregcheck = False

        End If


        '   FOR EDO (COMEDO):

        If C = 12 Then

            If Len(lat(0)) > 3 Then latprefix = Left(lat(0), Len(lat(0)) - 3)

            lat(0) = "ed"

            If pars(2) = 0 Then

                If pars(1) = 0 Then
                    LatJoin(0, 6)

                    If pars(3) = 0 Then
                        If pars(0) = 0 Then lat(1) = "" : lat(6) = "o"
                        If pars(0) = 1 Then
                            lat(0) = "e" : lat(1) = ""
                        End If
                        If pars(0) >= 2 And pars(0) <= 4 Or pars(0) = 6 Then
                            lat(0) = "es" : lat(1) = ""
                        End If
                    End If
                End If
                If Not pars(1) < 1 Then irregcheck = False
            ElseIf pars(2) = 1 Then
                If pars(1) = 2 Then
                    lat(0) = "esse"
                Else
                    irregcheck = False
                End If

            ElseIf pars(2) = 2 Then

                ' Imperative:
                lat(0) = "es"
                If pars(0) = 8 Then lat(6) = ""
                If pars(0) = 9 Then lat(6) = "te"

            ElseIf pars(2) = 3 Then     ' INFINITIVE:
                lat(0) = "es"
                lat(6) = "se"

            End If
            If Not pars(2) < 4 Then irregcheck = False
            ' END OF EDO CONJUGATION
        End If

    End Sub
    '########################################################################################################' 
    '                               SUBROUTINE PerfPass( RR )                                                '
    '########################################################################################################'
    Private Sub PerfPass(ByVal RR As Boolean)
        If pars(2) = 1 Then
            If pars(1) = 3 Then lat(5) = "si"
            If pars(1) = 5 Then lat(5) = "esse"
        End If

        If pars(2) = 0 Then
            If pars(1) = 5 Then lat(5) = "era"
            If pars(1) = 4 Then
                lat(5) = "eri"
                If pars(0) = 7 And Not impersonalpassive Then lat(5) = "eru"
            End If
        End If
        If pars(2) = 0 And pars(1) = 4 And pars(0) = 0 And Not impersonalpassive Then lat(5) = "er"

        ' Perfect passive:

        If pars(2) = 0 And pars(1) = 3 Then
            If (pars(0) = 0 Or pars(0) = 5 Or pars(0) = 7) And Not impersonalpassive Then
                lat(5) = "su"
            Else
                lat(5) = "es"
                If pars(0) = 1 And Not impersonalpassive Then lat(5) = "e"
            End If
        End If

        If pars(0) >= 5 Then
            lat(4) = "i"
            If mascopt = 0 And RR Then
                latgenderalt = 1
                If pars(0) = 7 Then latgenderalt = 2
                If langopt = 0 And Int(2 * Rnd()) = 1 Then lat(4) = "ae"
            End If
        End If

        If pars(0) <= 2 Then lat(4) = "us"

        If pars(0) <= 1 And mascopt = 0 And RR Then
            latgenderalt = 1
            If langopt = 0 And Int(2 * Rnd()) = 1 Then lat(4) = "a"
        End If

        If pars(0) = 3 And RR Then lat(4) = "a"
        If pars(0) = 4 And RR Or impersonalpassive Then lat(4) = "um"


    End Sub
    '########################################################################################################' 
    '                               SUBROUTINE Imperative()                                         '
    '########################################################################################################'
    Private Sub Imperative()
        If pars(3) >= 1 And Not facioP Then

            lat(6) = "re" ' passive imperative singular

            If pars(0) = 9 Then lat(6) = "mini"

        Else ' active imperative

            lat(6) = "te"
            If pars(0) = 8 Then
                lat(6) = "e"
                If lat(0) = "fac" _
                Or lat(0) = "dic" Or Right(lat(0), 3) = "duc" Or _
                Right(lat(0), 1) = "a" Or Right(lat(0), 1) = "e" Or _
                    Right(lat(0), 1) = "i" Then lat(6) = ""
            End If
        End If

    End Sub
    '########################################################################################################' 
    '                               SUBROUTINE LatJoin(J1,J2)                                                '
    '########################################################################################################'
    Private Sub LatJoin(ByVal J1 As Short, ByVal J2 As Short)
        ' J1 = stem part, J2 = ending part; sets the linking vowel in lat(J1 + 1)
        Dim M, N As String
        M = Right(lat(J1), 1)
        N = Left(lat(J2), 1)

        If (((M = "a" Or M = "e") And Not lat(J2) = "r") Or (N = "a" _
            Or N = "e" Or N = "i" Or N = "o" Or N = "u")) Then
            ' no linking vowel needed
        ElseIf lat(J1) = "er" Then
            lat(J1 + 1) = "i"
        ElseIf pars(2) = 0 And (pars(1) = 0 Or pars(3) >= 1 And lat(J1) = "b") _
            And lat(J2) = "r" Then
            lat(J1 + 1) = "o"
        ElseIf lat(J2) = "r" Then
            ' no linking vowel needed
        ElseIf Left(lat(J2), 1) = "b" Or (Not (M = "i") And Left(lat(J2), 1) = "r") Then
            lat(J1 + 1) = "e"
        ElseIf (Not M = "i") And (Left(lat(J2), 1) = "s" Or Left(lat(J2), 1) = "t" Or Left(lat(J2), 1) = "m") Then

            lat(J1 + 1) = "i"

        ElseIf Left(lat(J2), 1) = "n" Then
            lat(J1 + 1) = "u"
            If (pars(2) = 4 Or pars(2) = 5) And pars(1) = 0 Then lat(J1 + 1) = "e"

        End If
    End Sub
    Private Sub LatAmbigEnd(ByVal C As Short)
        ' Adds hints to Latin forms that are ambiguous within the selected options

        Dim AmbigAccentPart As String
        If langopt = 1 And testopt >= 1 Then Exit Sub
        AmbigAccentPart = ""
        If highlightendings And testopt <> 3 Then _
                AmbigAccentPart = "\cf11 "

        If (moodopt And 3) = 3 Then               ' PRIMARY TENSES:

            If ((tensopt And 3) = 3 And _
                    (pars(2) = 0 And pars(1) = 1 Or pars(2) = 1 And pars(1) = 0) And _
                    pars(0) = 0 And C >= 2 And C <= 4) Or _
                    ((tensopt And 24) = 24 And _
                    pars(0) >= 1 And (pars(3) = 0 And Not semidep) And _
                    (pars(1) = 4 And pars(2) = 0 Or pars(1) = 3 And _
                    pars(2) = 1)) Or (voc(0) = voc(1) And _
                    (tensopt And 27) = 27 And _
                    pars(0) = 1 And (pars(1) <= 1 And _
                    pars(2) = 0 And pars(3) >= 1 Or (pars(3) = 0 And _
                    Not semidep And (pars(1) = 4 And pars(2) = 0 Or _
                    pars(1) = 3 And pars(2) = 1)))) Then

                If pars(2) = 0 Then

                    If voc(0) = voc(1) And pars(0) = 1 Then
                        If pars(1) = 0 Then latq = latq & AmbigAccentPart & " (Pres.)"
                        If pars(1) = 1 Then latq = latq & AmbigAccentPart & " (Fut.)"
                        If pars(1) = 4 Then latq = latq & AmbigAccentPart & " (Fut.P.)"
                    Else
                        latq = latq & AmbigAccentPart & " (Indic.)"
                    End If

                End If

                If pars(2) = 1 Then latq = latq & AmbigAccentPart & " (Subj.)"

                Exit Sub
            End If
        End If

        If ((moodopt And 1) And _
                     ((voicopt And 2) = 2 Or (voicopt And 4) = 4 Or _
                     ((voicopt And 1) = 1 And voc(0) = "prosum")) And _
                     (tensopt And 3) = 3) And _
                     (pars(2) = 0 And (pars(3) >= 1 Or pars(3) = 0 And _
                     voc(0) = "prosum") And pars(1) <= 1 And pars(0) = 1) And _
                     (C = 2 Or voc(0) = "prosum") Then

            If pars(1) = 0 And Not voc(0) = "prosum" Then _
                            latq = latq & AmbigAccentPart & " (Pres.)"
            If pars(1) = 1 Then latq = latq & AmbigAccentPart & " (Fut.)"
            LatAmbigVerbs(AmbigAccentPart)

        ElseIf (moodopt And 12) = 12 _
              And ((pars(2) = 2 And pars(3) = 1 And pars(0) = 8) _
              Or (pars(2) = 3 And pars(3) = 0)) And pars(1) = 0 Then

            If pars(2) = 2 Then latq = latq & AmbigAccentPart & "!"
            LatAmbigVerbs(AmbigAccentPart)

        ElseIf ((moodopt And 5) = 5) And (pars(3) = 1 And pars(1) = 0 And _
              ((pars(2) = 2 And pars(0) = 9) Or (pars(2) = 0 _
              And pars(0) = 6))) Then

            If pars(2) = 2 Then latq = latq & AmbigAccentPart & "!"
            LatAmbigVerbs(AmbigAccentPart)

        ElseIf (voc(0) = voc(1) Or Right(voc(0), 4) = "fodi" _
            Or Right(voc(0), 4) = "fugi" _
            Or Right(voc(0), 4) = "veni") And (tensopt And 9) = 9 Then

            If ((moodopt And 9) = 9) And ((voicopt And 3) = 3) And _
                    (pars(2) = 0 And pars(1) = 3 And pars(3) = 0 _
                    And pars(0) = 0 Or pars(2) = 3 And pars(1) = 0 _
                    And pars(3) = 1) And Not Right(voc(0), 4) = "veni" Then
                If pars(2) = 0 Then latq = latq & AmbigAccentPart & " (Indic.)"
                If pars(2) = 3 Then latq = latq & AmbigAccentPart & " (Infin.)"
            ElseIf (moodopt And 1) And ((voicopt And 1) And _
                  pars(2) = 0 And (pars(1) = 0 Or pars(1) = 3) _
                  And pars(3) = 0 And pars(0) >= 2 _
                  And pars(0) <= 5) Then

                ' e.g. fugio
                If pars(1) = 0 Then latq = latq & AmbigAccentPart & " (Pres.)"
                If pars(1) = 3 Then _
                    latq = latq & AmbigAccentPart & " (Perf.)"

            End If
            LatAmbigVerbs(AmbigAccentPart)

        Else
            LatAmbigVerbs(AmbigAccentPart)
        End If
    End Sub

    Private Sub LatAmbigVerbs(ByVal colcode As String)
        ' Adds the dictionary form to Latin forms shared by two different verbs

        If (Right(voc(0), 3) = "sum" Or Right(voc(0), 3) = "edo") And _
             (moodopt And 5) = 5 And _
             pars(1) = 0 And ((pars(2) = 2 And pars(0) = 8) Or (pars(2) = 0 _
                                And pars(0) = 1)) Then

            ' es (sum / edo)
            If pars(2) = 2 Then : latq = latq & colcode & "! (" & voc(0) & ")"
            End If
        Else

            ' verbs sum,edo
            If ((voc(0) = "sum" Or voc(0) = "edo") And _
                     (latambigverb And 2) And (pars(1) = 0 And (pars(2) = 0 And _
                     (pars(0) >= 1 And pars(0) <= 4 Or pars(0) = 6) Or pars(2) = 3) Or _
                     pars(2) = 1 And pars(1) = 2 And pars(3) = 0)) Then
                latq = latq & colcode & " (" & voc(0) & ")"
            ElseIf ((voc(0) = "fi" Or (voc(0) = "faci" And pars(3) = 1)) And (latambigverb And 1)) Then

                ' facio, fio
                latq = latq & colcode & " (" & voc(0) & "o)"
            ElseIf ((voc(0) = "vide" Or voc(0) = "vis") And (latambigverb And 4) _
                    And ((pars(1) >= 3 And pars(3) = 1) Or (pars(1) = 1 _
                    And (pars(2) = 3 Or pars(2) = 4)))) Then

                ' video, viso
                latq = latq & colcode & " (" & voc(0) & "o)"

            ElseIf ((voc(0) = "suffero" Or voc(0) = "toll") _
                    And (latambigverb And 8) And ((pars(1) >= 3 Or _
                    pars(1) = 1 And (pars(2) = 3 Or pars(2) = 4)))) Then

                latq = latq & colcode & " (" & voc(0)
                If voc(0) = "toll" Then : latq = latq & "o"
                End If
                latq = latq & ")"

            ElseIf (voc(0) = "ed" Or voc(0) = "edo") And (latambigverb And 16) _
                  And (pars(3) = 0 And ((pars(2) = 0 And (pars(1) = 0 _
                  And (pars(0) = 0 Or pars(0) = 5 Or pars(0) = 7) Or pars(1) = 1 _
                  Or pars(1) = 2) Or (pars(2) = 1 And pars(1) = 0)) Or _
                  (pars(3) = 1 And pars(2) = 5))) Then

                ' edo
                latq = latq & colcode & " (= "
                If voc(0) = "edo" Then : latq = latq & "eat)"
                Else : latq = latq & "give out)"
                End If

            ElseIf ((voc(0) = "prosum" Or voc(0) = "prod") And _
                       (latambigverb And 32) And pars(0) = 1 And _
                       (pars(1) <= 1 And Not (pars(3) = 0 And pars(1) = 0 And _
                       voc(0) = "prod")) And pars(2) = 0) Then

                latq = latq & colcode & " (" & voc(0)
                If voc(0) = "prod" Then : latq = latq & "o"
                End If
                latq = latq & ")"
            ElseIf ((voc(0) = "cad" Or voc(0) = "caed") And (latambigverb And 64) _
                           And (pars(1) >= 3) And pars(3) = 0) Then
                latq = latq & colcode & " (" & voc(0) & "o)"
            ElseIf ((voc(0) = "contine" Or voc(0) = "contend" And Left(voc(2), 1) <> "*") _
                            And (latambigverb And 128) And _
                            (pars(1) >= 3 And pars(3) = 1 Or _
                            (pars(1) = 1 And (pars(2) = 3 Or pars(2) = 4)))) Then
                latq = latq & colcode & " (" & voc(0) & "o)"
            ElseIf ((voc(0) = "pati" Or voc(0) = "pand") And (latambigverb And 256) _
                    And (pars(1) >= 3 And pars(3) >= 1 Or _
                    (pars(1) = 1 And (pars(2) = 3 Or pars(2) = 4)))) Then

                latq = latq & colcode & " (" & voc(0)
                If voc(0) = "pati" Then : latq = latq & "or)"
                Else : latq = latq & "o)"
                End If
            ElseIf ((voc(0) = "vert" Or voc(0) = "verr") And (latambigverb And 512) _
                    And (pars(1) >= 3 And pars(3) = 1 Or _
                    pars(1) = 1 And (pars(2) = 3 Or pars(2) = 4))) Then

                latq = latq & colcode & " (" & voc(0) & "o)"

            ElseIf ((voc(0) = "da" Or voc(0) = "ded") And (latambigverb And 1024) _
                    And pars(0) >= 2 And pars(0) <= 5 _
                    And pars(2) = 0 And pars(3) = 0 _
               And (pars(1) = 0 And voc(0) = "ded" Or pars(1) = 3 And _
               voc(0) = "da")) Then
                latq = latq & colcode & " ("
                If voc(0) = "da" Then : latq = latq & "do)"
                Else : latq = latq & "dedo)"
                End If
            ElseIf ((voc(0) = "fric" Or voc(0) = "frig") And (latambigverb And 2048) _
                And (pars(1) >= 3 And pars(3) = 1 Or pars(1) = 1 _
                And (pars(2) = 3 Or pars(2) = 4))) Then

                latq = latq & colcode & " (" & voc(0) & "o)"

            ElseIf ((voc(0) = "frige" Or voc(0) = "frig") And (latambigverb And 4096) _
                  And ((pars(1) = 0 And pars(2) = 3 And pars(3) = 0) _
                  Or (pars(0) >= 1 And (pars(1) = 0 And voc(0) = "frige" Or pars(1) = 1 _
                 And voc(0) = "frig")))) Then

                latq = latq & colcode & " (" & voc(0) & "o)"
            ElseIf ((voc(0) = "consta" Or voc(0) = "consist") And (latambigverb And 8192) _
                    And (pars(1) >= 3 And pars(3) = 0)) Then

                latq = latq & colcode & " (cons"

                If voc(0) = "consta" Then : latq = latq & "to)"
                Else : latq = latq & "isto)"
                End If

            ElseIf ((voc(0) = "persta" Or voc(0) = "persist") And (latambigverb And 16384) _
                    And (pars(1) >= 3 And pars(3) = 0)) Then

                latq = latq & colcode & " (pers"

                If voc(0) = "persta" Then : latq = latq & "to)"
                Else : latq = latq & "isto)"
                End If

            ElseIf ((voc(0) = "insta" Or voc(0) = "insist") And (latambigverb And 32768) _
                    And (pars(1) >= 3 And pars(3) = 0)) Then

                latq = latq & colcode & " (ins"

                If voc(0) = "insta" Then : latq = latq & "to)"
                Else : latq = latq & "isto)"
                End If

            ElseIf ((voc(0) = "appella" Or voc(0) = "appell") And (latambigverb And 65536) _
                    And pars(0) >= 1 And ((pars(1) = 0 And pars(2) = 1) Or _
                    (pars(1) = 0 And pars(2) = 0 And voc(0) = "appella") Or _
                    (pars(1) = 1 And pars(2) = 0 And voc(0) = "appell"))) Then

                latq = latq & colcode & " (Conj. "

                If voc(0) = "appella" Then : latq = latq & "1)"
                Else : latq = latq & "3)"
                End If

            ElseIf ((voc(0) = "funda" Or voc(0) = "fund") And (latambigverb And 131072) _
                    And pars(0) >= 1 And ((pars(1) = 0 And pars(2) = 1) Or _
                    (pars(1) = 0 And pars(2) = 0 And voc(0) = "funda") Or _
                    (pars(1) = 1 And pars(2) = 0 And voc(0) = "fund"))) Then

                latq = latq & colcode & " (Conj. "

                If voc(0) = "funda" Then : latq = latq & "1)"
                Else : latq = latq & "3)"
                End If

            ElseIf ((voc(0) = "dica" Or voc(0) = "dic") And (latambigverb And 262144) _
                    And pars(0) >= 1 And ((pars(1) = 0 And pars(2) = 1) Or _
                    (pars(1) = 0 And pars(2) = 0 And voc(0) = "dica") Or _
                    (pars(1) = 1 And pars(2) = 0 And voc(0) = "dic"))) Then

                latq = latq & colcode & " (Conj. "

                If voc(0) = "dica" Then : latq = latq & "1)"
                Else : latq = latq & "3)"
                End If

            ElseIf ((voc(0) = "educa" Or voc(0) = "educ") And (latambigverb And 524288) _
                    And pars(0) >= 1 And ((pars(1) = 0 And pars(2) = 1) Or _
                    (pars(1) = 0 And pars(2) = 0 And voc(0) = "educa") Or _
                    (pars(1) = 1 And pars(2) = 0 And voc(0) = "educ"))) Then

                latq = latq & colcode & " (Conj. "

                If voc(0) = "educa" Then : latq = latq & "1)"
                Else : latq = latq & "3)"
                End If

            ElseIf ((voc(0) = "manda" Or voc(0) = "mand") And (latambigverb And 1048576) _
                    And pars(0) >= 1 And ((pars(1) = 0 And pars(2) = 1) Or _
                    (pars(1) = 0 And pars(2) = 0 And voc(0) = "manda") Or _
                    (pars(1) = 1 And pars(2) = 0 And voc(0) = "mand"))) Then

                latq = latq & colcode & " (Conj. "

                If voc(0) = "manda" Then : latq = latq & "1)"
                Else : latq = latq & "3)"
                End If

            ElseIf ((voc(0) = "indica" Or voc(0) = "indic") And (latambigverb And 2097152) _
                    And pars(0) >= 1 And ((pars(1) = 0 And pars(2) = 1) Or _
                    (pars(1) = 0 And pars(2) = 0 And voc(0) = "indica") Or _
                    (pars(1) = 1 And pars(2) = 0 And voc(0) = "indic"))) Then

                latq = latq & colcode & " (Conj. "

                If voc(0) = "indica" Then : latq = latq & "1)"
                Else : latq = latq & "3)"
                End If

            ElseIf ((voc(0) = "veneo" Or voc(0) = "veni") And (latambigverb And 4194304) _
                And pars(1) = 0 And pars(3) = 0 And (pars(2) = 0 And pars(0) >= 1 And pars(0) <= 6 Or pars(2) = 2 Or pars(2) = 3)) Then
                latq = latq & colcode & " (ven"
                If voc(0) = "veneo" Then : latq = latq & "eo)"
                Else : latq = latq & "io)"
                End If

            ElseIf ((voc(0) = "cern" Or voc(0) = "cresc") And (latambigverb And 8388608) _
                    And (pars(1) >= 3) And pars(3) = 0) Then

                latq = latq & colcode & " (" & voc(0) & "o)"
            ElseIf ((voc(0) = "decern" Or voc(0) = "decresc") And (latambigverb And 16777216) _
                    And (pars(1) >= 3) And pars(3) = 0) Then

                latq = latq & colcode & " (" & voc(0) & "o)"
            ElseIf ((voc(0) = "mulce" Or voc(0) = "mulge") And (latambigverb And 33554432) _
                   And (pars(1) >= 3) And pars(3) = 0) Then

                latq = latq & colcode & " (" & voc(0) & "o)"

            End If
        End If

    End Sub

    '########################################################################################################' 
    '                               SUBROUTINE VocabRead( C,W )                                              '
    '########################################################################################################'
    Private Sub VocabRead(ByVal C As Short, ByVal W As Short)
        ' Copies vocabulary entry W into voc() and sets the flags of the verb

        Dim G, M, MN As Short
        For MN = 0 To 5 : voc(MN) = word(W, MN) : Next MN

        ' Anything after the first word of the meaning is kept in prep
        G = InStr(voc(3), " ")
        prep = ""
        If G > 1 Then prep = Mid(voc(3), G) : voc(3) = Left(voc(3), G - 1)

        ' semi-deponent if the 2nd part is +
        semidep = False
        If voc(1) = "+" Then semidep = True

        reflexive = False
        If Left(voc(0), 3) = "se " Then
            reflexive = True
            voc(0) = Mid(voc(0), 4)
        End If

        ' impersonal passive if the stem ends in ~
        impersonalpassive = False
        If Right(voc(0), 1) = "~" And Not (semidep Or voc(1) = "-") Then impersonalpassive = True

        ' nopassive: 0 = passive possible, 1 = no passive, 2 = supine marked with $
        nopassive = 0
        If voc(2) = "-" Or Left(voc(2), 1) = "*" Or reflexive Then nopassive = 1
        If Left(voc(2), 1) = "$" Then nopassive = 2

        nopassiveperfect = False
        If voc(2) = "~" Then nopassiveperfect = True

        ' remove markers from the end of the stem
        If Right(voc(0), 1) = "~" Or Right(voc(0), 1) = "#" _
            Or Right(voc(0), 1) = "%" Then voc(0) = Left(voc(0), Len(voc(0)) - 1)

        ' Default perfect stem for conjugations 1, 4 and mixed: present stem + v
        If voc(1) = "" And (C = 0 Or C = 3 Or C = 4) Then voc(1) = voc(0) & "v"

        ' Default perfect stem for conjugation 2: present stem without e + u
        If voc(1) = "" And C = 1 Then voc(1) = Left(voc(0), Len(voc(0)) - 1) & "u"

        ' Default supine stems
        If (voc(2) = "" Or voc(2) = "*" Or voc(2) = "$") _
            And (C = 0 Or C = 3 Or C = 4) Then voc(2) = voc(2) & voc(0) & "t"

        If (voc(2) = "" Or voc(2) = "*" Or voc(2) = "$") _
            And C = 1 Then voc(2) = voc(2) & Left(voc(0), Len(voc(0)) - 1) & "it"

        ' Default English past forms
        If voc(4) = "" And Right(voc(3), 1) = "y" And _
                 InStr("aeiou", Mid(voc(3), Len(voc(3)) - 1, 1)) = 0 _
               Then

            voc(4) = Left(voc(3), Len(voc(3)) - 1) & "ied" : voc(5) = voc(4)
        End If


        If voc(4) = "" And Right(voc(3), 1) = "e" Then
            voc(4) = voc(3) & "d" : voc(5) = voc(4)

        End If
        If voc(4) = "" Then voc(4) = voc(3) & "ed" : voc(5) = voc(4)

        ' Entries that are only markers are left empty
        For M = 0 To 5

            If word(W, M) = "-" Or word(W, M) = "+" Or word(W, M) = "~" _
                Then voc(M) = ""

        Next M

    End Sub

    Private Function RemoveSpaces(ByRef item As String) As String
        Dim MR As Short, N As Short
        item = Trim(item)

        MR = Len(item)
        For N = 1 To MR

5:          If Mid(item, N, 2) = "  " Then _
             item = Left(item, N - 1) & Mid(item, N + 1)

            If Mid(item, N, 2) = "  " Then GoTo 5

        Next N


        item = Replace(item, " !", "!")
        Return item

    End Function

    '########################################################################################################'
    '                               FUNCTION RemoveSquareBrackets$(ByRef item AS STRING) AS STRING            '
    '########################################################################################################'
    Private Function RemoveSquareBrackets(ByRef item As String) As String
        ' REMOVE [abl. with, including, etc.] FROM ITEM$ AND RETURN THE RESULT TO ITEM$
        Dim MR As Short, MS As Short
        MR = InStr(item, "\cf13 [") : MS = InStr(item, "]\cf0")
        If MR = 0 Or MS = 0 Or MS < MR Then Return item
        item = Left(item, MR - 2) & Mid(item, MS + 5)
        Return Trim(item)
    End Function
    '########################################################################################################'
    '                               SUBROUTINE LoadScores                                                    ' 
    '########################################################################################################'
    Sub LoadScores()
        If Not FileExist(highf1) Then ZeroTopTen()
        LoadTop10()
        If Not FileExist(highf2) Then ZeroTop250()
        LoadTop250()
    End Sub

    '########################################################################################################'
    '                              SUBROUTINE LoadTop10                                                '
    '########################################################################################################'
    Sub LoadTop10()

        If Not FileExist(highf1) Then ZeroTopTen()

        Dim M As Short, X As String
        Dim stream_reader As StreamReader

        Do
            On Error Resume Next
            DoEvents()
            Cursor.Current = Cursors.AppStarting
            stream_reader = New StreamReader(highf1)
        Loop Until Err.Number < 52 Or Err.Number > 76
        Cursor.Current = Cursors.Default
        If Err.Number Then
            MessageE.UserMInfo.Text = "Error " & Err.Number & " : " & _
                Err.Description & crasherror
            MessageE.Show() : End
        Else
            Err.Clear()
        End If

        For M = 1 To 4
            X = stream_reader.ReadLine
        Next M

        For M = 0 To 9
            X = stream_reader.ReadLine : top10(M, 0) = Trim(Mid(X, 5, 20))
            HighScore.Controls("_UserName_" & M).Text = top10(M, 0)
            top10(M, 1) = Trim(Mid(X, 27, 15))
            HighScore.Controls("_UserScoreDate_" & M).Text = _
                    Mid(top10(M, 1), 8)
            top10(M, 2) = Trim(Mid(X, 43, 12))
            HighScore.Controls("_UserScore_" & M).Text = top10(M, 2)
            top10(M, 3) = Trim(Mid(X, 58, 9))
            HighScore.Controls("_UserResult_" & M).Text = top10(M, 3)
            top10(M, 4) = Trim(Mid(X, 70, 39))
            If (top10(M, 5) = "1") Then
                HighScore.Controls("_UserName_" & M).ForeColor = _
                    Color.Red
            End If
        Next M
        stream_reader.Close()

    End Sub

    '########################################################################################################'
    '                              SUBROUTINE LoadTop250                                                '
    '########################################################################################################'
    Sub LoadTop250()

        If Not FileExist(highf2) Then ZeroTop250()

        Dim M As Short, X, Y As String
        Dim stream_reader As StreamReader

        Do
            On Error Resume Next
            DoEvents()
            Cursor.Current = Cursors.AppStarting
            stream_reader = New StreamReader(highf2)
        Loop Until Err.Number < 52 Or Err.Number > 76
        Cursor.Current = Cursors.Default

        If Err.Number Then
            MessageE.UserMInfo.Text = "Error " & Err.Number & " : " & _
                Err.Description & crasherror
            MessageE.Show() : End
        Else
            Err.Clear()
        End If

        For M = 1 To 4
            X = stream_reader.ReadLine
        Next M

        X = "Overall Top 250 Scores" & ControlChars.CrLf & ControlChars.CrLf
        For M = 0 To 249
            top250(M) = stream_reader.ReadLine()
            Y = Left(top250(M), 27) & Mid(top250(M), 35, 34)
            X = X & Y & ControlChars.CrLf
        Next M
        HighScore.TopTotals.Text = X
        stream_reader.Close()

    End Sub

    '########################################################################################################'
    '                              SUBROUTINE ZeroTopTen                                               '
    '########################################################################################################'
    Sub ZeroTopTen()

        Dim M As Short

        For M = 0 To 9
            HighScore.Controls("_UserName_" & M).Text = "Latin Verb Master"
            HighScore.Controls("_UserName_" & M).ForeColor = Color.Blue
            HighScore.Controls("_UserScoreDate_" & M).Text = _
                Format(Today, "dd-MM-yy")
            HighScore.Controls("_UserScore_" & M).Text = "0"
            HighScore.Controls("_UserResult_" & M).Text = "0/0"
            top10(M, 0) = "" : top10(M, 1) = "" : top10(M, 2) = "0"
            top10(M, 3) = "0/0" : top10(M, 4) = "" : top10(M, 5) = "0"
        Next M

        Dim M0 As String, stream_writer As StreamWriter
        ' A missing high score folder is made here: the loop below would retry its error for ever.
        Directory.CreateDirectory(Left(highf1, InStrRev(highf1, "\")))
        Do
            On Error Resume Next
            DoEvents()
            Cursor.Current = Cursors.AppStarting
            stream_writer = New StreamWriter(highf1)
        Loop Until Err.Number < 52 Or Err.Number > 76

        Cursor.Current = Cursors.Default
        If Err.Number Then
            MessageE.UserMInfo.Text = "Error " & Err.Number & " : " & _
                        Err.Description & crasherror
            MessageE.Show() : End
        Else
            Err.Clear()
        End If
        stream_writer.WriteLine("LATIN VERB MASTER " & _
            "TOP 10 SCORES ON   " & highheader)
        stream_writer.WriteLine("Updated at " & Format(TimeOfDay, _
            "HH:mm") & " on " & Format(Today, "dd-MM-yy"))
        stream_writer.WriteLine("")
        stream_writer.WriteLine("")
        For M = 1 To 10
            M0 = Trim(Str(M))
            stream_writer.WriteLine(Space(2 - Len(M0)) & M0 & _
            "  Latin Verb Master" & Space(5) & Format(TimeOfDay, "HH:mm") _
                & "  " & Format(Today, "dd-MM-yy") & _
                 Space(12) & "0" & Space(9) & "0/0")
        Next M
        stream_writer.Close()

    End Sub

    '########################################################################################################'
    '                              SUBROUTINE ZeroTop250                                               '
    '########################################################################################################'
    Sub ZeroTop250()

        Dim M As Short, M0 As String, stream_writer As StreamWriter
        Do
            On Error Resume Next
            DoEvents()
            Cursor.Current = Cursors.AppStarting
            stream_writer = New StreamWriter(highf2)
        Loop Until Err.Number < 52 Or Err.Number > 76

        Cursor.Current = Cursors.Default
        If Err.Number Then
            MessageE.UserMInfo.Text = "Error " & Err.Number & " : " & _
                        Err.Description & crasherror
            MessageE.Show() : End
        Else
            Err.Clear()
        End If

        stream_writer.WriteLine("LATIN VERB MASTER " & _
            "TOP 250 SCORES ON   " & highheader)
        stream_writer.WriteLine("Updated at " & Format(TimeOfDay, _
            "HH:mm") & " on " & Format(Today, "dd-MM-yy"))
        stream_writer.WriteLine("")
        stream_writer.WriteLine("")
        For M = 1 To 250
            M0 = Trim(Str(M))
            stream_writer.WriteLine(Space(3 - Len(M0)) & M0 & _
            Space(2) & "Latin Verb Master" & Space(5) & Format(TimeOfDay, "HH:mm") _
                & "  " & Format(Today, "dd-MM-yy") & _
                 Space(2) & "            0" & Space(2) & "      0/0")
        Next M
        stream_writer.Close()

    End Sub
    '########################################################################################################'
    '                              SUBROUTINE UpdateHighScores                                               '
    '########################################################################################################'
    Sub UpdateHighScores(ByVal N As Short)
        Dim M, M0, N0, N2, N3 As Short, pcode As String
        Dim msg, totalstr, choicestr, resultstr, numberstr, timestr As String
        Dim scoreadded, placed, warned As Boolean
        Dim stream_writer As StreamWriter
        Dim f As Form = Test
        If N = 1 Then f = TestMC
        If N = 2 Then f = TestAll
        If N = 3 Then f = TestPP
        If N = 4 Then f = TestTrans

        prevscore = "Last " & scoredisp
        prevtotalscore = "Last Score  : " & Trim(Str(totalscore))

        msg = "Your score would make the high score table but will not be added because you must answer at least 5 questions and get at least two thirds (67%) of your answers right."
        scoreadded = False
        warned = False
        resultstr = Trim(Str(score)) & "/" & Trim(Str(asked))
        choicestr = "m" : numberstr = "" : pcode = ""
        If testopt >= 1 Then
            choicestr = "t"
            If testopt >= 2 Then
                choicestr = "a"
                If testopt >= 3 Then
                    choicestr = "p"
                    If testopt = 4 Then choicestr = "c"
                End If
            End If
        End If

        timestr = "u"
        If timeopt >= 1 Then
            timestr = "e"
            If timeopt = 2 Then timestr = "h"
        End If
        numberstr = Trim(Str(nw))
        totalstr = tenseschosen() & " " & moodschosen() & " " & _
                           voiceschosen() & " " & conjschosen()
        If paraopt = 1 Then
            N0 = InStr(conjschosen, " ")
            If N0 = 0 Then
                numberstr = "12"
            Else
                numberstr = (N0 - 1).ToString
            End If
        End If
        pcode = choicestr & timestr & " " & totalstr & Space(5 - Len(numberstr)) & numberstr
        placed = False

        ' TURN OFF EXISTING FLAGS
        For M = 0 To 9
            If top10(M, 5) = "1" Then
                top10(M, 5) = "0"
                HighScore.Controls.Find("_UserName_" & M, True)(0).ForeColor = Color.Blue
            End If
        Next M
        LoadScores()


        ' LOOK FOR OVERALL TOP TEN SCORE
        For M = 0 To 9
            If totalscore > Val(top10(M, 2)) Then
                If score < asked * 2 / 3 Or asked < 5 Then
                    warned = True
                    If Not nosound Then
                        My.Computer.Audio.Stop()
                        My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, _
                        AudioPlayMode.Background)
                    End If
                    MessageHs.UserMInfo.Text = msg : MessageHs.ShowDialog()
                    Exit For
                Else
                    ' note position (N2) where CURRENT SCORE should be placed.
                    N2 = M : placed = True : scoreadded = True : Exit For
                End If
            End If
        Next M

        ' INSERT highscore AND SHIFT LOWER SCORE INFO DOWN 1 POSITION
        If placed Then
            N3 = N2 - CShort((N2 = 0))
            For M = 9 To N3 Step -1
                For M0 = 0 To 4
                    top10(M, M0) = top10(M - 1, M0)
                Next M0
            Next M
            top10(N2, 0) = Trim(nameofuser)
            top10(N2, 1) = Format(TimeOfDay, "HH:mm") & "  " & Format(Today, "dd-MM-yy")
            top10(N2, 2) = Trim(Str(totalscore))
            top10(N2, 3) = resultstr : top10(N2, 4) = pcode : top10(N2, 5) = "1"

            Do
                On Error Resume Next
                DoEvents()
                Cursor.Current = Cursors.AppStarting
                stream_writer = New StreamWriter(highf1)
            Loop Until Err.Number < 52 Or Err.Number > 76

            Cursor.Current = Cursors.Default
            If Err.Number Then
                MessageE.UserMInfo.Text = "Error " & _
                    Err.Number & " : " & Err.Description & crasherror
                MessageE.Show() : End
            Else
                Err.Clear()
            End If

            stream_writer.WriteLine("LATIN VERB MASTER TOP 10 SCORES ON   " & _
                        highheader)
            stream_writer.WriteLine("Updated at " & Format(TimeOfDay, _
                "HH:mm") & " on " & Format(Today, "dd-MM-yy"))
            stream_writer.WriteLine("")
            stream_writer.WriteLine("")
            For M = 0 To 9
                msg = Trim(Str(M + 1))
                stream_writer.WriteLine(Space(2 - Len(msg)) & msg & "  " & _
                    top10(M, 0) & Space(22 - Len(top10(M, 0))) & _
                    top10(M, 1) & Space(13 - Len(top10(M, 2))) & _
                    top10(M, 2) & Space(12 - Len(top10(M, 3))) & _
                    top10(M, 3) & "   " & top10(M, 4))
            Next M
            stream_writer.Close()
        End If

        placed = False
        For M = 0 To 249
            If totalscore > Val(Mid(top250(M), 47, 11)) Then
                ' Postpone confirmation message to after overall top 10 message
                If score < asked * 2 / 3 Or asked < 5 Then
                    If Not warned Then
                        If Not nosound Then
                            My.Computer.Audio.Stop()
                            My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, _
                            AudioPlayMode.Background)
                        End If
                        MessageHs.UserMInfo.Text = msg : MessageHs.ShowDialog()
                    End If
                Else
                    N2 = M : placed = True : scoreadded = True : Exit For
                End If
                Exit For
            End If
        Next M

        If placed Then
            N3 = N2 - CShort((N2 = 0))
            For M = 249 To N3 Step -1
                numberstr = Trim(Str(Val(Left(top250(M), 3))))
                top250(M) = Space(3 - Len(numberstr)) & numberstr & Mid(top250(M - 1), 4)
            Next M
            numberstr = Trim(Str(N2 + 1))
            top250(N2) = Space(3 - Len(numberstr)) & numberstr & "  " & _
                     nameofuser & Space(22 - Len(nameofuser)) & _
                     Format(TimeOfDay, "HH:mm") & "  " & Format(Today, "dd-MM-yy") & _
                     Space(15 - Len(Trim(Str(totalscore)))) & _
                     Trim(Str(totalscore)) & Space(11 - Len(resultstr)) & _
                     resultstr & "   " & pcode

            Do
                On Error Resume Next
                DoEvents()
                Cursor.Current = Cursors.AppStarting
                stream_writer = New StreamWriter(highf2)
            Loop Until Err.Number < 52 Or Err.Number > 76

            Cursor.Current = Cursors.Default
            If Err.Number Then
                MessageE.UserMInfo.Text = "Error " & Err.Number & " : " & _
                    Err.Description & crasherror
                MessageE.Show() : End
            Else
                Err.Clear()
            End If

            stream_writer.WriteLine("LATIN VERB MASTER TOP 250 SCORES ON   " & _
                        highheader)
            stream_writer.WriteLine("Updated at " & Format(TimeOfDay, _
                "HH:mm") & " on " & Format(Today, "dd-MM-yy"))
            stream_writer.WriteLine("")
            stream_writer.WriteLine("")
            For M = 0 To 249
                stream_writer.WriteLine(top250(M))
            Next M
            stream_writer.Close()
        End If

        If scoreadded Then

            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_APPLAUSE01, _
                                    AudioPlayMode.WaitToComplete)
            End If
            For M = 0 To 2 Step 2
                WellDone.Controls.Find("_Message_" & M, True)(0).Text = "Well done!" & _
                    ControlChars.Cr & "You're in the top 10."
            Next M
            For M = 1 To 3 Step 2
                WellDone.Controls.Find("_Message_" & M, True)(0).Text = _
                    "View high scores from the Setup panel."
                WellDone.Controls.Find("_Message_" & M, True)(0).Visible = True
            Next M
            WellDone.ShowDialog()
        ElseIf score = asked And score >= 10 Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_APPLAUSE01, _
                                   AudioPlayMode.WaitToComplete)
            End If

            For M = 0 To 2 Step 2
                WellDone.Controls.Find("_Message_" & M, True)(0).Text = "Well done!" & _
                    ControlChars.Cr & "You got everything right" & ControlChars.Cr & _
                    "(though you didn't make it into the top 10)."
            Next M
            For M = 1 To 3 Step 2
                WellDone.Controls.Find("_Message_" & M, True)(0).Visible = False
            Next M
            WellDone.ShowDialog()
        End If

    End Sub
    '########################################################################################################'
    '                               FUNCTION tenseschosen AS STRING                                               '
    '########################################################################################################'
    Function tenseschosen() As String
        Dim M As Short, codes As String = ""
        If Not testopt = 3 Then
            For M = 0 To 5
                If (tensopt And CLng(2 ^ M)) Then _
                            codes = codes & Mid("pfirul", M + 1, 1)
            Next M
        End If
        Return codes & Space(6 - Len(codes))
    End Function
    '########################################################################################################'
    '                               FUNCTION conjschosen AS STRING                                               '
    '########################################################################################################'
    Function conjschosen() As String
        Dim M As Short, codes As String = ""
        For M = 0 To 11
            If (conjopt And CLng(2 ^ M)) Then _
                   codes = codes & Mid("12345spefvnm", M + 1, 1)
        Next M
        codes = codes & Space(12 - Len(codes))
        If paraopt = 1 Then
            codes = codes & "P"
        End If
        Return codes & Space(13 - Len(codes))
    End Function
    '########################################################################################################'
    '                               FUNCTION moodschosen AS STRING                                               '
    '########################################################################################################'
    Function moodschosen() As String
        Dim M As Short, codes As String = ""
        If Not testopt = 3 Then
            For M = 0 To 5
                If (moodopt And CLng(2 ^ M)) Then _
                       codes = codes & Mid("isvfp", M + 1, 1)
            Next M
        End If
        Return codes & Space(5 - Len(codes))
    End Function
    '########################################################################################################'
    '                               FUNCTION voiceschosen AS STRING                                               '
    '########################################################################################################'
    Function voiceschosen() As String
        Dim M As Short, codes As String = ""
        If Not testopt = 3 Then
            For M = 0 To 2
                If (voicopt And CLng(2 ^ M)) Then _
                        codes = codes & Mid("apd", M + 1, 1)
            Next M
        End If
        Return codes & Space(3 - Len(codes))
    End Function
    '########################################################################################################' 
    '                               SUBROUTINE Get_User_Name                                          '
    '########################################################################################################' 
    Sub Get_User_Name()
        ' USERNAME
        Dim nm_text As String = New String(" "c, 25)   ' STRING TO RECEIVE USER NAME
        Dim nm_length As Integer = 25      ' SIZE OF STRING
        GetUserName(nm_text, nm_length)
        nameofuser = Left(nm_text, InStr(nm_text, ControlChars.NullChar) - 1)
        If Trim(nameofuser) = "" Then nameofuser = "Anonymous"
        If usernameformat = "ULU" Then
            nameofuser = UCase(Left(nameofuser, 1)) & LCase(Mid(nameofuser, 2, Len(nameofuser) - 2)) & UCase(Right(nameofuser, 1))
        ElseIf usernameformat = "UL" Then
            nameofuser = UCase(Left(nameofuser, 1)) & LCase(Mid(nameofuser, 2))
        ElseIf usernameformat = "L" Then
            nameofuser = LCase(nameofuser)
        Else
            nameofuser = UCase(nameofuser)
        End If
    End Sub
    '########################################################################################################'
    '                                   SUBROUTINE LoadPlayMidi'
    '########################################################################################################'
    Sub LoadPlayMidi()
        ' Selects a random midi file to play.
        ' Reads start and end points and passes those values and the name of the midi file
        ' to the playmidi function.
        Dim R, Nfiles As Short, Mstring, fn, fn2, MS2 As String, sr As StreamReader
        Dim evrepeat As Boolean = False
        If nomusic Then Return
        SoundPlayer.StopMidi()
        fn2 = (My.Application.Info.DirectoryPath) & "\Files\Midi\midi"
        Nfiles = 0
        If FileExist(fn2 & "00.mid") Then
            evrepeat = True
            Do
                DoEvents()
                Nfiles = Nfiles + 1
                MS2 = New String("0"c, 2 - Len(Trim(Str(Nfiles)))) & Trim(Str(Nfiles))
                fn = fn2 & MS2 & ".mid"
            Loop Until Not FileExist(fn)
            R = Int(Rnd() * Nfiles)
            MS2 = New String("0"c, 2 - Len(Trim(Str(R)))) & Trim(Str(R))
            fn = fn2 & MS2 & ".mid" : Mstring = fn2 & MS2 & ".txt"
            midiplayed = fn
            midistartpoint = "" : midiendpoint = ""
            If FileExist(Mstring) Then
                sr = New StreamReader(Mstring)
                If Not sr.EndOfStream Then midistartpoint = sr.ReadLine
                If Not sr.EndOfStream Then midiendpoint = sr.ReadLine
                sr.Close()
            End If
            If Val(midistartpoint) < 1 Then midistartpoint = ""
            If Val(midiendpoint) <= Val(midistartpoint) Then midiendpoint = ""
            SoundPlayer.PlayMidi(midiplayed, midistartpoint, midiendpoint)
        End If
    End Sub

    Public Function StripRTFcodes(ByVal T As String) As String
        ' Knocks out basic RTF formatting codes for viewitems etc. 
        ' N.B. Doesn't handle \par inside {\u...\-}'.
        Dim N1, N2 As Short, S As String
        ' Carriage return
        T = Replace(T, "\par ", vbCrLf)
        ' BOLD

        T = Replace(T, "\b0 ", "") : T = Replace(T, "\b ", "")

        ' ITALICS
        T = Replace(T, "\i0 ", "") : T = Replace(T, "\i ", "")

        ' UNDERLINE
        T = Replace(T, "\ul0 ", "")
        T = Replace(T, "\ul ", "") : T = Replace(T, "\uld ", "")
        T = Replace(T, "\uldash ", "") : T = Replace(T, "\uldashd ", "")
        T = Replace(T, "\uldashdd ", "") : T = Replace(T, "\ulwave ", "")
        ' SUPERSCRIPT/SUBSCRIPT
        T = Replace(T, "\super ", "") : T = Replace(T, "\sub ", "")
        T = Replace(T, "\nosupersub ", "")
        ' STRIKETHROUGH
        T = Replace(T, "\strike ", "") : T = Replace(T, "\strike0 ", "")
        ' FONT SIZE:
        T = Replace(T, "\fs", "") : T = Replace(T, "\f", "")
        ' JUSTIFY
        T = Replace(T, "\ql ", "") : T = Replace(T, "\qr ", "")
        T = Replace(T, "\qc ", "") : T = Replace(T, "\qj ", "")
        ' TEXT COLORS:
        T = Replace(T, "\cf16 ", "") : T = Replace(T, "\cf15 ", "")
        T = Replace(T, "\cf14 ", "") : T = Replace(T, "\cf13 ", "")
        T = Replace(T, "\cf12 ", "") : T = Replace(T, "\cf11 ", "")
        T = Replace(T, "\cf10 ", "") : T = Replace(T, "\cf9 ", "")
        T = Replace(T, "\cf8 ", "") : T = Replace(T, "\cf7 ", "")
        T = Replace(T, "\cf6 ", "") : T = Replace(T, "\cf5 ", "")
        T = Replace(T, "\cf4 ", "") : T = Replace(T, "\cf3 ", "")
        T = Replace(T, "\cf2 ", "") : T = Replace(T, "\cf1 ", "")
        T = Replace(T, "\cf0 ", "")
        Do
            N1 = InStr(T, "{\u")
            If N1 > 0 Then
                N2 = InStr(N1, T, "}")
                S = Mid(T, N1 + 2, N2 - N1 - 2)
                T = Left(T, N1 - 1) & "+" & Mid(T, N2 + 1)
            End If
        Loop Until N1 = 0
        Return T
    End Function

    '########################################################################################################'
    '                                   SUBROUTINE About'
    '########################################################################################################'
    Sub About()
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, _
                            AudioPlayMode.Background)
        End If

        messages(0) = "Latin Verb Master ®"
        messages(1) = "Copyright © 29.08.00  J.Q.Sample"
        AboutDetails._AboutInfo_0.Text = messages(0)
        AboutDetails._AboutInfo_1.Text = messages(1)
        AboutDetails._AboutInfo_2.Text = "Time limit for use :  " & CheckLicence.timelimitdate

        AboutDetails.ShowDialog()
    End Sub
    '########################################################################################################'
    '                                   SUBROUTINE Buy'
    '########################################################################################################'
    Sub Buy()
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, _
                            AudioPlayMode.Background)
        End If

        messages(0) = "The full version of 'Latin Verb Master' is " & _
            "similar to the demo but permits use of verb files of up to 1000 " & _
            "items each (example included)." & ControlChars.Cr & _
            "Please contact me via my website, www.verbmaster.example, if you would" & _
            " like me to email you the additional files it requires in return for a " & _
            "small (UK £5) contribution to my operating costs via PayPal."
        messages(1) = "For further information on Latin Verb Master," & _
            ControlChars.Cr & "please see the 'Windows programs' page at" & _
            ControlChars.Cr & "www.verbmaster.example."
        For n As Short = 0 To 8
            Purchase.Controls("_PurchaseInfo_" & n).Text = messages(n)
        Next
        Purchase.ShowDialog()

    End Sub
    '########################################################################################################'
    '                                    SUBROUTINE ToggleMidi'
    '                       Switches midi play between 'On' and 'Off'                                        '
    '########################################################################################################'
    Sub ToggleMidi()

        If nomusic Then
            nomusic = False : LoadPlayMidi()
        Else
            nomusic = True : SoundPlayer.StopMidi()
        End If

    End Sub
    '########################################################################################################'
    '                                    SUBROUTINE ToggleWave'
    '                       Switches wav play between 'On' and 'Off'                                         '
    '########################################################################################################'

    Sub ToggleWave()

        If nosound Then
            nosound = False
        Else
            nosound = True : My.Computer.Audio.Stop()
        End If

    End Sub

End Module
