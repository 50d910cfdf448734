Namespace My.Resources

    'フォームが表示する画像を Resources.resx から読み出します。
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("空中投射.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property v_t_graph1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("v_t_graph1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 空気抵抗力1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("空気抵抗力1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 空気抵抗力投げ上げ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("空気抵抗力投げ上げ"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
