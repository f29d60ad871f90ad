Namespace My.Resources
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BrainPower.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property addnew() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("addnew"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property history() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("history"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property setting() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("setting"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
