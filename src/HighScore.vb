' The high score window: the top 10 of the loaded verb list as a table, and the top 250 below
' it. LoadScores (LatVerb.vb) fills it each time it is shown.
Public Class HighScore
    Inherits Form
    Public TopTotals As New TextBox

    Sub New()
        Text = "High Scores"
        FormBorderStyle = FormBorderStyle.FixedSingle
        ' Only the View Scores / Hide Scores button of SetUp opens and closes it.
        ControlBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual : Location = New Point(10, 10)
        ClientSize = New Size(520, 560)
        Font = New Font("Arial", 9)
        ' Columns: rank, name, date, score, result (the row -1 holds the headings).
        Dim heads() As String = {"", "Name", "Date", "Score", "Result"}
        Dim names() As String = {"", "_UserName_", "_UserScoreDate_", "_UserScore_", "_UserResult_"}
        Dim x() As Integer = {15, 45, 215, 300, 400}
        Dim w() As Integer = {25, 165, 80, 95, 100}
        For M As Integer = -1 To 9
            For c As Integer = 0 To 4
                Dim L As New Label
                L.SetBounds(x(c), 40 + 22 * M, w(c), 20)
                If M = -1 Then
                    L.Text = heads(c) : L.Font = New Font("Arial", 9, FontStyle.Bold)
                ElseIf c = 0 Then
                    L.Text = CStr(M + 1)
                Else
                    L.Name = names(c) & M
                    If c = 1 Then L.ForeColor = Color.Blue
                End If
                If c >= 3 Then L.TextAlign = ContentAlignment.TopRight
                Controls.Add(L)
            Next
        Next
        TopTotals.Multiline = True : TopTotals.ReadOnly = True
        TopTotals.ScrollBars = ScrollBars.Vertical : TopTotals.WordWrap = False : TopTotals.TabStop = False
        TopTotals.Font = New Font("Courier New", 9)
        TopTotals.SetBounds(15, 275, 490, 270)
        Controls.Add(TopTotals)
        AddHandler VisibleChanged, Sub() If Visible Then LoadScores()
    End Sub
End Class
