''' <summary>
''' Holds a Pacote with name and pricing fields; Pesos is never initialised, so it starts as
''' Nothing.
''' </summary>
Public Class PacotePesos
    Public Property Pacote As String
    Public Property Nome As String
    Public Property PrecoAdicional As Decimal
    Public Property ValorMinimoVolume As Decimal
    Public Property ServicoPacote As Long
    Public Property Pesos As List(Of PesoPreco)
End Class
