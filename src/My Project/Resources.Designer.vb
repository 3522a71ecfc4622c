Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("prendario_movimientos.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property accept_1_() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("accept_1_"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1327618503_br_next() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1327618503_br_next"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
