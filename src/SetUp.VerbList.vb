' Loads a verb list, given as an ArrayList of lines, into the shared LatVerb tables. Each line is
' checked and problems are reported through FileError. The method then fills the contents list and
' the vocab range box, and reads fixed label tables from resource strings. Once a file is loaded,
' the review and view buttons show the current selection in a dialog; the view button builds it as
' RTF text through ItemsSelected. Picking a contents entry adds its number to the vocab selection
' box, and initvocsel lets that handler tell the selection recorded at load from one the user has
' changed. FindLatinAmbiguous records which confusable stem pairs occur together in a list.
Imports System.Media
Imports System.IO
Imports System.Text

Partial Friend Class SetUp
    Inherits System.Windows.Forms.Form

#Region "Process Selected Vocab File"

    ''' <summary>
    ''' Index of the next line to read; because it is advanced right after each read, it then equals
    ''' the 1-based number of the line just read, which is what FileError receives.
    ''' </summary>
    Private L As Short
    ''' <summary>
    ''' The vocab selection recorded right after a successful load; the contents list handler
    ''' compares VocabSel against it to decide whether to replace the box text or append to it.
    ''' </summary>
    Private initvocsel As String

    ''' <summary>
    ''' One pass over the lines: the first must be the exact header, and later lines are skipped
    ''' blank or "." lines, "#" contents lines, or verb lines of seven comma-separated fields.
    ''' Parsing stops at the end of the list, when usererr is set, or at the item limit; the
    ''' resource label tables below are read in every case once the header matched.
    ''' </summary>
    Private Sub ProcessVocab(ByVal vocArrLst As ArrayList)
        '**************************************************************************
        'Load and check the vocab file for errors
        '**************************************************************************
        Dim spacepos, I, J, K, maxP As Short, lastword, checkrange As Short
        Dim holder As String, extrainfo As String, testline As String
        ' Item limit of 1000, or 16 when userstatus is 0, in which case the limit message calls
        ' the file a demo list.
        maxP = 1000
        Array.Clear(LatVerb.word, 0, LatVerb.word.Length) : Array.Clear(LatVerb.vocsize, 0, LatVerb.vocsize.Length)
        Array.Clear(LatVerb.contents, 0, LatVerb.contents.Length)
        ' P counts verb items and is also the row each one goes into, so item rows start at 1 and
        ' row 0 stays empty.
        LatVerb.P = 0 : L = 0 : voclo = 0 : vochi = 0
        If LatVerb.userstatus = 0 Then maxP = 16
        ContentList.Items.Clear()
        LatVerb.usererr = False : LatVerb.loaded = False
        ' Reading item 0 assumes the list holds at least one line.
        testline = vocArrLst.Item(L) : L = L + 1
        If testline <> "* Latin Verb Master Data File" Then
            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            holder = "This is not a Latin Verb Master verb list file."
            MessageEs.UserMInfo.Text = holder : MessageEs.ShowDialog(Me) : LatVerb.usererr = True
        Else

            Do Until L >= vocArrLst.Count Or LatVerb.usererr Or LatVerb.P >= maxP
                Application.DoEvents()
                Do
                    testline = vocArrLst.Item(L) : L = L + 1  'go through file until a useful line is found 
                    testline = Trim$(testline)
                Loop Until (testline <> "" And Strings.Left(testline, 1) <> ".") Or L >= vocArrLst.Count
                ' The inner loop can also end because the list ran out; the last line read is then
                ' used only if it is itself a useful line.
                If L >= vocArrLst.Count And (testline = "" Or Strings.Left(testline, 1) = ".") Then Exit Do
                If Strings.Left(testline, 1) = "#" Then
                    'Process contents line
                    testline = Mid$(testline, 2)
                    ' For "#12 Title" the text is now "12 Title" and spacepos is 3, giving J = 12;
                    ' no space, or a space in first position, gives error 7.
                    spacepos = InStr(testline, " ")
                    If spacepos < 2 Then
                        FileError(word(LatVerb.P, 0), L, 7) : Exit Do
                    End If
                    J = Val(Strings.Left(testline, spacepos - 1))
                    If J < 1 Or J > 100 Then
                        FileError(word(LatVerb.P, 0), L, 7) : Exit Do
                    End If
                    ' Pads the number to a fixed width so the contents list handler can read it back from
                    ' the first five characters. For example, 7 gets four spaces ("    7
                    ' Title"), 12 gets two ("  12   Title"), and 100 gets none.
                    contents(J) = Space(2 * (3 - Len(Trim(Str(J))))) + Trim(Str(J)) + "   " + Trim(Mid$(testline, spacepos + 1))
                Else
                    LatVerb.P = LatVerb.P + 1 : I = 0
                    ' Splits off fields 0 to 5 at each comma, leaving the remainder after the
                    ' sixth comma as field 6; a line with fewer than six commas gives error 2.
                    Do
                        J = InStr(testline, ",")
                        If J = 0 Then
                            FileError(word(LatVerb.P - 1, 0), L, 2) : Exit Do
                        End If
                        If J > 1 Then word(LatVerb.P, I) = Trim$(Strings.Left(testline, J - 1))
                        'check format of regular vocabs
                        K = InStr(word(LatVerb.P, I), "[")
                        lastword = InStr(word(LatVerb.P, I), "]")
                        holder = "" : If K > 1 Then holder = Mid$(word(LatVerb.P, I), K - 1, 1)
                        If I <> 3 And (K > 0 Or lastword > 0) Then FileError(word(LatVerb.P - 1, 0), L, 6)
                        If I = 3 And (K > 0 Or lastword > 0) Then
                            ' A note must start at position 4 or later, follow a space, enclose at
                            ' least one character and end the field. For "amatum [sup]", K is 8,
                            ' lastword is 12 and the length is 12, so it passes.
                            If (K < 4 Or K > lastword Or lastword - K < 2 Or holder <> " " Or lastword <> Len(word(LatVerb.P, I))) Then FileError(word(LatVerb.P - 1, 0), L, 5) : Exit Do
                        End If
                        ' Wraps the note in RTF colour codes: "amatum [sup]" becomes "amatum \cf13
                        ' [sup]\cf0 ".
                        If I = 3 And K >= 4 Then word(LatVerb.P, 3) = Strings.Left(word(LatVerb.P, 3), (K - 1)) + "\cf13 " + Mid$(word(LatVerb.P, 3), K, lastword - K + 1) + "\cf0 "
                        testline = Mid$(testline, J + 1)
                        I = I + 1
                    Loop Until I > 5
                    If (word(LatVerb.P, 1) = "-" Or word(LatVerb.P, 1) = "+") And word(LatVerb.P, 2) = "-" Then FileError(word(LatVerb.P - 1, 0), L, 8)
                    ' Field 6 is the vocab number, 0 to 100; it must be present and free of
                    ' further commas, so a line with more than six commas gives error 3.
                    word(LatVerb.P, 6) = testline
                    If LatVerb.usererr Then Exit Do
                    If InStr(word(LatVerb.P, 6), ",") > 0 Then FileError(word(LatVerb.P - 1, 0), L, 3) : Exit Do
                    K = Val(word(LatVerb.P, 6))
                    If K < 0 Or K > 100 Or word(LatVerb.P, 6) = "" Then FileError(word(LatVerb.P - 1, 0), L, 4) : Exit Do
                    If LatVerb.usererr <> True Then
                        ' vocsize(K, 0) counts the items in each vocab number, and voclo and vochi
                        ' give the range written into VocabSel.
                        vocsize(K, 0) = vocsize(K, 0) + 1
                        If K < voclo Or voclo = 0 Then voclo = K
                        If K > vochi Then vochi = K
                    End If
                End If
            Loop
            ' Reached whenever P hit the limit, even if the list also ended at exactly that count.
            If LatVerb.P >= maxP Then
                If Not LatVerb.nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                End If
                holder = "The maximum number of items "
                holder = holder + "(" + Trim(Str(maxP)) + ") for a "
                If LatVerb.userstatus = 0 Then holder = holder + "demo "
                holder = holder + "verb list file has now been loaded."
                MessageWs.UserMInfo.Text = holder : MessageWs.ShowDialog(Me)
            End If
            If Not LatVerb.usererr Then
                If voclo = 0 Then
                    VocabSel.Text = "Verb paradigms only"
                    ParaSel.CheckState = CheckState.Checked
                Else
                    VocabSel.Text = Trim(Str(voclo)) + "-" + Trim(Str(vochi))
                End If
                ' initvocsel is taken after CountTestWords(0), so it holds the selection as it
                ' stands right after loading.
                CountTestWords(0) : initvocsel = LatVerb.vocabselec
                ' Contents lines are listed in number order from 1 to 100, skipping numbers
                ' without a line; a repeated number keeps the later title.
                checkrange = 1 : Do Until checkrange > 100
                    If contents(checkrange) <> "" Then ContentList.Items.Add(contents(checkrange))
                    checkrange = checkrange + 1
                Loop
                If ContentList.Items.Count = 0 Then ContentList.Items.Add("(No information given in verb file)")
            End If
            If LatVerb.usererr Then
                If Not LatVerb.nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                End If
                holder = "'Latin Verb Master' can not start without a valid verb list file."
                MessageEs.UserMInfo.Text = holder : MessageEs.ShowDialog(Me)
            End If
            ' Reads resources str101 to str108, each holding a person label, an English label and
            ' three Latin forms, each ended by a comma; a resource with fewer than five commas
            ' would make Strings.Left receive -1 and throw.
            K = 0 : Do
                extrainfo = My.Resources.ResourceManager.GetString("str" & (101 + K))
                perp(K) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                engp(K) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                J = 0
                Do
                    latp(K, J) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                    extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                    J = J + 1
                Loop Until J > 2
                K = K + 1
            Loop Until K > 7

            ' The remaining tables use the same comma-terminated format: six tenses, six moods,
            ' three voices, 24 tense entries and ten impersonal passive entries, each count fixed
            ' by its loop bound.
            extrainfo = My.Resources.str109 : J = 0 : Do
                ptens(J) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                J = J + 1
            Loop Until J > 5
            extrainfo = My.Resources.str110 : J = 0 : Do
                pmood(J) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                J = J + 1
            Loop Until J > 5
            extrainfo = My.Resources.str111 : J = 0 : Do
                pvoic(J) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                J = J + 1
            Loop Until J > 2

            extrainfo = My.Resources.str112 : J = 0 : Do
                etens(J) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                J = J + 1
            Loop Until J > 23

            extrainfo = My.Resources.str113 : J = 0 : Do
                imperspass(J) = Strings.Left(extrainfo, InStr(extrainfo, ",") - 1)
                extrainfo = Mid$(extrainfo, InStr(extrainfo, ",") + 1)
                J = J + 1
            Loop Until J > 9

            ' highheader is the file name without its last four characters, uppercased (for
            ' example a three-letter extension and its dot); highf1 and highf2 are the two
            ' high-score paths for this file in the HiScores folder.
            LatVerb.loaded = Not LatVerb.usererr : LatVerb.highheader = UCase$(Strings.Left(LatVerb.fileN, Len(LatVerb.fileN) - 4))
            LatVerb.highf1 = My.Application.Info.DirectoryPath + "\HiScores\H1_" + LatVerb.fileN
            LatVerb.highf2 = My.Application.Info.DirectoryPath + "\HiScores\H2_" + LatVerb.fileN
            StartTest.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets one bit of latambigverb, from 1 up to 33554432, for each of the 26 stem pairs whose
    ''' members both appear as whole list elements; Contains compares items exactly, not as
    ''' substrings. "edo" and "frig" each belong to two pairs, so each can help set two bits.
    ''' </summary>
    Private Sub FindLatinAmbiguous(ByVal vocAL As ArrayList)
        latambigverb = 0

        If vocAL.Contains("faci") And vocAL.Contains("fi") Then latambigverb = latambigverb Or 1
        If vocAL.Contains("sum") And vocAL.Contains("edo") Then latambigverb = latambigverb Or 2
        If vocAL.Contains("vide") And vocAL.Contains("vis") Then latambigverb = latambigverb Or 4
        If vocAL.Contains("suffero") And vocAL.Contains("toll") Then latambigverb = latambigverb Or 8
        If vocAL.Contains("ed") And vocAL.Contains("edo") Then latambigverb = latambigverb Or 16
        If vocAL.Contains("prosum") And vocAL.Contains("prod") Then latambigverb = latambigverb Or 32
        If vocAL.Contains("cad") And vocAL.Contains("caed") Then latambigverb = latambigverb Or 64
        If vocAL.Contains("contine") And vocAL.Contains("contend") Then latambigverb = latambigverb Or 128
        If vocAL.Contains("pati") And vocAL.Contains("pand") Then latambigverb = latambigverb Or 256
        If vocAL.Contains("vert") And vocAL.Contains("verr") Then latambigverb = latambigverb Or 512
        If vocAL.Contains("da") And vocAL.Contains("ded") Then latambigverb = latambigverb Or 1024
        If vocAL.Contains("fric") And vocAL.Contains("frig") Then latambigverb = latambigverb Or 2048
        If vocAL.Contains("frige") And vocAL.Contains("frig") Then latambigverb = latambigverb Or 4096
        If vocAL.Contains("consta") And vocAL.Contains("consist") Then latambigverb = latambigverb Or 8192
        If vocAL.Contains("persta") And vocAL.Contains("persist") Then latambigverb = latambigverb Or 16384
        If vocAL.Contains("insta") And vocAL.Contains("insist") Then latambigverb = latambigverb Or 32768
        If vocAL.Contains("appella") And vocAL.Contains("appell") Then latambigverb = latambigverb Or 65536
        If vocAL.Contains("funda") And vocAL.Contains("fund") Then latambigverb = latambigverb Or 131072
        If vocAL.Contains("dica") And vocAL.Contains("dic") Then latambigverb = latambigverb Or 262144
        If vocAL.Contains("educa") And vocAL.Contains("educ") Then latambigverb = latambigverb Or 524288
        If vocAL.Contains("manda") And vocAL.Contains("mand") Then latambigverb = latambigverb Or 1048576
        If vocAL.Contains("indica") And vocAL.Contains("indic") Then latambigverb = latambigverb Or 2097152
        If vocAL.Contains("veneo") And vocAL.Contains("veni") Then latambigverb = latambigverb Or 4194304
        If vocAL.Contains("cern") And vocAL.Contains("cresc") Then latambigverb = latambigverb Or 8388608
        If vocAL.Contains("decern") And vocAL.Contains("decresc") Then latambigverb = latambigverb Or 16777216
        If vocAL.Contains("mulce") And vocAL.Contains("mulge") Then latambigverb = latambigverb Or 33554432
    End Sub
#End Region

#Region "Review/View Selected Verbs"

    ''' <summary>
    ''' Refuses to open the review until a file path is set, then refreshes the selection with
    ''' CountTestWords(1) and stops if usererr is set afterwards.
    ''' </summary>
    Private Sub ReviewSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReviewSelection.Click
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        If LatVerb.fileP = "" Then
            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            Dim holder As String = "You must load a verb list file before you can review items."
            MessageEs.UserMInfo.Text = holder : MessageEs.ShowDialog()
            Exit Sub
        End If
        CountTestWords(1)
        If LatVerb.usererr Then Exit Sub
        ReviewSelect.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Same checks as the review button; the RTF text is the file header in size 24, a line naming
    ''' the vocab selection, then one line per selected item, stored in viewitemsrtf for the dialog.
    ''' </summary>
    Private Sub ViewSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewSelection.Click
        Dim holder As String
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        If LatVerb.fileP = "" Then
            If Not LatVerb.nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            holder = "You must load a verb list file before you can view items."
            MessageEs.UserMInfo.Text = holder : MessageEs.ShowDialog()
            Exit Sub
        End If
        CountTestWords(1)
        If LatVerb.usererr Then Exit Sub
        holder = "\fs24 " + LatVerb.highheader + "\line "
        holder = holder + "\b0\f1 Vocabs :  " + LatVerb.vocabselec + "  & Paradigms\f0\fs20\line\line "
        LatVerb.viewitemsrtf = holder + ItemsSelected(1)
        ViewSelect.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Builds one line per selected item: the vocab number from field 6, a tab, then the principal
    ''' parts for the conjugation found from fields 0 and 1. N = 0 gives plain text, and any other
    ''' value adds the colour codes \cf1, \cf9 and \cf11. wordsel(0) is the item count and
    ''' wordsel(1) onward are the item rows.
    ''' </summary>
    Private Function ItemsSelected(ByVal N As Short) As String
        Dim J, conj As Short
        Dim colors(2) As String
        Dim holder As String
        holder = "" : LatVerb.WordSelInit()
        If N = 0 Then
            colors(0) = "" : colors(1) = "" : colors(2) = ""
        Else
            colors(0) = "\cf1 " : colors(1) = "\cf9 " : colors(2) = "\cf11 "
        End If
        For J = 1 To wordsel(0)
            conj = FindConjugation(word(wordsel(J), 0), word(wordsel(J), 1))
            holder = holder + "\fs20 " + colors(0) + word(wordsel(J), 6)
            holder = holder + "\tab" + colors(1) & GetPrincipalParts(wordsel(J), conj, colors(2)) & "\line "
        Next J
        Return holder
    End Function

#End Region

#Region "Contents List"
    ''' <summary>
    ''' Adds the chosen contents number to VocabSel: while the box still holds initvocsel it is
    ''' replaced, otherwise the number is appended after a comma. With initvocsel "1-12", choosing "
    ''' 7   Title" gives "7", then "  12   Title" gives "7,12".
    ''' </summary>
    Private Sub ContentList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentList.SelectedIndexChanged
        If Not LatVerb.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        Dim VSnrs, VSent As String
        VSnrs = Trim(Strings.Left(CStr(ContentList.SelectedItem), 5))
        ' No item, or the placeholder of a list without contents lines, gives no number.
        If Val(VSnrs) = 0 Then Exit Sub
        VSent = Trim(VocabSel.Text)
        If VSent = initvocsel Then VSent = ""
        If VSent = "" Then VocabSel.Text = VSnrs Else VocabSel.Text = VSent + "," + VSnrs
    End Sub
#End Region

End Class
