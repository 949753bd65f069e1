' Stand-in for the licence check (Altevo.Products.Desktop). There is no licence server here, so no
' product on any domain is ever activated.
Namespace Altevo.Products.Desktop
    Public NotInheritable Class Activation
        Public Shared Function IsActivated(ByVal productId As String, ByVal domain As String) As Boolean
            Return False
        End Function
    End Class
End Namespace
