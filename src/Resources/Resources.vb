Namespace My.Resources

    ' The images the designers name. The art is missing, so each is a blank placeholder image
    ' (Resources\*.png, embedded in the program).
    Friend Module Resources
        ''' <summary>
        ''' Builds the resource name from the image name, so "Wizard" gives "DalneFen.Wizard.png",
        ''' then decodes the embedded stream. Each call makes a new Bitmap, so every property read
        ''' returns a separate image that the caller owns.
        ''' </summary>
        Private Function Resim(ByVal ad As String) As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("DalneFen." & ad & ".png"))
        End Function

        ''' <summary>
        ''' Nothing is cached: each read decodes the image again, so callers that keep the result
        ''' should dispose it when done.
        ''' </summary>
        Friend ReadOnly Property Wizard As System.Drawing.Bitmap
            Get
                Return Resim("Wizard")
            End Get
        End Property

        Friend ReadOnly Property bul As System.Drawing.Bitmap
            Get
                Return Resim("bul")
            End Get
        End Property

        Friend ReadOnly Property ekle22 As System.Drawing.Bitmap
            Get
                Return Resim("ekle22")
            End Get
        End Property

        Friend ReadOnly Property excelminik As System.Drawing.Bitmap
            Get
                Return Resim("excelminik")
            End Get
        End Property

        Friend ReadOnly Property kaydet As System.Drawing.Bitmap
            Get
                Return Resim("kaydet")
            End Get
        End Property

        Friend ReadOnly Property silminik As System.Drawing.Bitmap
            Get
                Return Resim("silminik")
            End Get
        End Property

        ''' <summary>
        ''' Manifest resource names are case-sensitive, so "transfer" must match the embedded file's
        ''' name exactly.
        ''' </summary>
        Friend ReadOnly Property transfer As System.Drawing.Bitmap
            Get
                Return Resim("transfer")
            End Get
        End Property
    End Module

End Namespace
