''' <summary>
''' Weight record pairing service and package text with a Decimal weight.
''' </summary>
Public Class clsPesos
    Public Property Servico As String
    Public Property Pacote As String
    Public Property Peso As Decimal
End Class
