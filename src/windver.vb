''' <summary>
''' About Windwos: the product name and version of the running program.
''' </summary>
Public Class windver

    Private Sub windver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VersionLabel.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Close()
    End Sub
End Class
