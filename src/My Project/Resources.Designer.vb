Namespace My.Resources

    ''' <summary>
    ''' The game's images. Every one of them is a blank placeholder (the pawns in four plain colours).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property arrow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chance() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chance", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property intro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("intro", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pion() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pion", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pion2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pion2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pion3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pion3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pion4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pion4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rules() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rules", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
