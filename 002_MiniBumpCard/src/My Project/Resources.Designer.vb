Namespace My.Resources

    ' The marble pictures of Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mini_Bump_Card.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property redMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property greenMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("greenMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blueMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blueMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property purpleMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("purpleMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property orangeMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("orangeMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blackMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blackMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rainbowMarble() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rainbowMarble", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bully() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bully", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
