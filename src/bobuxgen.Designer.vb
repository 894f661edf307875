<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bobuxgen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UsernameBox = New System.Windows.Forms.TextBox()
        Me.GenerateButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Username:"
        '
        'UsernameBox
        '
        Me.UsernameBox.Location = New System.Drawing.Point(80, 12)
        Me.UsernameBox.Size = New System.Drawing.Size(150, 20)
        '
        'GenerateButton
        '
        Me.GenerateButton.Location = New System.Drawing.Point(80, 40)
        Me.GenerateButton.Size = New System.Drawing.Size(75, 23)
        Me.GenerateButton.Text = "Generate"
        '
        'bobuxgen
        '
        Me.AcceptButton = Me.GenerateButton
        Me.ClientSize = New System.Drawing.Size(250, 75)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Controls.Add(Me.GenerateButton)
        Me.Controls.Add(Me.UsernameBox)
        Me.Controls.Add(Me.Label1)
        Me.Text = "Free robux generator working 2023"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents UsernameBox As Windows.Forms.TextBox
    Friend WithEvents GenerateButton As Windows.Forms.Button
End Class
