' Stand-in for the commercial IrisSkin skin renderer, which no registry serves: it draws no skin.
Namespace Global.Sunisoft.IrisSkin
    Public Class SkinEngine
    End Class
End Namespace
