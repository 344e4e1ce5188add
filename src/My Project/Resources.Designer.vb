Namespace My.Resources

    'Die Bilder des Projekts (Resources/*.png), als eingebettete Ressourcen gelesen.
    Friend Module Resources

        Friend ReadOnly Property company() As Global.System.Drawing.Bitmap
            Get
                Return Bild("company.png")
            End Get
        End Property

        Friend ReadOnly Property bmd() As Global.System.Drawing.Bitmap
            Get
                Return Bild("bmd.png")
            End Get
        End Property

        Private Function Bild(name As String) As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("IntraSell_Net_ImpEx." & name))
        End Function
    End Module
End Namespace
