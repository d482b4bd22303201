Namespace My.Resources

    'Looks up the images that the forms show. Each one is a blank placeholder under Resources.
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Img2Drop.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ready0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ready0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ready1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ready1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DropImages() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DropImages"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DropImages2a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DropImages2a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DropImages2b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DropImages2b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Background0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Background1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ColorIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ColorIcon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
