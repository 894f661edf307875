''' <summary>
''' The free robux generator, a joke: it asks for a user name and then owns up that it sends nothing.
''' </summary>
Public Class bobuxgen

    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        If UsernameBox.Text = "" Then
            MsgBox("Enter your username to get your free robux.", MsgBoxStyle.Exclamation, "No username")
        Else
            MsgBox("Sending robux to " & UsernameBox.Text & "... just kidding: no robux were sent. Free robux generators are a scam.", MsgBoxStyle.Information, "0 robux for " & UsernameBox.Text)
        End If
    End Sub
End Class
