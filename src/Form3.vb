''' <summary>
''' Restore Windows, at the foot of the Start menu: its button ends Windwos.
''' </summary>
Public Class Form3

    Private Sub RestoreButton_Click(sender As Object, e As EventArgs) Handles RestoreButton.Click
        Application.Exit()
    End Sub
End Class
