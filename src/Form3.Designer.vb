<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RestoreButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Text = "Windwos will close and Windows will come back."
        '
        'RestoreButton
        '
        Me.RestoreButton.Location = New System.Drawing.Point(12, 40)
        Me.RestoreButton.Size = New System.Drawing.Size(120, 23)
        Me.RestoreButton.Text = "Restore Windows"
        '
        'Form3
        '
        Me.ClientSize = New System.Drawing.Size(284, 75)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Controls.Add(Me.RestoreButton)
        Me.Controls.Add(Me.Label1)
        Me.Text = "Restore Windows"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents RestoreButton As Windows.Forms.Button
End Class
