' Describes one shipping order: the client, date, final recipient and address, reference, box
' counts per locator, consignment note, cash-on-delivery amount and notes.
Namespace Logistica
Public Class clsPedido_Expedicao
    ''' <summary>
    ''' These are Nullable, so an order can exist without an identifier, a date or a consignment
    ''' note.
    ''' </summary>
    Public Property Pedido_Expedicao As Nullable(Of Guid)
    Public Property Numero As Long
    Public Property Cliente As clsUtilizadores
    Public Property [Data] As Nullable(Of Date)
    Public Property Cliente_Final As clsEnderecos
    Public Property Morada As clsMorada
    Public Property Referencia As String
    Public Property LocalizadorNCaixas As List(Of clsLocalizadorNCaixas)
    Public Property Terminada As Boolean
    Public Property Carta_Porte As Nullable(Of Guid)
    Public Property Carta_Porte_Numero As String
    Public Property SemExpedicao As Boolean
    Public Property Operador As String
    Public Property ValorCobranca As Decimal
    Public Property CobrancaDinheiro As Boolean
    Public Property Observacoes As String
End Class
End Namespace
