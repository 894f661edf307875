<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class windver
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(12, 12)
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(12, 40)
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.Text = "OK"
        '
        'windver
        '
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(250, 75)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.VersionLabel)
        Me.Text = "About Windwos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents VersionLabel As Windows.Forms.Label
    Friend WithEvents OKButton As Windows.Forms.Button
End Class
