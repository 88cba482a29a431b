Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("_24mm_Natural_Time_Clock.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _101() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_101"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _102() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_102"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _109() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_109"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
