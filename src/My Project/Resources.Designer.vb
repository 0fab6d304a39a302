' The bitmaps of My Project/Resources.resx. Their art is missing: each is a blank placeholder.
Namespace My.Resources

    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("GaldeNex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        'Enacbe kroga za ravnine XY, XZ, YZ
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_1")
            End Get
        End Property
        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_2")
            End Get
        End Property
        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_3")
            End Get
        End Property
        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_6")
            End Get
        End Property
        'Enacbe funkcij: kvadratna, kubicna, sinusna
        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_7")
            End Get
        End Property
        Friend ReadOnly Property _8() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_8")
            End Get
        End Property
        Friend ReadOnly Property _9() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("_9")
            End Get
        End Property
        Friend ReadOnly Property Aksonometricna_koti() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("Aksonometricna_koti")
            End Get
        End Property
    End Module

End Namespace
