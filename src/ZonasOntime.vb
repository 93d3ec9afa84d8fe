''' <summary>
''' Maps a postal code and country to a delegation's code, postal code, name and city, and to zone
''' strings.
''' </summary>
Public Class ZonasOntime
    Public Property CodigoPostal As String
    Public Property Pais As String
    Public Property CodigoDelegacao As String
    Public Property CodigoPostalDelegacao As String
    Public Property CodigoZona As String
    Public Property NomeDelegacao As String
    Public Property CidadeDelegacao As String
    Public Property ZonaReparto As String
End Class
