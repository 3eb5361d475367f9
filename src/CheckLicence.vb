Module CheckLicence

    ' daysleft : days left before a time-limited licence expires ("" when there is no limit)
    ' timelimitdate : the date a time-limited licence expires
    Public daysleft As String = ""
    Public timelimitdate As String = ""

    '########################################################################################################'
    '                                   SUBROUTINE Check'
    '########################################################################################################'
    Sub Check()
        ' This copy of the program holds no licence key, so no licence is ever found and the
        ' program runs as the demo version (userstatus 0).
        daysleft = ""
        timelimitdate = ""
        userstatus = 0
    End Sub

End Module
