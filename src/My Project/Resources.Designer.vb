Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Root_16.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Red() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Red"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Blue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Drop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Drop"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Clear() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Clear"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
