Namespace My.Resources

    'Modulo delle risorse fortemente tipizzate del progetto: ogni immagine di Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("NORAX1._3.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Colline_azzurre() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Colline_azzurre"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Colline_azzurre1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Colline_azzurre1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Colline_azzurre2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Colline_azzurre2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calendario_stagioni_gennaio_01_2009x() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calendario_stagioni_gennaio_01_2009x"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
