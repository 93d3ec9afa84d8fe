''' <summary>
''' Plain data with no logic: an ID Guid, the CartaPorte number as a string, sender and recipient
''' addresses as clsMorada objects, COD as a Decimal beside the DAC flag, box count, weight and
''' dimensions, and the Exportada flag with ErroExportacao text. Both address properties start as
''' Nothing until assigned.
''' </summary>
Public Class PedidoCartaPorte

    Public Property ID As Guid
    Public Property Cliente As String
    Public Property CartaPorte As String
    Public Property Referencia As String
    Public Property Servico As String
    Public Property MoradaRemetente As clsMorada
    Public Property MoradaDestinatario As clsMorada
    Public Property COD As Decimal
    Public Property DAC As Boolean
    Public Property Observacoes As String
    Public Property TipoPacote As String
    Public Property DescricaoVolumes As String
    Public Property NCaixas As Short
    Public Property PesoTotal As Decimal
    Public Property Comprimento As Decimal
    Public Property Largura As Decimal
    Public Property Altura As Decimal
    Public Property Data As DateTime
    Public Property Exportada As Boolean
    Public Property ErroExportacao As String

End Class
