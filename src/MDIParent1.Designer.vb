<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.Taskbar = New System.Windows.Forms.ToolStrip()
        Me.StartButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.UsernameStartMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftInternetCrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindwosMediaPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogolKhromiumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeRobuxGeneratorWorking2023ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutWindwosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestoreWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeTaskbar = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.clockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Taskbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Taskbar
        '
        Me.Taskbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Taskbar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Taskbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartButton, Me.TimeTaskbar, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.Taskbar.Location = New System.Drawing.Point(0, 388)
        Me.Taskbar.Name = "Taskbar"
        Me.Taskbar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Taskbar.Size = New System.Drawing.Size(667, 25)
        Me.Taskbar.TabIndex = 0
        Me.Taskbar.Text = "ToolStrip1"
        '
        'StartButton
        '
        Me.StartButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StartButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsernameStartMenu, Me.ToolStripSeparator3, Me.SettingsToolStripMenuItem, Me.ProgramsToolStripMenuItem, Me.ToolStripSeparator2, Me.RestoreWindowsToolStripMenuItem})
        Me.StartButton.ForeColor = System.Drawing.Color.Black
        Me.StartButton.Image = CType(resources.GetObject("StartButton.Image"), System.Drawing.Image)
        Me.StartButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StartButton.Name = "StartButton"
        Me.StartButton.ShowDropDownArrow = False
        Me.StartButton.Size = New System.Drawing.Size(20, 22)
        Me.StartButton.Text = "Start"
        '
        'UsernameStartMenu
        '
        Me.UsernameStartMenu.Name = "UsernameStartMenu"
        Me.UsernameStartMenu.Size = New System.Drawing.Size(180, 22)
        Me.UsernameStartMenu.Text = "Username"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ProgramsToolStripMenuItem
        '
        Me.ProgramsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicrosoftInternetCrapToolStripMenuItem, Me.NotepadToolStripMenuItem, Me.WindwosMediaPlayerToolStripMenuItem, Me.GoogolKhromiumToolStripMenuItem, Me.FreeRobuxGeneratorWorking2023ToolStripMenuItem, Me.AboutWindwosToolStripMenuItem})
        Me.ProgramsToolStripMenuItem.Image = CType(resources.GetObject("ProgramsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProgramsToolStripMenuItem.Name = "ProgramsToolStripMenuItem"
        Me.ProgramsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgramsToolStripMenuItem.Text = "Programs"
        '
        'MicrosoftInternetCrapToolStripMenuItem
        '
        Me.MicrosoftInternetCrapToolStripMenuItem.Image = CType(resources.GetObject("MicrosoftInternetCrapToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MicrosoftInternetCrapToolStripMenuItem.Name = "MicrosoftInternetCrapToolStripMenuItem"
        Me.MicrosoftInternetCrapToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.MicrosoftInternetCrapToolStripMenuItem.Text = "Microsoft Internet Crap"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Image = CType(resources.GetObject("NotepadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.NotepadToolStripMenuItem.Text = "Notepad"
        '
        'WindwosMediaPlayerToolStripMenuItem
        '
        Me.WindwosMediaPlayerToolStripMenuItem.Image = CType(resources.GetObject("WindwosMediaPlayerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindwosMediaPlayerToolStripMenuItem.Name = "WindwosMediaPlayerToolStripMenuItem"
        Me.WindwosMediaPlayerToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.WindwosMediaPlayerToolStripMenuItem.Text = "Windwos Media Player"
        '
        'GoogolKhromiumToolStripMenuItem
        '
        Me.GoogolKhromiumToolStripMenuItem.Enabled = False
        Me.GoogolKhromiumToolStripMenuItem.Name = "GoogolKhromiumToolStripMenuItem"
        Me.GoogolKhromiumToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.GoogolKhromiumToolStripMenuItem.Text = "Googol Khromium (W.I.P)"
        '
        'FreeRobuxGeneratorWorking2023ToolStripMenuItem
        '
        Me.FreeRobuxGeneratorWorking2023ToolStripMenuItem.Name = "FreeRobuxGeneratorWorking2023ToolStripMenuItem"
        Me.FreeRobuxGeneratorWorking2023ToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FreeRobuxGeneratorWorking2023ToolStripMenuItem.Text = "Free robux generator working 2023"
        '
        'AboutWindwosToolStripMenuItem
        '
        Me.AboutWindwosToolStripMenuItem.Name = "AboutWindwosToolStripMenuItem"
        Me.AboutWindwosToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.AboutWindwosToolStripMenuItem.Text = "About Windwos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'RestoreWindowsToolStripMenuItem
        '
        Me.RestoreWindowsToolStripMenuItem.Name = "RestoreWindowsToolStripMenuItem"
        Me.RestoreWindowsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RestoreWindowsToolStripMenuItem.Text = "Restore Windows"
        '
        'TimeTaskbar
        '
        Me.TimeTaskbar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TimeTaskbar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TimeTaskbar.ForeColor = System.Drawing.Color.Black
        Me.TimeTaskbar.Name = "TimeTaskbar"
        Me.TimeTaskbar.Size = New System.Drawing.Size(33, 22)
        Me.TimeTaskbar.Text = "Time"
        Me.TimeTaskbar.ToolTipText = "Time"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Internet"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Avtivate Windwos"
        '
        'clockTimer
        '
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.DimGray
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(514, 343)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Activate Windwos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DimGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(411, 361)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(244, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Click on the keys icon on the taskbar to activate Windwos."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(667, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Taskbar)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IsMdiContainer = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MDIParent1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Windwos Explorer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Taskbar.ResumeLayout(False)
        Me.Taskbar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Taskbar As Windows.Forms.ToolStrip
    Friend WithEvents StartButton As Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RestoreWindowsToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramsToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftInternetCrapToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As Windows.Forms.ToolStripSeparator
    Friend WithEvents UsernameStartMenu As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindwosMediaPlayerToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents clockTimer As Windows.Forms.Timer
    Friend WithEvents GoogolKhromiumToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As Windows.Forms.ToolStripButton
    Friend WithEvents TimeTaskbar As Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As Windows.Forms.ToolStripButton
    Friend WithEvents FreeRobuxGeneratorWorking2023ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents AboutWindwosToolStripMenuItem As Windows.Forms.ToolStripMenuItem
End Class
