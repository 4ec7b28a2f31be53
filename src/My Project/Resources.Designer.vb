Namespace My.Resources

    ''' <summary>
    ''' Images de l'application (Resources.resx).
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TestFluxLanberen.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Active() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Active", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_firefox() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B_firefox", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Desactivee() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Desactivee", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property firefox() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("firefox", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lanberen2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lanberen2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_asip() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_asip", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Terminaux_TMAJ() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Terminaux_TMAJ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
