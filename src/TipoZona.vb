''' <summary>
''' Top of a client's price tree: each type holds its zones, their packages and the weight prices.
''' </summary>
Public Class TipoZona
    Public Property Tipo() As String
    Public Property Nome() As String
    Public Property Zonas() As List(Of ZonaPacotes)
End Class
