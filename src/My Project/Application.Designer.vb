Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Windwos_69.MDIParent1
        End Sub
    End Class
End Namespace
