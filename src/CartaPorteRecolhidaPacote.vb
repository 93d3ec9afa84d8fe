''' <summary>
''' One volume row: Serie, Carta_Porte, Volume number, a Picagens count and a timestamp.
''' </summary>
Public Class CartaPorteRecolhidaPacote
    Public Property Serie() As String
    Public Property Carta_Porte() As Integer
    Public Property Volume() As Int16
    Public Property Picagens() As Int16
    Public Property Data() As DateTime
End Class
