''' <summary>
''' Microsoft Internet Crap: an address box, a Go button (also the Enter key) and the page below.
''' </summary>
Public Class internetcrap

    Private Sub GoButton_Click(sender As Object, e As EventArgs) Handles GoButton.Click
        WebBrowser1.Navigate(AddressBox.Text)
    End Sub
End Class
