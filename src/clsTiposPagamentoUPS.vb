''' <summary>
''' Maps an Integer TipoPagamento code to its Descricao text.
''' </summary>
Public Class clsTiposPagamentoUPS
    Public Property TipoPagamento As Integer
    Public Property Descricao As String
End Class
