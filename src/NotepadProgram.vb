''' <summary>
''' Notepad: a text area with File > Open... and Save As... for plain text files.
''' </summary>
Public Class NotepadProgram

    Private Const TextFiles As String = "Text files|*.txt|All files|*.*"

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Using dialog As New OpenFileDialog With {.Filter = TextFiles}
            If dialog.ShowDialog() = DialogResult.OK Then TextBox1.Text = IO.File.ReadAllText(dialog.FileName)
        End Using
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        Using dialog As New SaveFileDialog With {.Filter = TextFiles}
            If dialog.ShowDialog() = DialogResult.OK Then IO.File.WriteAllText(dialog.FileName, TextBox1.Text)
        End Using
    End Sub
End Class
