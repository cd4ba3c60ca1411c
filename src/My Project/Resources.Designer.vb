Namespace My.Resources

    'The typed access to Resources.resx, as My.Resources.X and My.Resources.Resources.X.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DorvoTix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property AllBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AllBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bClose() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bClose"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bMin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bMin"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Drive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Drive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property General() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("General"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GreenBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GreenBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Help() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Help"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property KeyBoard() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KeyBoard"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mouse() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mouse"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OK() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("OK"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Other() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Other"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RedBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RedBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Save() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Save"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Screen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screen"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sound() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Sound")
            End Get
        End Property

        Friend ReadOnly Property Time() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Time"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
