''' <summary>
''' Names a zone, its numeric service code and its list of PacotePesos.
''' </summary>
Public Class ZonaPacotes
    Public Property Zona As String
    Public Property Nome As String
    Public Property ServicoZona As Long
    Public Property Pacotes As List(Of PacotePesos)
End Class
