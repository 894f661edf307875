''' <summary>
''' Each job started as a user starts it: from the desktop's own menu item or taskbar button.
''' </summary>
Public Class DesktopTests

    ''' <summary>
    ''' A new desktop is built before every test and disposed after it, so windows opened by one
    ''' test never carry over into the next.
    ''' </summary>
    Private desktop As MDIParent1

    <SetUp>
    Public Sub StartDesktop()
        desktop = New MDIParent1
        desktop.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseDesktop()
        ' This runs even when the test failed, so the next test's SetUp always starts from a fresh
        ' desktop.
        desktop.Dispose()
    End Sub

    ''' <summary>Runs click while a timer answers the modal window it opens; returns that window's caption.</summary>
    Private Shared Function Answer(click As Action, reply As Action(Of Form)) As String
        Dim caption As String = Nothing
        ' The timer starts before click because click only returns once its modal window closes;
        ' ticks every 50 ms arrive through that window's message loop and poll for it.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                    ' If nothing modal is open yet, the next tick looks again.
                    If dialog Is Nothing Then Return
                    ' Stopping before reply means reply runs at most once per call.
                    timer.Stop()
                    ' The caption is read before reply, because reply may close the window.
                    caption = dialog.Text
                    reply(dialog)
                End Sub
            timer.Start()
            click()
        End Using
        ' The result stays Nothing if no modal form turned up before click returned.
        Return caption
    End Function

    ''' <summary>
    ''' Closes whatever modal window click opens and returns that window's caption.
    ''' </summary>
    Private Shared Function Dismiss(click As Action) As String
        Return Answer(click, Sub(box) box.Close())
    End Function

    ''' <summary>Types a path into a file dialog's "File name" box and confirms it.</summary>
    Private Shared Sub Choose(dialog As Form, path As String)
        ' Only controls of exactly type ComboBox count, and the one with the smallest Top is
        ' taken; First throws if there are none.
        Descendants(dialog).Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = path
        Press(dialog, "Open", "Save")
    End Sub

    Private Shared Sub Press(dialog As Form, ParamArray captions() As String)
        ' Clicks the first button in tree order whose text matches any given caption, so a single
        ' call serves both Open and Save dialogs.
        CType(Descendants(dialog).First(Function(c) TypeOf c Is Button AndAlso captions.Contains(c.Text)), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Each control is followed by its own descendants, so controls nested at any depth are
    ''' searched.
    ''' </summary>
    Private Shared Function Descendants(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In parent.Controls
            all.Add(child)
            all.AddRange(Descendants(child))
        Next
        Return all
    End Function

    ''' <summary>
    ''' Single throws unless exactly one MDI child of type T is open, so each test opens that window
    ''' only once.
    ''' </summary>
    Private Function Child(Of T As Form)() As T
        Return desktop.MdiChildren.OfType(Of T)().Single()
    End Function

    <Test>
    Public Sub StartMenuShowsUserAndClockShowsTime()
        Assert.That(desktop.UsernameStartMenu.Text, [Is].EqualTo(Environment.UserName))
        Dim before = Now.ToLongTimeString()
        Dim deadline = Now.AddSeconds(5)
        ' Waits up to five seconds for the clock label to replace its placeholder text.
        Do While desktop.TimeTaskbar.Text = "Time" AndAlso Now < deadline
            Application.DoEvents()
        Loop
        ' Either time is accepted, so a tick across a second boundary, such as 10:00:59 before and
        ' 10:01:00 after, does not fail the test.
        Assert.That(desktop.TimeTaskbar.Text, [Is].EqualTo(before).Or.EqualTo(Now.ToLongTimeString()))
    End Sub

    <Test>
    Public Sub MediaPlayerSaysItIsBroke()
        Assert.That(Dismiss(AddressOf desktop.WindwosMediaPlayerToolStripMenuItem.PerformClick), [Is].EqualTo("WMP is broke"))
    End Sub

    <Test>
    Public Sub RestoreWindowsOpensOneWindowEachClickAndItsButtonEndsWindwos()
        desktop.RestoreWindowsToolStripMenuItem.PerformClick()
        desktop.RestoreWindowsToolStripMenuItem.PerformClick()
        Assert.That(desktop.MdiChildren.OfType(Of Form3)().Count(), [Is].EqualTo(2))
        desktop.MdiChildren.OfType(Of Form3)().First().RestoreButton.PerformClick()
        ' Ending Windwos closes the desktop, so it no longer appears among the open forms.
        Assert.That(Application.OpenForms.Cast(Of Form)().Contains(desktop), [Is].False)
    End Sub

    <Test>
    Public Sub InternetCrapOpensFromMenuAndTaskbar()
        desktop.MicrosoftInternetCrapToolStripMenuItem.PerformClick()
        desktop.ToolStripButton1.PerformClick()
        ' Each route opens its own window rather than reusing an existing one.
        Assert.That(desktop.MdiChildren.OfType(Of internetcrap)().Count(), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub NotepadSavesAndOpensText()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "windwos-notepad.txt")
        ' Any file left by an earlier run is removed, so the read below checks only this save.
        IO.File.Delete(path)
        desktop.NotepadToolStripMenuItem.PerformClick()
        Dim notepad = Child(Of NotepadProgram)()
        notepad.TextBox1.Text = "Hello from Windwos"
        ' The reply types the path into the dialog and confirms it; Open below reads the file back
        ' into the emptied box.
        Answer(AddressOf notepad.SaveAsToolStripMenuItem.PerformClick, Sub(d) Choose(d, path))
        Assert.That(IO.File.ReadAllText(path), [Is].EqualTo("Hello from Windwos"))
        notepad.TextBox1.Text = ""
        Answer(AddressOf notepad.OpenToolStripMenuItem.PerformClick, Sub(d) Choose(d, path))
        Assert.That(notepad.TextBox1.Text, [Is].EqualTo("Hello from Windwos"))
    End Sub

    <Test>
    Public Sub SettingsChangesWallpaper()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "windwos-wallpaper.png")
        ' The odd 7 by 5 size lets the background's size prove that this picture was the one
        ' loaded.
        Using picture As New Bitmap(7, 5)
            picture.Save(path, Imaging.ImageFormat.Png)
        End Using
        desktop.SettingsToolStripMenuItem.PerformClick()
        Answer(AddressOf Child(Of settings)().WallpaperButton.PerformClick, Sub(d) Choose(d, path))
        Assert.That(desktop.BackgroundImage.Size, [Is].EqualTo(New Size(7, 5)))
    End Sub

    <Test>
    Public Sub RobuxGeneratorAsksForNameThenOwnsUp()
        desktop.FreeRobuxGeneratorWorking2023ToolStripMenuItem.PerformClick()
        Dim generator = Child(Of bobuxgen)()
        ' An empty box gives the warning caption, and the typed name shows up in the second
        ' caption.
        Assert.That(Dismiss(AddressOf generator.GenerateButton.PerformClick), [Is].EqualTo("No username"))
        generator.UsernameBox.Text = "Bob"
        Assert.That(Dismiss(AddressOf generator.GenerateButton.PerformClick), [Is].EqualTo("0 robux for Bob"))
    End Sub

    <Test>
    Public Sub AboutShowsVersion()
        desktop.AboutWindwosToolStripMenuItem.PerformClick()
        Assert.That(Child(Of windver)().VersionLabel.Text, Does.Contain(GetType(MDIParent1).Assembly.GetName().Version.ToString()))
    End Sub

    <Test>
    Public Sub ActivationRefusesEveryKey()
        desktop.ToolStripButton2.PerformClick()
        Dim activation = Child(Of activate)()
        Assert.That(Dismiss(AddressOf activation.ActivateButton.PerformClick), [Is].EqualTo("No product key"))
        activation.KeyBox.Text = "AAAAA-BBBBB-CCCCC-DDDDD-EEEEE"
        Assert.That(Dismiss(AddressOf activation.ActivateButton.PerformClick), [Is].EqualTo("Invalid product key"))
        Assert.That(desktop.Label1.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub CancelInADialogChangesNothing()
        Dim cancel As Action(Of Form) = Sub(d) Press(d, "Cancel")
        desktop.NotepadToolStripMenuItem.PerformClick()
        Dim notepad = Child(Of NotepadProgram)()
        notepad.TextBox1.Text = "kept"
        Answer(AddressOf notepad.OpenToolStripMenuItem.PerformClick, cancel)
        Assert.That(notepad.TextBox1.Text, [Is].EqualTo("kept"))
        Dim wallpaper = desktop.BackgroundImage
        desktop.SettingsToolStripMenuItem.PerformClick()
        Answer(AddressOf Child(Of settings)().WallpaperButton.PerformClick, cancel)
        ' SameAs checks for the very same object, so a reloaded image would fail even if it looked
        ' identical.
        Assert.That(desktop.BackgroundImage, [Is].SameAs(wallpaper))
    End Sub
End Class
