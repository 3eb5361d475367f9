' Turns the setup form's option controls into shared LatVerb settings and keeps the boxes, the
' bitmasks and the counts in step. Each handler reads its index from the number after the last
' underscore in the control's name. Conjugation, tense, mood and voice choices are stored as
' bitmasks, with bit n standing for box _n; conjugations and tenses also keep a count of ticked
' boxes. Preset and test choices set many boxes from code, and each change re-enters the matching
' per-box handler, so LatVerb.nosound is forced on during the cascade and put back afterwards.
' Every handler except the help buttons does nothing until IsInitialized is set.
Partial Friend Class SetUp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every conjugation, tense, mood and voice box and mask from the chosen preset. It
    ''' starts from everything ticked, then passes through cumulative threshold blocks, so a lower
    ''' preset number clears more options. Boxes stay editable only for presets 0 and 8.
    ''' </summary>
    Private Sub Preset_Click(sender As Object, e As EventArgs) Handles _Preset_0.Click, _Preset_1.Click, _Preset_2.Click, _Preset_3.Click, _Preset_4.Click, _Preset_5.Click, _Preset_6.Click, _Preset_7.Click, _Preset_8.Click
        If Not IsInitialized Then Exit Sub
        Dim ctrlname As String = CType(sender, Control).Name
        ' The index is the text after the last underscore. For example, "_Preset_7" gives 7. A
        ' name without a trailing number makes CShort throw.
        Dim presetindex As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))
        Dim S As Short
        Dim wasmuted As Boolean

        ' wasmuted ends up holding the mute flag as it was on entry: True if already muted, False
        ' if the click just played.
        wasmuted = True
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background) 'click
            wasmuted = False
        End If

        ' Paints all nine preset buttons yellow and then the chosen one green, so exactly one
        ' button is marked.
        For S = 0 To 8
            Controls.Find("_Preset_" & S, True)(0).BackColor = Color.FromArgb(255, 255, 0)
        Next S
        Controls.Find("_Preset_" & presetindex, True)(0).BackColor = Color.FromArgb(0, 255, 0)

        LatVerb.presetopt = presetindex
        ' Silences the click sounds of the box handlers that the state changes below will trigger.
        ' The entry value is put back at the end.
        LatVerb.nosound = True

        ' A box whose state actually changes raises its CheckStateChanged handler, which adjusts
        ' the mask and count. The direct assignments that follow each block overwrite those
        ' running values.
        For S = 0 To 11
            CType(Controls.Find("_ConjSel_" & S, True)(0), CheckBox).CheckState = CheckState.Checked
        Next S
        For S = 0 To 5
            CType(Controls.Find("_TensSel_" & S, True)(0), CheckBox).CheckState = CheckState.Checked
        Next S
        For S = 0 To 5
            CType(Controls.Find("_MoodSel_" & S, True)(0), CheckBox).CheckState = CheckState.Checked
        Next S
        For S = 0 To 2
            CType(Controls.Find("_VoicSel_" & S, True)(0), CheckBox).CheckState = CheckState.Checked
        Next S
        ' Each all-ones mask is 2^n − 1: 4095 covers 12 conjugation bits, 63 covers 6 tense or
        ' mood bits, and 7 covers 3 voice bits.
        LatVerb.conjopt = 4095 : LatVerb.tensopt = 63 : LatVerb.voicopt = 7 : LatVerb.moodopt = 63
        LatVerb.numtensesel = 6 : LatVerb.numconjsel = 12

        ' Presets 7 and 8 skip every block below. Presets 0 to 6 drop mood 5, which leaves moodopt
        ' at 31, bits 0 to 4.
        If presetindex <= 6 Then
            _MoodSel_5.CheckState = CheckState.Unchecked
            LatVerb.moodopt = 31
            ' Preset 5 keeps voice 2 here, and the block at presetindex <= 4 clears it again for
            ' the lower presets. So voice 2 survives only for presets 5, 7 and 8.
            If Not presetindex = 5 Then
                _VoicSel_2.CheckState = CheckState.Unchecked
                LatVerb.voicopt = 3
            End If
        End If

        If presetindex <= 5 Then
            _ConjSel_11.CheckState = CheckState.Unchecked
            ' 2047 keeps conjugation bits 0 to 10. 47 is 63 − 16, which removes tense bit 4.
            LatVerb.conjopt = 2047 : LatVerb.numconjsel = 11
            _TensSel_4.CheckState = CheckState.Unchecked
            LatVerb.tensopt = 47 : LatVerb.numtensesel = 5
        End If

        If presetindex <= 4 Then
            _VoicSel_2.CheckState = CheckState.Unchecked
            LatVerb.voicopt = 3
        End If

        If presetindex <= 3 Then
            For S = 8 To 10
                CType(Controls.Find("_ConjSel_" & S, True)(0), CheckBox).CheckState = CheckState.Unchecked
            Next S
            ' 255 keeps conjugations 0 to 7. Mood 13 is 31 − 2 − 16, which leaves moods 0, 2 and
            ' 3.
            LatVerb.conjopt = 255 : LatVerb.numconjsel = 8
            _VoicSel_1.CheckState = CheckState.Unchecked
            LatVerb.voicopt = 1
            _MoodSel_1.CheckState = CheckState.Unchecked
            _MoodSel_4.CheckState = CheckState.Unchecked
            LatVerb.moodopt = 13
        End If

        If presetindex <= 2 Then
            _ConjSel_6.CheckState = CheckState.Unchecked
            _ConjSel_7.CheckState = CheckState.Unchecked
            LatVerb.conjopt = 63 : LatVerb.numconjsel = 6

            ' numtensesel is not assigned in this block. TensSel_CheckStateChanged takes it from 5
            ' down to 3 as these two boxes uncheck. 13 is 47 − 2 − 32, which leaves tenses 0, 2
            ' and 3.
            _TensSel_1.CheckState = CheckState.Unchecked
            _TensSel_5.CheckState = CheckState.Unchecked
            LatVerb.tensopt = 13
        End If

        If presetindex <= 1 Then
            ' The handler takes numtensesel from 3 to 1 here. That leaves tensopt 1, tense 0 only,
            ' and moodopt 5, which is 13 − 8: moods 0 and 2.
            _TensSel_2.CheckState = CheckState.Unchecked
            _TensSel_3.CheckState = CheckState.Unchecked
            LatVerb.tensopt = 1
            _MoodSel_3.CheckState = CheckState.Unchecked
            LatVerb.moodopt = 5
        End If

        ' Tense 0 was never unchecked, so setting it raises no event. Tenses 2 and 3 are
        ' re-ticked, and the result is fixed as mask 13 with a count of 3.
        If presetindex = 0 Then
            _TensSel_0.CheckState = CheckState.Checked
            _TensSel_2.CheckState = CheckState.Checked
            _TensSel_3.CheckState = CheckState.Checked
            LatVerb.tensopt = 13 : LatVerb.numtensesel = 3
        End If

        For S = 0 To 11
            ' Choosing boxes by hand is allowed only for the custom presets 0 and 8, and never
            ' while test option 3 is active, because that test locks the boxes itself.
            Controls.Find("_ConjSel_" & S, True)(0).Enabled = ((presetindex = 0) Or (presetindex = 8)) And Not (LatVerb.testopt = 3)
        Next S
        For S = 0 To 5
            Controls.Find("_TensSel_" & S, True)(0).Enabled = ((presetindex = 0) Or (presetindex = 8)) And Not (LatVerb.testopt = 3)
        Next S
        For S = 0 To 5
            Controls.Find("_MoodSel_" & S, True)(0).Enabled = ((presetindex = 0) Or (presetindex = 8)) And Not (LatVerb.testopt = 3)
        Next S
        For S = 0 To 2
            Controls.Find("_VoicSel_" & S, True)(0).Enabled = ((presetindex = 0) Or (presetindex = 8)) And Not (LatVerb.testopt = 3)
        Next S
        ' Puts back the mute state from entry, so a user who had sound off stays muted.
        LatVerb.nosound = wasmuted
    End Sub

    ''' <summary>
    ''' Keeps conjopt and numconjsel in step with one conjugation box. This relies on bit n being
    ''' set exactly when box n was ticked before this change; otherwise the add or subtract corrupts
    ''' the mask.
    ''' </summary>
    Private Sub ConjSel_CheckStateChanged(sender As Object, e As EventArgs) Handles _ConjSel_7.CheckStateChanged, _ConjSel_6.CheckStateChanged, _ConjSel_5.CheckStateChanged, _ConjSel_4.CheckStateChanged, _ConjSel_3.CheckStateChanged, _ConjSel_2.CheckStateChanged, _ConjSel_1.CheckStateChanged, _ConjSel_0.CheckStateChanged, _ConjSel_8.CheckStateChanged, _ConjSel_9.CheckStateChanged, _ConjSel_10.CheckStateChanged, _ConjSel_11.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        Dim ctrlname As String = CType(sender, Control).Name
        Dim conjindex As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        ' Only Unchecked clears the bit, so an Indeterminate state counts as ticked.
        If CType((Controls.Find("_ConjSel_" & conjindex, True)(0)), CheckBox).CheckState = CheckState.Unchecked Then
            ' For example, unchecking _ConjSel_3 subtracts 2^3 = 8 and lowers the count by one.
            LatVerb.conjopt -= CShort(2 ^ conjindex)
            LatVerb.numconjsel -= 1
        Else
            LatVerb.conjopt += CShort(2 ^ conjindex)
            LatVerb.numconjsel += 1
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the conjugation handler on moodopt, but no count of moods is kept.
    ''' </summary>
    Private Sub MoodSel_CheckStateChanged(sender As Object, e As EventArgs) Handles _MoodSel_4.CheckStateChanged, _MoodSel_2.CheckStateChanged, _MoodSel_1.CheckStateChanged, _MoodSel_0.CheckStateChanged, _MoodSel_3.CheckStateChanged, _MoodSel_5.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        Dim ctrlname As String = CType(sender, Control).Name
        Dim moodindex As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        If CType(Controls.Find("_MoodSel_" & moodindex, True)(0), CheckBox).CheckState = CheckState.Unchecked Then LatVerb.moodopt -= CShort(2 ^ moodindex) Else LatVerb.moodopt += CShort(2 ^ moodindex)
    End Sub

    Private Sub VoicSel_CheckStateChanged(sender As Object, e As EventArgs) Handles _VoicSel_2.CheckStateChanged, _VoicSel_1.CheckStateChanged, _VoicSel_0.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        Dim ctrlname As String = CType(sender, Control).Name
        Dim voicindex As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        If CType(Controls.Find("_VoicSel_" & voicindex, True)(0), CheckBox).CheckState = CheckState.Unchecked Then LatVerb.voicopt -= CShort(2 ^ voicindex) Else LatVerb.voicopt += CShort(2 ^ voicindex)
        ' The Integer result becomes a Boolean: any nonzero value enables the box. voicopt 1 gives
        ' 1 And 6 = 0, so MascSel is disabled. Any selection that includes voice 1 or 2 enables
        ' it.
        MascSel.Enabled = LatVerb.voicopt And 6
        ' With MascSel disabled, mascopt is pinned to 1. Ticking the box also raises
        ' MascSel_CheckStateChanged, which sets mascopt to 1 again.
        If Not MascSel.Enabled Then LatVerb.mascopt = 1 : MascSel.CheckState = CheckState.Checked
    End Sub

    Private Sub TensSel_CheckStateChanged(sender As Object, e As EventArgs) Handles _TensSel_5.CheckStateChanged, _TensSel_1.CheckStateChanged, _TensSel_0.CheckStateChanged, _TensSel_2.CheckStateChanged, _TensSel_3.CheckStateChanged, _TensSel_4.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        Dim ctrlname As String = CType(sender, Control).Name
        Dim tensindex As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        ' Same mask arithmetic as conjugations, but on tensopt and numtensesel.
        If CType(Controls.Find("_TensSel_" & tensindex, True)(0), CheckBox).CheckState = CheckState.Unchecked Then
            LatVerb.tensopt -= CShort(2 ^ tensindex)
            LatVerb.numtensesel -= 1
        Else
            LatVerb.tensopt += CShort(2 ^ tensindex)
            LatVerb.numtensesel += 1
        End If
    End Sub

    ''' <summary>
    ''' Applies a test choice: it records testopt, forces Latin for tests 2 and above, and locks or
    ''' unlocks the option boxes.
    ''' </summary>
    Private Sub TestSel_CheckedChanged(sender As Object, e As EventArgs) Handles _TestSel_3.CheckedChanged, _TestSel_1.CheckedChanged, _TestSel_0.CheckedChanged, _TestSel_2.CheckedChanged, _TestSel_4.CheckedChanged
        If Not IsInitialized Then Exit Sub
        ' CheckedChanged fires both for the radio button being cleared and for the one being set.
        ' Only the newly checked one does any work. The late-bound sender.Checked needs Option
        ' Strict off.
        If CBool(sender.Checked) Then
            Dim ctrlname As String = CType(sender, Control).Name
            Dim testopt As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))
            Dim wasmuted As Boolean = LatVerb.nosound
            Dim S As Short

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If
            LatVerb.testopt = testopt
            If Not wasmuted Then LatVerb.nosound = True

            If LatVerb.testopt >= 2 Then
                LatVerb.langopt = 0    ' these tests are Latin only
                ' Checking _LangSel_0 runs LangSel_CheckedChanged silently, which also re-enables
                ' test options 2 to 4 for Latin.
                _LangSel_0.Checked = True
                _LangSel_1.Enabled = False
            Else
                If Not _LangSel_1.Enabled Then _LangSel_1.Enabled = True
            End If

            ' With preset 0 or 8, test 3 fixes the conjugation set to 0 to 4. Other presets keep
            ' their conjugations, and their boxes are already disabled.
            If LatVerb.testopt = 3 Then
                If LatVerb.presetopt = 0 Or LatVerb.presetopt = 8 Then
                    For S = 0 To 4
                        CType(Controls.Find("_ConjSel_" & S, True)(0), CheckBox).CheckState = CheckState.Checked
                        Controls.Find("_ConjSel_" & S, True)(0).Enabled = False
                    Next S
                    For S = 5 To 11
                        ' Both presets uncheck conjugations 5 to 11, so the boxes match the mask
                        ' below. Preset 8 also locks them.
                        CType(Controls.Find("_ConjSel_" & S, True)(0), CheckBox).CheckState = CheckState.Unchecked
                        If LatVerb.presetopt = 8 Then Controls.Find("_ConjSel_" & S, True)(0).Enabled = False
                    Next S
                    ' 31 = 2^5 − 1, covering conjugations 0 to 4. This is assigned after the
                    ' cascade so that the handler's running sums do not matter.
                    LatVerb.conjopt = 31 : LatVerb.numconjsel = 5

                    ' Tense, mood and voice boxes are only locked. Their states and masks keep the
                    ' preset's values.
                    For S = 0 To 5
                        Controls.Find("_TensSel_" & S, True)(0).Enabled = False
                        Controls.Find("_MoodSel_" & S, True)(0).Enabled = False
                    Next S

                    For S = 0 To 2
                        Controls.Find("_VoicSel_" & S, True)(0).Enabled = False
                    Next S
                End If
                ParaSel.Text = "Easy"
                MascSel.Enabled = False
            Else
                ' Leaving test 3 unlocks every box again, but only for the presets that allow
                ' choosing by hand, matching the rule in Preset_Click.
                If LatVerb.presetopt = 0 Or LatVerb.presetopt = 8 Then
                    For S = 0 To 11
                        Controls.Find("_ConjSel_" & S, True)(0).Enabled = True
                    Next S
                    For S = 0 To 5
                        Controls.Find("_TensSel_" & S, True)(0).Enabled = True
                        Controls.Find("_MoodSel_" & S, True)(0).Enabled = True
                    Next S
                    For S = 0 To 2
                        Controls.Find("_VoicSel_" & S, True)(0).Enabled = True
                    Next S
                End If
                ParaSel.Text = "Paradigms only"
                ' Same rule as in VoicSel_CheckStateChanged: enabled only when voice 1 or 2 is in
                ' voicopt.
                MascSel.Enabled = LatVerb.voicopt And 6
            End If

            ' Called while sound is still forced off, so any box changes it makes are silent too.
            If LatVerb.userstatus = 0 Then DemoOptionsSet()

            If Not wasmuted Then LatVerb.nosound = False
        End If
    End Sub

    ''' <summary>
    ''' Records the language choice. Test options 2 to 4 are offered only for language 0, the
    ''' Latin-only tests.
    ''' </summary>
    Private Sub LangSel_CheckedChanged(sender As Object, e As EventArgs) Handles _LangSel_0.CheckedChanged, _LangSel_1.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If CBool(sender.Checked) Then
            Dim ctrlname As String = CType(sender, Control).Name
            Dim langopt As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If

            LatVerb.langopt = langopt
            Dim S As Short
            For S = 2 To 4
                Controls.Find("_TestSel_" & S, True)(0).Enabled = (LatVerb.langopt = 0)
            Next S
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen radio index directly as timeopt.
    ''' </summary>
    Private Sub TimeSel_CheckedChanged(sender As Object, e As EventArgs) Handles _TimeSel_1.CheckedChanged, _TimeSel_0.CheckedChanged, _TimeSel_2.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If CBool(sender.Checked) Then
            Dim ctrlname As String = CType(sender, Control).Name
            Dim timeopt As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If
            LatVerb.timeopt = timeopt
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen radio index directly as numqopt.
    ''' </summary>
    Private Sub NumQSel_CheckedChanged(sender As Object, e As EventArgs) Handles _NumQSel_2.CheckedChanged, _NumQSel_1.CheckedChanged, _NumQSel_0.CheckedChanged
        If Not IsInitialized Then Exit Sub
        If CBool(sender.Checked) Then
            Dim ctrlname As String = CType(sender, Control).Name
            Dim numqopt As Short = CShort(Mid(ctrlname, InStrRev(ctrlname, "_") + 1))

            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If

            LatVerb.numqopt = numqopt
        End If
    End Sub

    Private Sub ParaSel_CheckStateChanged(sender As Object, e As EventArgs) Handles ParaSel.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        ' Only Unchecked gives 0, so Indeterminate counts as on.
        If ParaSel.CheckState = CheckState.Unchecked Then
            LatVerb.paraopt = 0
        Else
            LatVerb.paraopt = 1
        End If
    End Sub

    Private Sub MascSel_CheckStateChanged(sender As Object, e As EventArgs) Handles MascSel.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        If MascSel.CheckState = CheckState.Unchecked Then
            LatVerb.mascopt = 0
        Else
            LatVerb.mascopt = 1
        End If
    End Sub

    Private Sub MusicOn_CheckStateChanged(sender As Object, e As EventArgs) Handles MusicOn.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        ' nomusic is true only when the box is unchecked. Indeterminate counts as music on.
        LatVerb.nomusic = False
        If MusicOn.CheckState = CheckState.Unchecked Then LatVerb.nomusic = True
    End Sub

    Private Sub SoundOn_CheckStateChanged(sender As Object, e As EventArgs) Handles SoundOn.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        ' The click uses the old setting, so turning sound off still clicks once and turning it on
        ' is silent.
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        LatVerb.nosound = False
        If SoundOn.CheckState = CheckState.Unchecked Then LatVerb.nosound = True
    End Sub

    Private Sub HighlightOn_CheckStateChanged(sender As Object, e As EventArgs) Handles HighlightOn.CheckStateChanged
        If Not IsInitialized Then Exit Sub
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        LatVerb.highlightendings = True
        If HighlightOn.CheckState = CheckState.Unchecked Then LatVerb.highlightendings = False
    End Sub

    ''' <summary>
    ''' Each help button toggles its help form between shown and hidden. These handlers have no
    ''' IsInitialized guard.
    ''' </summary>
    Private Sub HelpTense_Click(sender As Object, e As EventArgs) Handles HelpTense.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If Not HelpTenses.Visible Then
            HelpTenses.Show()
        Else
            HelpTenses.Hide()
        End If
    End Sub

    Private Sub HelpConj_Click(sender As Object, e As EventArgs) Handles HelpConj.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If Not HelpConjug.Visible Then
            HelpConjug.Show()
        Else
            HelpConjug.Hide()
        End If
    End Sub

    Private Sub HelpMood_Click(sender As Object, e As EventArgs) Handles HelpMood.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If Not HelpMoods.Visible Then
            HelpMoods.Show()
        Else
            HelpMoods.Hide()
        End If
    End Sub

    Private Sub HelpVerb_Click(sender As Object, e As EventArgs) Handles HelpVerb.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If Not HelpVerbs.Visible Then
            ' helpon is set only when the verb help is shown and is never cleared here.
            LatVerb.helpon = True
            HelpVerbs.Show()
        Else
            HelpVerbs.Hide()
        End If
    End Sub

    Private Sub HelpPreset_Click(sender As Object, e As EventArgs) Handles HelpPreset.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If Not HelpPresets.Visible Then
            HelpPresets.Show()
        Else
            HelpPresets.Hide()
        End If
    End Sub

End Class
