Namespace My.Resources

    'The project's resources from Resources.resx, read through one ResourceManager.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Fly_Hesap_Makinesi.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        'The toolstrip's background.
        Friend ReadOnly Property BaslikCubugu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BaslikCubugu"), System.Drawing.Bitmap)
            End Get
        End Property

        'The main window's background.
        Friend ReadOnly Property Screenshot_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screenshot_1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
