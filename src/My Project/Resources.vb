Namespace My.Resources
    ''' <summary>
    ''' Exposes embedded images as read-only properties.
    ''' </summary>
    Friend Module Resources
        Friend ReadOnly Property Splash_Screen As Bitmap
            Get
                ' Each read builds a fresh Bitmap from the embedded Splash_Screen manifest stream;
                ' none is cached.
                Return New Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("Splash_Screen"))
            End Get
        End Property
    End Module
End Namespace
