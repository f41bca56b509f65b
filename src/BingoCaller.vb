''' <summary>
''' Draws bingo numbers 1 to 75 without repeats by removing each pick from a shrinking pool. It
''' shows each pick with its column letter and appends it to the list form, whose visibility is
''' toggled.
''' </summary>
Public Class BingoCaller
    Private ReadOnly Uncalled As New List(Of Integer)(Enumerable.Range(1, 75))
    Private ReadOnly Draw As New Random()

    Private Sub CallButton_Click(sender As Object, e As EventArgs) Handles CallButton.Click
        Dim i = Draw.Next(Uncalled.Count)
        Dim n = Uncalled(i)
        Uncalled.RemoveAt(i)
        ' The column letter is picked by integer division, so each letter covers fifteen numbers:
        ' 16 gives 15\15=1, "I"; 75 gives 74\15=4, "O".
        CallLabel.Text = "BINGO"((n - 1) \ 15) & " " & n
        My.Forms.NumberListForm.CalledListTextBox.AppendText(CallLabel.Text & vbCrLf)
        ' The button is disabled once the 75th number is drawn.
        CallButton.Enabled = Uncalled.Count > 0
    End Sub

    Private Sub ListButton_Click(sender As Object, e As EventArgs) Handles ListButton.Click
        ShowCalled()
    End Sub

    Public Sub ShowCalled()
        My.Forms.NumberListForm.Visible = Not My.Forms.NumberListForm.Visible
    End Sub
End Class
