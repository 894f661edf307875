''' <summary>
''' Acts as the desktop shell of a mock operating system: an MDI container whose menu items and
''' toolbar buttons open child forms inside it or show fixed message boxes. When the window first
''' appears, it puts the current Windows user name on the start menu, starts a timer that writes the
''' time to the taskbar label, and plays a logon sound.
''' </summary>
Public Class MDIParent1

    Private Sub ShutDownToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Shows the default form instance rather than a new one, and sets no MdiParent, so it
        ' opens as a separate top-level window.
        internetcrap.Show()
    End Sub

    Private Sub RestoreWindowsToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub RestoreWindowsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles RestoreWindowsToolStripMenuItem.Click
        ' Each click builds a new Form3, so repeated clicks open several independent windows;
        ' MdiParent is set before Show so the window appears inside this container.
        Dim frm As New Form3
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub MicrosoftInternetCrapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MicrosoftInternetCrapToolStripMenuItem.Click
        Dim frm As New internetcrap
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub MDIParent1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Shown fires once, after the form is first displayed, so the timer and sound start only
        ' when the desktop is visible.
        UsernameStartMenu.Text = Environment.UserName
        clockTimer.Start()
        ' Background mode returns at once, so the UI is not blocked while the sound plays.
        My.Computer.Audio.Play(My.Resources.Windows_Logon_Sound, AudioPlayMode.Background)
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim frm As New internetcrap
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        MsgBox("Windwos cannot find 'C:\$Recycle.Bin\S-6-9-42-0\'. Make sure you typed the name correctly, and then try again.", MsgBoxStyle.Critical, "C:\$Recycle.Bin\S-6-9-42-0\")
    End Sub

    Private Sub NotepadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotepadToolStripMenuItem.Click
        Dim frm As New NotepadProgram
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub WindwosMediaPlayerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindwosMediaPlayerToolStripMenuItem.Click
        ' Shows only a critical message box; no child form is opened.
        MsgBox("Windwos Media player is currently broke, it throws an Exception Unhandled error when opening a file. Rip 💀", MsgBoxStyle.Critical, "WMP is broke")
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim frm As New settings
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub LogOutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Like ShutDown, this reuses the default instance outside the MDI container.
        logonui.Show()
    End Sub


    Private Sub GoogolKhromiumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoogolKhromiumToolStripMenuItem.Click
        Dim frm As New khrome
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub clockTimer_Tick(sender As Object, e As EventArgs) Handles clockTimer.Tick
        ' Uses the current culture's long time format; until the first tick the label keeps its
        ' designer text.
        TimeTaskbar.Text = Now.ToLongTimeString()
    End Sub

    Private Sub FreeRobuxGeneratorWorking2023ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FreeRobuxGeneratorWorking2023ToolStripMenuItem.Click
        Dim frm As New bobuxgen
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Dim frm As New activate
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub AboutWindwosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutWindwosToolStripMenuItem.Click
        Dim frm As New windver
        frm.MdiParent = Me
        frm.Show()
    End Sub
End Class
