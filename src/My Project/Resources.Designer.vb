Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("LorvaNor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property marca_de_verificacion() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("marca_de_verificacion"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wrong() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wrong"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property efe_Prima_ce_original() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("efe_Prima_ce_original"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Riostra7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Riostra7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Riostra6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Riostra6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo_Riostra_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo_Riostra_2"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
