''' <summary>
''' The log-on screen that logging out shows.
''' </summary>
Public Class logonui
    Inherits Form

    Public Sub New()
        Text = "Log on to Windwos"
    End Sub
End Class
