' Help > Latin Verb Master full version. Buy (LatVerb.vb) sets the nine lines.
Public Class Purchase
    Inherits Form

    Sub New()
        Text = "Latin Verb Master full version"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(500, 365)
        Font = New Font("Arial", 10)
        ' Lines 0 and 1 are paragraphs; 2 to 8 are single lines below them.
        Dim y() As Integer = {15, 125, 185, 203, 221, 239, 257, 275, 293}
        Dim h() As Integer = {100, 55, 18, 18, 18, 18, 18, 18, 18}
        For n As Integer = 0 To 8
            Dim L As New Label
            L.Name = "_PurchaseInfo_" & n
            L.SetBounds(20, y(n), 460, h(n))
            Controls.Add(L)
        Next
        Dim b As New Button
        b.Text = "Close" : b.DialogResult = DialogResult.Cancel
        b.SetBounds(200, 320, 100, 30)
        Controls.Add(b)
    End Sub
End Class
