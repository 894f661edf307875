<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WallpaperButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'WallpaperButton
        '
        Me.WallpaperButton.Location = New System.Drawing.Point(12, 12)
        Me.WallpaperButton.Size = New System.Drawing.Size(130, 23)
        Me.WallpaperButton.Text = "Change wallpaper..."
        '
        'settings
        '
        Me.ClientSize = New System.Drawing.Size(250, 50)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Controls.Add(Me.WallpaperButton)
        Me.Text = "Settings"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WallpaperButton As Windows.Forms.Button
End Class
