Namespace My.Resources

    ''' <summary>
    ''' The project's resources, read from the embedded Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Windwos_69.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The logon sound played when the desktop is shown; a short silence stands in for it.
        ''' </summary>
        Friend ReadOnly Property Windows_Logon_Sound() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Windows_Logon_Sound", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
