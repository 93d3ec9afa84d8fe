' Describes one incoming box with its packing list, factory, barcode, order, final customer and
' country, article, pair and carton counts, dimensions, weights, guide, address, delivery window
' and article details.
Namespace Logistica
Public Class EntradaCaixa
    Public Property PackingList As String
    Public Property Entrega As Date
    Public Property Fabrica As String
    Public Property CodigoBarras As String
    Public Property Encomenda As String
    Public Property CodClienteFinal As String
    Public Property NomeClienteFinal As String
    Public Property Pais As String
    Public Property RefArtigo As String
    Public Property DescArtigo As String
    Public Property Pares As Integer
    Public Property Cartoes As Integer
    Public Property Comprimento As Decimal
    Public Property Largura As Decimal
    Public Property Altura As Decimal
    Public Property PesoLiquido As Decimal
    Public Property PesoBruto As Decimal
    Public Property Guia As String
    ''' <summary>
    ''' Stays Nothing until an address object is assigned.
    ''' </summary>
    Public Property Morada As clsMorada
    ''' <summary>
    ''' DataEntregaInicial and DataEntregaFinal are plain Date values, so unset ones hold
    ''' Date.MinValue, not Nothing.
    ''' </summary>
    Public Property DataEntregaInicial As Date
    Public Property DataEntregaFinal As Date
    Public Property Material As String
    Public Property Cor As String
    Public Property DescPares As String
    Public Property Colecao As String
    ''' <summary>
    ''' Defaults to False when not set.
    ''' </summary>
    Public Property Anulada As Boolean
End Class
End Namespace
