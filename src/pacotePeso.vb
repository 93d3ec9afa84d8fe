''' <summary>
''' Pairs a Pacote string with a Decimal Peso, with no other logic.
''' </summary>
Public Class PacotePeso
    Public Property Pacote As String
    Public Property Peso As Decimal
End Class
