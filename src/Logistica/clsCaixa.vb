' Describes one stored box: its client, locator, logistics position, entry and exit dates, order
' data, final recipient and dimensions. clsLocalizadorCaixas groups these boxes and sets
' Selecionada on all of them at once.
Namespace Logistica
Public Class clsCaixa
    Public Property Caixa As Guid
    Public Property Cliente As String
    Public Property ClienteNome As String
    Public Property Localizador As String
    Public Property Numero As Integer
    Public Property Posicao_Logistica As clsPosicao_Logistica
    ''' <summary>
    ''' The entry and exit dates are Nullable, so they stay Nothing until assigned.
    ''' </summary>
    Public Property Data_Entrada As Nullable(Of Date)
    Public Property Data_Saida As Nullable(Of Date)
    Public Property Encomenda As String
    Public Property Fornecedor As String
    Public Property CodClienteFinal As String
    Public Property Cliente_Final As clsEnderecos
    Public Property Palete As String
    Public Property PackingList As String
    Public Property BarCode As String
    Public Property PedidoCliente As String
    Public Property Observacoes As String
    Public Property PedidoExpedicao As String
    Public Property PedidoExpedicaoReferencia As String
    ''' <summary>
    ''' A new box counts as one item and starts unselected.
    ''' </summary>
    Public Property Itens As Integer = 1
    Public Property Selecionada As Boolean = False
    Public Property CartaPorteExt As String
    Public Property Comprimento As Decimal
    Public Property Largura As Decimal
    Public Property Altura As Decimal
    Public Property Peso As Decimal
    Public Property DataPicagem As Nullable(Of Date)
End Class

End Namespace
