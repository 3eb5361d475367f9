' The message dialogs. MessageForm holds the text (UserMInfo) and the buttons; each dialog
' below gives only its caption and its buttons, as pairs of text and DialogResult.
Public Class MessageForm
    Inherits Form
    Public UserMInfo As New Label

    Sub New(ByVal caption As String, ByVal ParamArray buttons() As Object)
        Text = caption
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(500, 250)
        UserMInfo.SetBounds(20, 15, 460, 180)
        UserMInfo.Font = New Font("Arial", 10)
        UserMInfo.TextAlign = ContentAlignment.MiddleCenter
        Controls.Add(UserMInfo)
        Dim n As Integer = buttons.Length \ 2
        For i As Integer = 0 To n - 1
            Dim b As New Button
            b.Text = buttons(2 * i) : b.DialogResult = buttons(2 * i + 1)
            b.SetBounds(250 - 55 * n + 110 * i + 5, 205, 100, 30)
            Controls.Add(b)
        Next
        ' The timers of the tests wait while a message is open. Only the questions set
        ' querychoice; closing with the X of the window gives Cancel (2), which Mono leaves as None.
        AddHandler VisibleChanged, Sub() modalopen = Visible
        If n > 1 Then AddHandler FormClosed, _
            Sub() querychoice = If(DialogResult = DialogResult.None, DialogResult.Cancel, DialogResult)
    End Sub
End Class

Public Class MessageE : Inherits MessageForm
    Sub New()
        MyBase.New("Error", "OK", DialogResult.OK)
    End Sub
End Class
Public Class MessageEs : Inherits MessageForm
    Sub New()
        MyBase.New("Error", "OK", DialogResult.OK)
    End Sub
End Class
Public Class MessageW : Inherits MessageForm
    Sub New()
        MyBase.New("Warning", "OK", DialogResult.OK)
    End Sub
End Class
Public Class MessageWs : Inherits MessageForm
    Sub New()
        MyBase.New("Warning", "OK", DialogResult.OK)
    End Sub
End Class
Public Class MessageIs : Inherits MessageForm
    Sub New()
        MyBase.New("Information", "OK", DialogResult.OK)
    End Sub
End Class
Public Class MessageHs : Inherits MessageForm
    Sub New()
        MyBase.New("High Scores", "OK", DialogResult.OK)
    End Sub
End Class
Public Class MessageQs : Inherits MessageForm
    Sub New()
        MyBase.New("Quit", "Yes", DialogResult.Yes, "No", DialogResult.No)
    End Sub
End Class
Public Class MessageQc : Inherits MessageForm
    Sub New()
        MyBase.New("End Test", "Continue", DialogResult.Cancel, "Setup", DialogResult.Yes, "Quit", DialogResult.No)
    End Sub
End Class
Public Class MessageWq : Inherits MessageForm
    Sub New()
        MyBase.New("Warning", "Yes", DialogResult.Yes, "No", DialogResult.No)
    End Sub
End Class
