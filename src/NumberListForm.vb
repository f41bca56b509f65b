Option Explicit On

Public Class NumberListForm
    Private Sub NumberListForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub NumberListForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' A user's close is cancelled; BingoCaller decides how the list is shown or hidden.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        My.Forms.BingoCaller.ShowCalled()
    End Sub
End Class
