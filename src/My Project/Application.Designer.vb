Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Bingo_Caller.BingoCaller
        End Sub
    End Class
End Namespace
