Namespace My.Resources
    ' Strongly typed access to the images in Resources.resx.
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property refresh1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property right() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("right"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
