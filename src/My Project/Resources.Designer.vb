Namespace My.Resources

    'The project's images, read from the RacingGame.Resources table that My Project\Resources.resx builds.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("RacingGame.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1828056() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1828056"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aerial_view_of_car_clipart_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aerial_view_of_car_clipart_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property broken_down_car_clipart_9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("broken_down_car_clipart_9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property glibersat_Nioubiteul() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("glibersat_Nioubiteul"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
