' Shows the selected verbs as built by SetUp.ViewSelection_Click in viewitemsrtf.
Public Class ViewSelect
    Inherits Form

    Private Items As New RichTextBox
    Private CloseBtn As New Button

    Public Sub New()
        Text = "View Selection"
        ClientSize = New Size(560, 480)
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False : ShowInTaskbar = False
        Items.ReadOnly = True : Items.BackColor = Color.White : Items.Dock = DockStyle.Fill
        CloseBtn.Text = "Close" : CloseBtn.Dock = DockStyle.Bottom
        ' A button with a DialogResult closes the modal form; Esc does the same.
        CloseBtn.DialogResult = DialogResult.Cancel : CancelButton = CloseBtn
        Controls.Add(Items) : Controls.Add(CloseBtn)
    End Sub

    Private Sub ViewSelect_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The form is only hidden when closed, so the text is set again each time it is shown.
        If Visible Then Items.Rtf = rtfheader & viewitemsrtf & rtffooter
    End Sub

End Class
