<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BingoCaller
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.CallLabel = New System.Windows.Forms.Label()
        Me.CallButton = New System.Windows.Forms.Button()
        Me.ListButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.CallLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold)
        Me.CallLabel.Location = New System.Drawing.Point(12, 12)
        Me.CallLabel.Name = "CallLabel"
        Me.CallLabel.Size = New System.Drawing.Size(260, 100)
        Me.CallLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CallButton.Location = New System.Drawing.Point(12, 124)
        Me.CallButton.Name = "CallButton"
        Me.CallButton.Size = New System.Drawing.Size(125, 30)
        Me.CallButton.Text = "Call Number"
        Me.ListButton.Location = New System.Drawing.Point(147, 124)
        Me.ListButton.Name = "ListButton"
        Me.ListButton.Size = New System.Drawing.Size(125, 30)
        Me.ListButton.Text = "Called Numbers"
        Me.ClientSize = New System.Drawing.Size(284, 166)
        Me.Controls.Add(Me.CallLabel)
        Me.Controls.Add(Me.CallButton)
        Me.Controls.Add(Me.ListButton)
        Me.Name = "BingoCaller"
        Me.Text = "Bingo Caller"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CallLabel As Label
    Friend WithEvents CallButton As Button
    Friend WithEvents ListButton As Button
End Class
