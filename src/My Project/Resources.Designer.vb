Namespace My.Resources

    'The project's own resources: the images of Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JALRADOR.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
