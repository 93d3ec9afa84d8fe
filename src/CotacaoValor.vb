''' <summary>
''' Carries one quote for a service and client: volume count, weight, base value, fuel surcharge,
''' final and total values, and any error text. Per-volume rows sit in a list of
''' CotacaoValorVolumes, and extra charges sit in a list of CotacaoValorCustoExtra.
''' CotacaoValorVolumes keeps its totals and per-volume weights in step. Setting a total derives the
''' per-volume figure, and reading a total returns the stored value only while the per-volume figure
''' still matches it.
''' </summary>
Public Class CotacaoValor

    Public Property Servico As String
    Public Property Nome As String
    Public Property Cliente As String
    Public Property ModoFaturacao As String
    Public Property NVolumes As Integer
    Public Property Peso As Decimal
    Public Property Valor As Decimal
    Public Property Erros As String
    Public Property TabelaGeral As String
    Public Property TaxaCombustivel As Decimal
    Public Property ValorFinal As Decimal
    Public Property ValorTotal As Decimal


    Public Property Extras As List(Of CotacaoValorCustoExtra)

    Public Property Volumes As List(Of CotacaoValorVolumes)


End Class

Public Class CotacaoValorVolumes

    Public Property Servico As String
    Public Property Volumes As Short
    Public Property Peso As Decimal
    Public Property PesoV As Decimal
    ''' <summary>
    ''' Stays null until PesoTotal is first set. After that, the getter trusts it only while Peso
    ''' still equals its rounded share.
    ''' </summary>
    Private _PesoTotal As Decimal?
    Public Property PesoTotal As Decimal
        Get
            ' The total given is kept while Peso is still its share; else derived from Peso.
            If _PesoTotal.HasValue AndAlso (Volumes = 0 OrElse Peso = Math.Round(_PesoTotal.Value / Volumes, 2)) Then Return _PesoTotal.Value
            ' This line runs when no total was set, or when Peso or Volumes changed after the set.
            ' For example, 4 volumes at 2.5 give 10.
            Return Peso * Volumes
        End Get
        Set(value As Decimal)
            ' Also stores a per-parcel weight rounded half-to-even to 2 decimals: 10 over 3
            ' volumes stores 3.33. With no volumes Peso is left as it is.
            _PesoTotal = value
            If Volumes <> 0 Then Peso = Math.Round(value / Volumes, 2)
        End Set
    End Property

    ''' <summary>
    ''' Backs PesoTotalV the same way that _PesoTotal backs PesoTotal.
    ''' </summary>
    Private _PesoTotalV As Decimal?
    Public Property PesoTotalV As Decimal
        Get
            ' Uses the same rule as PesoTotal, applied to PesoV. After 10 is set on 3 volumes,
            ' PesoV is 3.33 and this returns 10 rather than 9.99. If Volumes then changes to 5,
            ' the share no longer matches, so the getter returns 3.33 times 5, which is 16.65.
            If _PesoTotalV.HasValue AndAlso (Volumes = 0 OrElse PesoV = Math.Round(_PesoTotalV.Value / Volumes, 2)) Then Return _PesoTotalV.Value
            Return PesoV * Volumes
        End Get
        Set(value As Decimal)
            _PesoTotalV = value
            If Volumes <> 0 Then PesoV = Math.Round(value / Volumes, 2)
        End Set
    End Property

    Public Property Comprimento As Decimal
    Public Property Largura As Decimal
    Public Property Altura As Decimal

    Public Property Valor As Decimal
    Public Property Erros As String
    Public Property ValorMinimoVolume As Decimal

End Class

Public Class CotacaoValorCustoExtra

    Public Property Servico As String
    Public Property CustoAdicional As String
    Public Property Descricao As String
    Public Property TipoCalculo As String
    Public Property ValorMinimo As Decimal
    Public Property ValorMaximo As Decimal
    Public Property Valor As Decimal
    Public Property ValorAEnviar As Decimal
    Public Property ValorFinal As Decimal
    Public Property AplicaTaxaCombustivel As Boolean


End Class
