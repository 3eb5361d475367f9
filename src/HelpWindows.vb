' Small help windows that the "?" buttons show and hide. Each subclass gives the caption and text.
Public MustInherit Class HelpWindow
    Inherits Form

    ''' <summary>
    ''' Only subclasses can call this, because it is Protected. The window fits its text rather than
    ''' using a fixed size, so each subclass supplies nothing but a caption and a string.
    ''' </summary>
    Protected Sub New(ByVal caption As String, ByVal helptext As String)
        Dim box As New TextBox
        Text = caption
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        ' The white background is set because a read-only TextBox is otherwise drawn grey.
        box.Multiline = True : box.ReadOnly = True : box.BackColor = Color.White
        ' Without a tab stop the box does not take the focus, which would select all its text.
        box.TabStop = False
        box.Dock = DockStyle.Fill : box.Text = helptext
        ' MeasureText counts each vbCrLf as a new line, so the window grows with the text. For
        ' example, text measuring 300 by 120 gives a client area of 320 by 136, and Dock Fill then
        ' stretches the box over it.
        ClientSize = TextRenderer.MeasureText(helptext, box.Font) + New Size(20, 16)
        Controls.Add(box)
    End Sub

End Class

Public Class HelpTenses
    Inherits HelpWindow
    Public Sub New()
        ' The six tenses listed here match the six _TensSel boxes, 0 to 5, in SetUp.
        MyBase.New("Tense", "Select the tenses to be tested on:" & vbCrLf & vbCrLf & _
            "Present" & vbCrLf & "Future" & vbCrLf & "Imperfect" & vbCrLf & _
            "Perfect" & vbCrLf & "Future Perfect (Fut. Perfect)" & vbCrLf & "Pluperfect")
    End Sub
End Class

Public Class HelpMoods
    Inherits HelpWindow
    Public Sub New()
        ' This lists three voices and six moods, the same as the _VoicSel (0 to 2) and _MoodSel (0
        ' to 5) boxes.
        MyBase.New("Voice and mood", "Select the voices to be tested on:" & vbCrLf & _
            "Active, Passive, Deponent" & vbCrLf & vbCrLf & _
            "Select the moods etc. to be tested on:" & vbCrLf & _
            "Indicative, Subjunctive, Imperative," & vbCrLf & _
            "Infinitive, Participle, Gerundive" & vbCrLf & vbCrLf & _
            "A multiple choice test needs at least one of Active and Passive" & vbCrLf & _
            "and at least one of Indicative and Subjunctive.")
    End Sub
End Class

Public Class HelpConjug
    Inherits HelpWindow
    Public Sub New()
        ' This names twelve conjugations (4 + 1 + 7), one for each _ConjSel box, 0 to 11.
        MyBase.New("Conjugations", "Select the conjugations to be tested on:" & vbCrLf & vbCrLf & _
            "1, 2, 3, 4" & vbCrLf & "4/3 (mixed 3/4)" & vbCrLf & _
            "sum, possum, eo, fero, volo, nolo, malo")
    End Sub
End Class

Public Class HelpPresets
    Inherits HelpWindow
    Public Sub New()
        ' The nine names match _Preset_0 to _Preset_8. Preset_Click leaves the boxes enabled only
        ' for the first and last of them.
        MyBase.New("Presets", "Each preset sets the conjugation, tense, voice and mood boxes:" & vbCrLf & vbCrLf & _
            "None, Beginner, C.E. Level 1, C.E. Level 2, C.E. Level 3," & vbCrLf & _
            "Com. Schol., G.C.S.E. (F), G.C.S.E. (H), All" & vbCrLf & vbCrLf & _
            "Only None and All leave the boxes free to change.")
    End Sub
End Class

Public Class HelpVerbs
    Inherits HelpWindow
    Public Sub New()
        ' HelpVerb_Click shows this window and sets LatVerb.helpon when it does.
        MyBase.New("Verb lists", "Enter the verb lists to be tested on, e.g. 1-3,5" & vbCrLf & vbCrLf & _
            "You may enter only:" & vbCrLf & _
            "numbers (within the range of verb lists loaded)," & vbCrLf & _
            "commas (,), dashes (-), or spaces" & vbCrLf & _
            "(check you do not have two commas or dashes together)." & vbCrLf & vbCrLf & _
            "Clicking a line of the verb list contents adds its number." & vbCrLf & _
            "Press Enter to check the range." & vbCrLf & _
            "At least 10 items must be included in the test.")
    End Sub
End Class
