' Drives the setup window where the learner picks conjugations, tenses, moods, voices and test
' options, and loads a verb list. Load resets every selector and its matching option number
' through InitializeSetUp. Each activation stops sound and the test timers and copies the music
' and sound flags back into their boxes. For demo users (userstatus 0), activation narrows the
' choices through DemoOptionsSet and loading is limited to one fixed file. Lines read from a file
' are gathered in aL and handed to ProcessVocab, and closing ends the application once QuitApp(4)
' agrees.
Imports System.IO

Partial Friend Class SetUp
    Inherits System.Windows.Forms.Form

    Friend WithEvents LoadFile As System.Windows.Forms.Button
    Friend WithEvents LoadLabel As System.Windows.Forms.Label
    Friend WithEvents FileVLoaded2 As System.Windows.Forms.Label
    Friend WithEvents FileVLoaded1 As System.Windows.Forms.Label
    Public WithEvents ViewSelection As System.Windows.Forms.Button
    Public WithEvents ReviewSelection As System.Windows.Forms.Button
    Public WithEvents _TestSel_4 As System.Windows.Forms.RadioButton
    Public WithEvents _Preset_8 As System.Windows.Forms.Button
    Public WithEvents MascSel As System.Windows.Forms.CheckBox
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    ''' <summary>
    ''' Set True only while Activated copies nomusic and nosound into the check boxes, marking those
    ''' changes as not made by the user.
    ''' </summary>
    Dim noclick As Boolean
    ''' <summary>
    ''' IsInitialized stays False until Load finishes, so DemoOptionsSet does nothing before then;
    ''' IsClosing records that QuitApp agreed to close.
    ''' </summary>
    Dim IsInitialized, IsClosing As Boolean
    ''' <summary>
    ''' Holds the lines of the last file read and is cleared before each new read.
    ''' </summary>
    Dim aL As ArrayList
    Private Sub SetUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsInitialized = False
        ' Sound is muted while the controls are reset so their changes stay silent.
        nosound = True
        Initialize()
        InitializeSetUp()
        nosound = False
        IsInitialized = True
    End Sub
    Private Sub SetUp_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Setting and clearing TopMost brings the form to the front when another window is
        ' reported as active.
        If GetActiveWindow() <> Me.Handle Then TopMost = True : TopMost = False
        My.Computer.Audio.Stop() : SoundPlayer.StopMidi()
        ' The timers of the four test forms are stopped so no test keeps running behind the setup
        ' window.
        Test.Timer1.Enabled = False : TestMC.Timer1.Enabled = False : TestPP.Timer1.Enabled = False : TestTrans.Timer1.Enabled = False
        noclick = True
        If nomusic = True Then MusicOn.CheckState = System.Windows.Forms.CheckState.Unchecked Else MusicOn.CheckState = System.Windows.Forms.CheckState.Checked
        If nosound = True Then SoundOn.CheckState = System.Windows.Forms.CheckState.Unchecked Else SoundOn.CheckState = System.Windows.Forms.CheckState.Checked
        noclick = False
        LoadVocabFrame.Text = "Load verb file"
        If userstatus = 2 Then UserName2.Text = nameofuser
        DemoInfo.Visible = False
        ' Demo users get the demo caption and the narrowed option set on every activation.
        If userstatus = 0 Then DemoInfo.Visible = True : LoadVocabFrame.Text = "Demo verb file selected (only file loadable)" : DemoOptionsSet()
    End Sub
    Private Sub SetUp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit closes this form again, so the FormClosing it raises must return at
        ' once.
        If IsExiting = True Then Exit Sub
        ' The Else belongs to the inner If, so the close is cancelled only when QuitApp(4) returns
        ' False.
        If IsClosing = False Then If QuitApp(4) = True Then IsClosing = True Else e.Cancel = True
        If IsClosing = True Then IsExiting = True : If Application.MessageLoop Then Application.Exit() Else End
    End Sub
    Private Sub SetUp_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Integer division centres the frame; a form 800 wide with a frame 600 wide gives Left =
        ' 100. This runs before the state check, so it also applies on restore.
        MainFrame.Left = (Me.Width - MainFrame.Width) \ 2 : MainFrame.Top = (Me.Height - MainFrame.Height) \ 2
        ' Only the maximized state goes on to hide the high-score window and reset its button
        ' caption.
        If Me.WindowState = FormWindowState.Minimized Or Me.WindowState = FormWindowState.Normal Then Exit Sub
        HighScore.Hide() : ViewScores.Text = "View Scores"
    End Sub
    Private Sub DemoOptionsSet()
        If IsInitialized = False Then Exit Sub
        ' The mute state is saved and restored at the end so the control changes make no sound.
        Dim wasmuted As Boolean = nosound : nosound = True
        ' InitializeSetUp already left conjugation boxes 6 to 11 unchecked, so disabling them
        ' keeps conjopt at 63.
        For i As Short = 6 To 11 : Me.Controls.Find("_ConjSel_" & i, True)(0).Enabled = False : Next
        Me.Controls.Find("_TensSel_1", True)(0).Enabled = False : DirectCast(Me.Controls.Find("_TensSel_1", True)(0), CheckBox).CheckState = CheckState.Unchecked
        ' With i running from 1 to 2, tense boxes 4 and 5 are cleared and disabled, along with
        ' voice boxes 1 and 2 and NumQ boxes 1 and 2.
        For i As Short = 1 To 2 : Me.Controls.Find("_TensSel_" & i + 3, True)(0).Enabled = False : DirectCast(Me.Controls.Find("_TensSel_" & i + 3, True)(0), CheckBox).CheckState = CheckState.Unchecked : Me.Controls.Find("_VoicSel_" & i, True)(0).Enabled = False : Me.Controls.Find("_NumQSel_" & i, True)(0).Enabled = False : Next
        For i As Short = 1 To 5 : Me.Controls.Find("_MoodSel_" & i, True)(0).Enabled = False : Next
        _MoodSel_2.CheckState = CheckState.Unchecked : _MoodSel_5.CheckState = CheckState.Unchecked
        _TestSel_3.Enabled = False : _LangSel_1.Enabled = False : ParaSel.Enabled = False : MascSel.Enabled = False
        ' Tenses 0, 2 and 3 remain, giving tensopt 13 (1 + 4 + 8). Mood 2 has been cleared,
        ' leaving only mood 0, so moodopt drops from 5 to 1.
        tensopt = 13 : moodopt = 1 : numtensesel = 3
        For i As Short = 0 To 8 : Me.Controls.Find("_Preset_" & i, True)(0).Enabled = False : Next : presetopt = 0
        Me.MascSel.CheckState = CheckState.Checked : mascopt = 1 : nosound = wasmuted
    End Sub
    Private Sub InitializeSetUp()
        ' Checking conjugations 0 to 5 matches conjopt 63 (bits 0 to 5) and numconjsel 6.
        For i As Short = 0 To 5 : DirectCast(Me.Controls.Find("_ConjSel_" & i, True)(0), CheckBox).CheckState = CheckState.Checked : Next
        For i As Short = 6 To 11 : DirectCast(Me.Controls.Find("_ConjSel_" & i, True)(0), CheckBox).CheckState = CheckState.Unchecked : Next
        For i As Short = 0 To 5 : DirectCast(Me.Controls.Find("_TensSel_" & i, True)(0), CheckBox).CheckState = CheckState.Unchecked : DirectCast(Me.Controls.Find("_MoodSel_" & i, True)(0), CheckBox).CheckState = CheckState.Unchecked : Next
        _TensSel_0.CheckState = CheckState.Checked : _TensSel_2.CheckState = CheckState.Checked : _TensSel_3.CheckState = CheckState.Checked : _MoodSel_0.CheckState = CheckState.Checked : _MoodSel_2.CheckState = CheckState.Checked
        _VoicSel_0.CheckState = CheckState.Checked : _VoicSel_1.CheckState = CheckState.Unchecked : _VoicSel_2.CheckState = CheckState.Unchecked : _TestSel_0.Checked = True : _LangSel_0.Checked = True : _TimeSel_0.Checked = True : _NumQSel_0.Checked = True
        ' Each number mirrors the boxes set above: tenses 0, 2 and 3 give tensopt 13 and
        ' numtensesel 3, moods 0 and 2 give moodopt 5, and voice 0 gives voicopt 1.
        conjopt = 63 : tensopt = 13 : voicopt = 1 : moodopt = 5 : numtensesel = 3 : numconjsel = 6 : testopt = 0 : langopt = 0 : timeopt = 0 : numqopt = 0 : paraopt = 0
        presetopt = 0 : mascopt = 1 : ParaSel.CheckState = CheckState.Unchecked : MascSel.CheckState = CheckState.Checked : MascSel.Enabled = False
        VocabSel.Text = "" : voclo = 0 : vochi = 0 : vocabselec = ""
        ' Music starts off, and its box is disabled when the first MIDI file is absent from
        ' Files\Midi.
        nomusic = True : MusicOn.CheckState = CheckState.Unchecked : If FileExist(My.Application.Info.DirectoryPath & "\Files\Midi\midi00.mid") = False Then MusicOn.Enabled = False
        nosound = False : SoundOn.CheckState = CheckState.Checked
        highlightendings = True : HighlightOn.CheckState = CheckState.Checked
        If userstatus < 2 Then UserName3.Text = ""
        ' UserName3 shows only for userstatus below 2, and UserName2 only for userstatus 2.
        UserName3.Visible = userstatus < 2 : UserName2.Visible = userstatus = 2
        ' When daysleft holds text, the form and frame grow by 36 pixels and the frame moves to 24
        ' to make room for the expiry line.
        If CheckLicence.daysleft <> "" Then Me.Height = Me.Height + 36 : MainFrame.Height = MainFrame.Height + 36 : MainFrame.Location = New Point(MainFrame.Location.X, 24) : LicenceExpiry.Text = "The time limit for use of this program expires in " & CheckLicence.daysleft & "."
        ' F1 on this form opens the Setup topic of the help file at helpPath.
        With HelpProvider1
            .HelpNamespace = helpPath
            .SetShowHelp(Me, True)
            .SetHelpNavigator(Me, HelpNavigator.Topic)
            .SetHelpKeyword(Me, "/html/Setup.htm")
        End With
    End Sub
    Sub LoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadFile.Click
        Dim strM, strV As String, sr As StreamReader, DialogueLoad As OpenFileDialog = New OpenFileDialog, dirstr As String = My.Application.Info.DirectoryPath
        If nosound = False Then My.Computer.Audio.Stop() : My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        ' fileP starts as the demo list path, which is the file demo users load.
        fileP = dirstr & "\Vocabs\Demo List 1.txt"
        If userstatus = 0 And FileExist(fileP) = False Then
            If nosound = False Then My.Computer.Audio.Stop() : My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            strM = "This is a Demo version of 'Latin Verb Master'." & ControlChars.Cr & ControlChars.Cr & "The file 'Demo List 1.txt' must be present in the folder 'Vocabs' " & ControlChars.Cr & "for this version to work."
            MessageE.UserMInfo.Text = strM : MessageE.ShowDialog(Me)
        Else
            ' Other users pick a .txt file from Vocabs; cancelling leaves fileP empty, so nothing
            ' is read.
            If userstatus > 0 Then DialogueLoad.Title = "Please Select a File" : DialogueLoad.InitialDirectory = dirstr & "\Vocabs\" : DialogueLoad.Filter = "Text Files (*.txt)|*.txt" : fileP = "" : If DialogueLoad.ShowDialog() = System.Windows.Forms.DialogResult.OK Then fileP = DialogueLoad.FileName
            If fileP <> "" Then
                ' fileN is the file's own name, whichever separator the path holds. The list is
                ' cleared so lines from an earlier file are not kept.
                fileN = IO.Path.GetFileName(fileP) : aL.Clear()
                Try
                    sr = New StreamReader(fileP)
                    While sr.Peek >= 0
                        ' Drops a leading "&#65279;", the byte-order mark written as a text
                        ' character reference, so the first word is compared cleanly.
                        strV = sr.ReadLine() : If Strings.Left(strV, 8) = "&#65279;" Then strV = Mid(strV, 9)
                        aL.Add(strV)
                    End While
                    sr.Close()
                Catch myerror As Exception
                    ' The reader is also closed on failure so the file is not left open.
                    If Not sr Is Nothing Then sr.Close()
                    strM = "A load error has occurred;" & ControlChars.Cr & "(" & Err.Number & " : " & ErrorToString(Err.Number) & ")" & ControlChars.Cr & ControlChars.Cr & "Please close this message box to continue."
                    MessageE.UserMInfo.Text = strM : MessageE.ShowDialog(Me)
                End Try
                ' ProcessVocab runs even after a read error, receiving whatever lines were read
                ' before it.
                ProcessVocab(aL)
            End If
            ' An error flagged during processing clears fileN, so the label shows "(None)".
            If usererr = True Then fileN = ""
            ' The last four characters are dropped, so "Demo List 1.txt" shows as "Demo List 1".
            ' If no file was chosen, fileN keeps its earlier value.
            If fileN <> "" Then FileVLoaded2.Text = Strings.Left(fileN, Len(fileN) - 4) Else FileVLoaded2.Text = "(None)"
        End If
    End Sub
End Class
