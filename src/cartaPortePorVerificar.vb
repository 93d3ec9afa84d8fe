''' <summary>
''' Holds CartaPorte totals and date; Pacotes auto-initialises to an empty list on construction.
''' </summary>
Public Class CartaPortePorVerificar

    Public Property CartaPorte As String
    Public Property TotalPacotes As Integer
    Public Property TotalKgs As Decimal
    Public Property Data As DateTime
    Public Property Pacotes As New List(Of PacoteVerificado)

End Class
