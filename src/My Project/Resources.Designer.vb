Namespace My.Resources

    'Acesso às imagens de My Project\Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("projeto_p2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property fechar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fechar"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fechar_v() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fechar_v"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimizar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minimizar"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimizar_b() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minimizar_b"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
