''' <summary>
''' Drives the default form instances: one test runs a full 75-number game through the call button,
''' and the other toggles the list form across a close and an application exit.
''' </summary>
Public Class BingoCallerTests
    <Fact>
    Public Sub CallsEachNumberOnceWithItsLetter()
        Dim calls As New List(Of String)
        Forms.BingoCaller.Show()
        ' The 76th click hits the disabled button and does nothing, so the last label repeats the
        ' 75th call.
        For i = 1 To 76
            Forms.BingoCaller.CallButton.PerformClick()
            calls.Add(Forms.BingoCaller.CallLabel.Text)
        Next
        Assert.False(Forms.BingoCaller.CallButton.Enabled)
        Assert.Equal(75, calls.Distinct().Count())
        For Each c In calls
            Dim n = CInt(c.Substring(2))
            Assert.Equal("BINGO"((n - 1) \ 15) & " " & n, c)
        Next
        ' The line break after each call leaves an empty last line.
        Assert.Equal(calls.Take(75).Append(""), Forms.NumberListForm.CalledListTextBox.Lines)
    End Sub

    <Fact>
    Public Sub ClosingTheListHidesIt()
        Forms.BingoCaller.ShowCalled()
        Assert.True(Forms.NumberListForm.Visible)
        Forms.NumberListForm.Close()
        Assert.False(Forms.NumberListForm.Visible)
        Forms.BingoCaller.ShowCalled()
        Assert.True(Forms.NumberListForm.Visible)
        Dim list = Forms.NumberListForm
        Windows.Forms.Application.Exit()
        Assert.True(list.IsDisposed)
    End Sub
End Class
