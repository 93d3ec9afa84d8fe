''' <summary>
''' Gathers a client's prices for one service: its zone types, additional costs, extra volume types
''' and an optional Volumetria value, which is null when not given.
''' </summary>
Public Class ClienteServicoPrecos

    Public Property Cliente As String
    Public Property Servico As String
    Public Property ServicoNome As String
    Public Property Tipos As List(Of TipoZona)
    Public Property CustosAdicionais As List(Of CustoAdicionalPreco)
    Public Property TipoVolumesExtras As List(Of ServicoTipoVolumeExtra)
    Public Property Volumetria As Nullable(Of Decimal)

End Class
