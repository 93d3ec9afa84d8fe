' Flattens one box of a shipping order into the order Guid, client reference, consignment note and
' date, box number and barcode.
Namespace Logistica
Public Class PedidosExpedicaoCartaPorteCaixas
    Public Property Pedido_Expedicao As Guid
    Public Property RefereciaCliente As String
    Public Property CartaPorteData As Date
    Public Property CartaPorte As String
    Public Property NumeroCaixa As Short
    Public Property BarCode As String

End Class
End Namespace
