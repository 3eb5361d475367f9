' Help > About. About (LatVerb.vb) sets the three lines.
Public Class AboutDetails
    Inherits Form
    ''' <summary>
    ''' Because of As New, each of the three fields gets its own Label. The constructor sets only
    ''' their position, font and alignment, and leaves their text empty.
    ''' </summary>
    Public _AboutInfo_0, _AboutInfo_1, _AboutInfo_2 As New Label

    Sub New()
        Text = "About Latin Verb Master"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ' The height of 190 leaves room under the last label (y 100 to 125) for the OK button at y
        ' 145 to 175.
        ClientSize = New Size(400, 190)
        _AboutInfo_0.Font = New Font("Arial", 16, FontStyle.Bold)
        _AboutInfo_0.SetBounds(20, 15, 360, 40)
        _AboutInfo_1.SetBounds(20, 65, 360, 25)
        _AboutInfo_2.SetBounds(20, 100, 360, 25)
        For Each L As Label In New Label() {_AboutInfo_0, _AboutInfo_1, _AboutInfo_2}
            L.TextAlign = ContentAlignment.MiddleCenter
            Controls.Add(L)
        Next
        Dim OK As New Button
        ' With a DialogResult set, a click closes a modal dialog and returns OK.
        OK.Text = "OK" : OK.DialogResult = DialogResult.OK
        OK.SetBounds(150, 145, 100, 30)
        Controls.Add(OK)
    End Sub
End Class
