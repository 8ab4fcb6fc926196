Namespace My.Resources
    ''' <summary>
    ''' The program's own images, read from My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources
        Private ResourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If ResourceMan Is Nothing Then
                    ResourceMan = New Global.System.Resources.ResourceManager("SeltaLor.Resources", GetType(Resources).Assembly)
                End If
                Return ResourceMan
            End Get
        End Property

        Friend ReadOnly Property buy_16x16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("buy_16x16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property buy_32x32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("buy_32x32"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property buy_16x161() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("buy_16x161"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property buy_32x321() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("buy_32x321"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property currency_16x16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("currency_16x16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property currency_32x32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("currency_32x32"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
