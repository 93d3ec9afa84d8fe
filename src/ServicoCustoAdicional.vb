''' <summary>
''' Plain data class for one additional cost of a service, with a Contem flag and minimum/maximum
''' values.
''' </summary>
Public Class ServicoCustoAdicional
    Public Property ServicoCustoAdicional As Int64
    Public Property Contem As Boolean
    Public Property CustoAdicional As String
    Public Property Descricao As String
    Public Property TipoCalculo As String
    Public Property ValorMinimo As Decimal
    Public Property ValorMaximo As Decimal
End Class
