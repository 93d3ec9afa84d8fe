' One box in an automatic shipping request: barcode, value with its currency, incoterm and
' delivery conditions, the final customer's code, name, address, email, phone and contact, and a
' quantity.
Namespace Logistica
Public Class PedidoExpedicaoAutomaticoCaixa
    Public Property Incoterm As String
    Public Property CondEntrega As String
    Public Property CodigoBarras As String
    Public Property Valor As Decimal
    Public Property MoedaFact As String
    Public Property CodClienteFinal As String
    Public Property NomeClienteFinal As String
    Public Property Rua As String
    Public Property Localidade As String
    Public Property CodPostal As String
    Public Property Pais As String
    Public Property Estado As String
    Public Property Email As String
    Public Property Telefone As String
    Public Property Quantidade As Integer
    Public Property Contacto As String
End Class
End Namespace
