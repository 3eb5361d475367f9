' Steps through the selected verbs one at a time.
Public Class ReviewSelect
    Inherits Form

    Private ListLabel, PartsLabel, CountLabel As New Label
    Private WithEvents PrevBtn, NextBtn As New Button
    Private CloseBtn As New Button
    ''' <summary>
    ''' n starts at 1, because wordsel(0) holds the count rather than a verb.
    ''' </summary>
    Private n As Short  ' position in wordsel()

    Public Sub New()
        Text = "Review Selection"
        ClientSize = New Size(520, 150)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False : MaximizeBox = False : ShowInTaskbar = False
        ListLabel.SetBounds(10, 10, 500, 20) : ListLabel.TextAlign = ContentAlignment.MiddleCenter
        PartsLabel.SetBounds(10, 35, 500, 50)
        PartsLabel.Font = New Font("Arial", 12.0!, FontStyle.Bold)
        PartsLabel.TextAlign = ContentAlignment.MiddleCenter
        CountLabel.SetBounds(10, 90, 500, 20)
        CountLabel.TextAlign = ContentAlignment.MiddleCenter
        PrevBtn.Text = "Previous" : PrevBtn.SetBounds(95, 117, 100, 25)
        NextBtn.Text = "Next" : NextBtn.SetBounds(210, 117, 100, 25)
        CloseBtn.Text = "Close" : CloseBtn.SetBounds(325, 117, 100, 25)
        ' CancelButton makes Escape close the form the same way as the Close button.
        CloseBtn.DialogResult = DialogResult.Cancel : CancelButton = CloseBtn
        Controls.AddRange(New Control() {ListLabel, PartsLabel, CountLabel, PrevBtn, NextBtn, CloseBtn})
    End Sub

    ''' <summary>
    ''' This runs on every show and returns at once on hide. WordSelInit is called before wordsel is
    ''' read, and n is reset, so each review starts again at the first selected verb.
    ''' </summary>
    Private Sub ReviewSelect_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        ' wordsel(0) = number of selected words, wordsel(1 ...) = their indices in word()
        WordSelInit()
        n = 1 : ShowItem()
        ' With focus on Next, pressing Enter steps forward.
        NextBtn.Focus()
    End Sub

    ''' <summary>
    ''' wordsel(n) is a row of word(). Column 6 gives the list number, and columns 0 and 1 go to
    ''' FindConjugation. Its result is passed to GetPrincipalParts.
    ''' </summary>
    Private Sub ShowItem()
        Dim w As Short = wordsel(n)
        ListLabel.Text = "Verb list " & word(w, 6)
        PartsLabel.Text = GetPrincipalParts(w, FindConjugation(word(w, 0), word(w, 1)), "")
        ' For example, this shows "3 of 12".
        CountLabel.Text = n & " of " & wordsel(0)
    End Sub

    Private Sub PrevBtn_Click(sender As Object, e As EventArgs) Handles PrevBtn.Click
        ' In a single-line If, both statements after Then depend on the condition, so nothing is
        ' redrawn at the first verb.
        If n > 1 Then n = n - 1 : ShowItem()
    End Sub

    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click
        ' Stops at wordsel(0) and does not wrap round to the first verb.
        If n < wordsel(0) Then n = n + 1 : ShowItem()
    End Sub

End Class
