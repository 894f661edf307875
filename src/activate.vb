''' <summary>
''' Windwos activation: asks for a product key and accepts none.
''' </summary>
Public Class activate

    Private Sub ActivateButton_Click(sender As Object, e As EventArgs) Handles ActivateButton.Click
        If KeyBox.Text = "" Then
            MsgBox("Enter a product key to activate Windwos.", MsgBoxStyle.Exclamation, "No product key")
        Else
            MsgBox("The product key " & KeyBox.Text & " is not valid.", MsgBoxStyle.Critical, "Invalid product key")
        End If
    End Sub
End Class
