''' <summary>
''' Pairs a service and an additional cost, each by code and name, with a Decimal amount.
''' </summary>
Public Class CustoAdicionalPreco
    Public Property ServicoCustoAdicional As Long
    Public Property Servico As String
    Public Property ServicoNome As String
    Public Property CustoAdicional As String
    Public Property CustoAdicionalNome As String
    Public Property Valor As Decimal
End Class
