<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumberListForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CalledListTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'CalledListTextBox
        '
        Me.CalledListTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalledListTextBox.Location = New System.Drawing.Point(12, 12)
        Me.CalledListTextBox.Multiline = True
        Me.CalledListTextBox.Name = "CalledListTextBox"
        Me.CalledListTextBox.ReadOnly = True
        Me.CalledListTextBox.Size = New System.Drawing.Size(277, 202)
        Me.CalledListTextBox.TabIndex = 0
        '
        'NumberListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 226)
        Me.Controls.Add(Me.CalledListTextBox)
        Me.Name = "NumberListForm"
        Me.Text = "Called Numbers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CalledListTextBox As TextBox
End Class
