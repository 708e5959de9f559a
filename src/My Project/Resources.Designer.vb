Namespace My.Resources

    ''' <summary>
    ''' The project's images, read from the resources MeltaRa.Resources built from Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MeltaRa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property vistaclose1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vistaclose1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vistaclose2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vistaclose2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vistaclose3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vistaclose3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vistamin1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vistamin1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vistamin2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vistamin2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vistamin3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vistamin3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_pressed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_pressed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property About() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
