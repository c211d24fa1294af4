Namespace My.Resources

    'A strongly-typed resource module, for looking up the pictures of My Project\Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        'Returns the cached ResourceManager instance used by this module.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ControlComponent3Brinetor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property KOHUTPNE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KOHUTPNE"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
