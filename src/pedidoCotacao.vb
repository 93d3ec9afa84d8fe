''' <summary>
''' Collects the inputs of a request: origin and destination each as country code and name, postal
''' code and locality, plus the package type and option flags. COD, Seguro and Fatura each pair a
''' Boolean with a Decimal amount that nothing here keeps consistent. Volumes has no initialiser, so
''' unlike the lists in CartaPortePorVerificar it starts as Nothing.
''' </summary>
Public Class PedidoCotacao
    Public Property Cliente As String
    Public Property PaisOrigem As String
    Public Property PaisOrigemNome As String
    Public Property CodigoPostalOrigem As String
    Public Property LocalidadeOrigem As String
    Public Property PaisDestino As String
    Public Property PaisDestinoNome As String
    Public Property CodigoPostalDestino As String
    Public Property LocalidadeDestino As String
    Public Property TipoPacote As String
    Public Property TipoPacoteNome As String
    Public Property COD As Boolean
    Public Property CODValor As Decimal
    Public Property DAC As Boolean
    Public Property Seguro As Boolean
    Public Property SeguroValor As Decimal
    Public Property EntregaParticulares As Boolean
    Public Property EntregaSabado As Boolean
    Public Property SaidaSabado As Boolean
    Public Property Fatura As Boolean
    Public Property ValorFatura As Decimal
    Public Property Volumes As List(Of PedidoCotacaoVolume)

End Class
