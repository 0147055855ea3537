Namespace My.Resources

    Friend Module Resource1

        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Return New Global.System.Resources.ResourceManager("brimemex.Resource1", GetType(Resource1).Assembly).GetObject("splash")
            End Get
        End Property
    End Module
End Namespace
