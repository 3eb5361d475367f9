' Shown by UpdateHighScores. _Message_0 and _Message_1 are drawn over their shadows
' _Message_2 and _Message_3, which get the same text.
Public Class WellDone
    Inherits Form

    Sub New()
        Text = "Well done!"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(500, 230)
        ' M = 0 builds the upper 14-point message at y 15 with height 90; M = 1 builds the lower
        ' 11-point one at y 115 with height 50.
        For M As Integer = 0 To 1
            Dim shadow As New Label, L As New Label
            shadow.Name = "_Message_" & CStr(M + 2) : L.Name = "_Message_" & CStr(M)
            shadow.SetBounds(20, 15 + 100 * M, 460, 90 - 40 * M)
            shadow.Font = New Font("Arial", 14 - 3 * M, FontStyle.Bold) : L.Font = shadow.Font
            shadow.ForeColor = Color.Gray : L.ForeColor = Color.Blue
            ' The padding shifts only the shadow's gray text, while the transparent child label at
            ' (0,0) draws its blue text unshifted, producing a drop shadow.
            shadow.Padding = New Padding(4, 4, 0, 0)
            L.BackColor = Color.Transparent
            L.Size = shadow.Size
            shadow.TextAlign = ContentAlignment.MiddleCenter : L.TextAlign = shadow.TextAlign
            shadow.Controls.Add(L)
            Controls.Add(shadow)
        Next
        Dim OK As New Button
        ' The DialogResult lets this button close the form when it is shown modally.
        OK.Text = "OK" : OK.DialogResult = DialogResult.OK
        OK.SetBounds(200, 185, 100, 30)
        Controls.Add(OK)
    End Sub
End Class
