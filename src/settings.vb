''' <summary>
''' Settings: the desktop's wallpaper.
''' </summary>
Public Class settings

    Private Sub WallpaperButton_Click(sender As Object, e As EventArgs) Handles WallpaperButton.Click
        Using dialog As New OpenFileDialog With {.Filter = "Pictures|*.bmp;*.gif;*.jpg;*.jpeg;*.png"}
            ' Cancel leaves the wallpaper as it was; OK sets the picture as the containing MDI
            ' parent's background.
            If dialog.ShowDialog() = DialogResult.OK Then MdiParent.BackgroundImage = Image.FromFile(dialog.FileName)
        End Using
    End Sub
End Class
