<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class internetcrap
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.GoButton = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'AddressBox
        '
        Me.AddressBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddressBox.Location = New System.Drawing.Point(3, 4)
        Me.AddressBox.Size = New System.Drawing.Size(400, 20)
        '
        'GoButton
        '
        Me.GoButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GoButton.Location = New System.Drawing.Point(409, 2)
        Me.GoButton.Size = New System.Drawing.Size(75, 23)
        Me.GoButton.Text = "Go"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 29)
        Me.WebBrowser1.Size = New System.Drawing.Size(487, 300)
        '
        'internetcrap
        '
        Me.AcceptButton = Me.GoButton
        Me.ClientSize = New System.Drawing.Size(487, 329)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GoButton)
        Me.Controls.Add(Me.AddressBox)
        Me.Text = "Microsoft Internet Crap"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AddressBox As Windows.Forms.TextBox
    Friend WithEvents GoButton As Windows.Forms.Button
    Friend WithEvents WebBrowser1 As Windows.Forms.WebBrowser
End Class
