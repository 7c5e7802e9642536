Namespace My.Resources

    ''' <summary>
    ''' The project's images, embedded from src/Resources (blank placeholders).
    ''' </summary>
    Friend Module Resources

        ''' <summary>
        ''' Each call opens the PNG embedded as BradaRa.Name.png for the given Name and builds a new
        ''' Bitmap from it, so every property read gives a separate image. A missing resource yields
        ''' a Nothing stream, and the Bitmap constructor then throws.
        ''' </summary>
        Private Function Image(ByVal Name As String) As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("BradaRa." & Name & ".png"))
        End Function

        ''' <summary>
        ''' QUAL_1 through QUAL_5 supply the zoom pictures shown for Poor, Fair, Average, Good and
        ''' Excellent quality, in that order.
        ''' </summary>
        Friend ReadOnly Property QUAL_1() As Global.System.Drawing.Bitmap
            Get
                Return Image("QUAL_1")
            End Get
        End Property

        Friend ReadOnly Property QUAL_2() As Global.System.Drawing.Bitmap
            Get
                Return Image("QUAL_2")
            End Get
        End Property

        Friend ReadOnly Property QUAL_3() As Global.System.Drawing.Bitmap
            Get
                Return Image("QUAL_3")
            End Get
        End Property

        Friend ReadOnly Property QUAL_4() As Global.System.Drawing.Bitmap
            Get
                Return Image("QUAL_4")
            End Get
        End Property

        Friend ReadOnly Property QUAL_5() As Global.System.Drawing.Bitmap
            Get
                Return Image("QUAL_5")
            End Get
        End Property
    End Module
End Namespace
