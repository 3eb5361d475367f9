''' <summary>
''' Plays MIDI music through the winmm Media Control Interface, with one device alias "midi" that
''' PlayMidi opens, StopMidi closes and CheckMidi queries. PlayMidi calls StopMidi first, so only
''' one file is open under the alias at a time. CheckMidi calls PlayMidi again whenever the device
''' does not report "playing", so calling it repeatedly keeps the music looping. The shared flags
''' midiexists and midiplaying record whether the last file was found and whether its play command
''' succeeded.
''' </summary>
Module SoundPlayer

    ' The Media Control Interface of winmm plays the MIDI files.
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer

    '########################################################################################################'
    '                          SUBROUTINE PlayMidi( file, startpoint, endpoint )                            '
    '########################################################################################################'
    Sub PlayMidi(ByVal file As String, ByVal startpoint As String, ByVal endpoint As String)
        ' Plays the MIDI file, from startpoint to endpoint where they are given.
        Dim command As String
        ' Closing any earlier file first frees the "midi" alias for the open below.
        StopMidi()
        midiexists = FileExist(file)
        If Not midiexists Then Exit Sub
        mciSendString("open """ & file & """ type sequencer alias midi", "", 0, IntPtr.Zero)
        command = "play midi"
        ' For example, a startpoint of "0" and an empty endpoint give "play midi from 0", which
        ' plays to the end.
        If startpoint <> "" Then command = command & " from " & startpoint
        If endpoint <> "" Then command = command & " to " & endpoint
        ' mciSendString returns 0 on success, so midiplaying is True only when the play command
        ' was accepted.
        midiplaying = (mciSendString(command, "", 0, IntPtr.Zero) = 0)
    End Sub

    '########################################################################################################'
    '                                   SUBROUTINE StopMidi()                                               '
    '########################################################################################################'
    Sub StopMidi()
        ' On an alias that is not open, these calls only return an error code, which is ignored,
        ' so StopMidi can run at any time.
        mciSendString("stop midi", "", 0, IntPtr.Zero)
        mciSendString("close midi", "", 0, IntPtr.Zero)
        midiplaying = False
    End Sub

    '########################################################################################################'
    '                          SUBROUTINE CheckMidi( file, startpoint, endpoint )                           '
    '########################################################################################################'
    Sub CheckMidi(ByVal file As String, ByVal startpoint As String, ByVal endpoint As String)
        ' Plays the music again once it has come to its end.
        Dim mode As String = New String(" "c, 32)
        ' The 32-space buffer receives the mode text, and Len(mode) tells the call how much room
        ' it has.
        mciSendString("status midi mode", mode, Len(mode), IntPtr.Zero)
        ' A stopped, finished or unopened device does not report "playing", so the file is opened
        ' and played again; PlayMidi returns early if the file is missing.
        If Not Left(mode, 7) = "playing" Then PlayMidi(file, startpoint, endpoint)
    End Sub

End Module
