' Maps one barcode string to one client order reference string.
Namespace Logistica
Public Class BarCodePedidoCliente
    Public Property Barcode As String
    Public Property PedidoCliente As String
End Class
End Namespace
