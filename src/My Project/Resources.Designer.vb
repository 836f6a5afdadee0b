Namespace My.Resources

    ' The toolbar images; each is a blank placeholder PNG in src/Resources, as the art is missing.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CalbeVan_WritPad.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property rainbow_documents() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rainbow_documents"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rainbow_documents1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rainbow_documents1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wighets() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wighets"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property window() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("window"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
