' Links a box barcode to the error text reported for it.
Namespace Logistica
Public Class PedidoExpedicaoAutomaticoErros
    Public Property CodigoBarras As String
    Public Property Erro As String
End Class
End Namespace
