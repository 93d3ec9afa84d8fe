' Status of a request: numeric ID, client reference, state text and date.
Namespace Logistica
Public Class PedidoExpedicaoEstado
    Public Property ID As Long
    Public Property RefereciaCliente As String
    Public Property Estado As String
    Public Property Data As Date
End Class
End Namespace
