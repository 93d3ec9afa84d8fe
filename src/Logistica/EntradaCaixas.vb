' XmlSerializer maps this to a Movimentos root whose repeated Movimento elements fill the Caixas
' list.
Imports System.Xml.Serialization

Namespace Logistica
<XmlRoot("Movimentos")>
Public Class EntradaCaixas
    Public Property PackingList As String
    Public Property Cliente As String
    <XmlElement("Movimento")>
    Public Property Caixas As List(Of EntradaCaixa)
End Class
End Namespace
