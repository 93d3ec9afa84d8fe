' Movimentos XML root with client and operator; each Movimento element becomes one
' PedidoExpedicaoAutomaticoCaixa.
Imports System.Xml.Serialization

Namespace Logistica
<XmlRoot("Movimentos")>
Public Class PedidoExpedicaoAutomatico
    Public Property Cliente As String
    Public Property Operador As String
    <XmlElement("Movimento")>
    Public Property Caixas As List(Of PedidoExpedicaoAutomaticoCaixa)
End Class
End Namespace
