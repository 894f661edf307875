''' <summary>
''' Googol Khromium (W.I.P): for now the Internet Crap browser under its own title.
''' </summary>
Public Class khrome
    Inherits internetcrap

    Public Sub New()
        Text = "Googol Khromium"
    End Sub
End Class
