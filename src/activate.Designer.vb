<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class activate
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KeyBox = New System.Windows.Forms.TextBox()
        Me.ActivateButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Product key:"
        '
        'KeyBox
        '
        Me.KeyBox.Location = New System.Drawing.Point(85, 12)
        Me.KeyBox.Size = New System.Drawing.Size(200, 20)
        '
        'ActivateButton
        '
        Me.ActivateButton.Location = New System.Drawing.Point(85, 40)
        Me.ActivateButton.Size = New System.Drawing.Size(75, 23)
        Me.ActivateButton.Text = "Activate"
        '
        'activate
        '
        Me.AcceptButton = Me.ActivateButton
        Me.ClientSize = New System.Drawing.Size(300, 75)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Controls.Add(Me.ActivateButton)
        Me.Controls.Add(Me.KeyBox)
        Me.Controls.Add(Me.Label1)
        Me.Text = "Avtivate Windwos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents KeyBox As Windows.Forms.TextBox
    Friend WithEvents ActivateButton As Windows.Forms.Button
End Class
