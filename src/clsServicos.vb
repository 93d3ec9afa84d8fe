''' <summary>
''' Describes a service as settable properties on top of clsBase, with no logic of its own: limits
''' and rates are Decimal, N_Volumes_MAX is a Short, and every Boolean flag defaults to False. The
''' five collections (Pacotes, Zonas, CustosAdicionais, TipoVolumesExtras, TiposVolumesDisponiveis)
''' are ordinary List properties, since the empty parentheses after each name are a parameter list,
''' not an array marker. None has an initializer, so each stays Nothing until assigned, and callers
''' must check before iterating. PerimetroMAX, Perimetro and PerimetroFormulaCalculo are only stored
''' here; nothing in this class computes a perimeter.
''' </summary>
Public Class clsServicos
    Inherits clsBase

    Public Property Servico As String
    Public Property Nome As String
    Public Property Descricao As String
    Public Property Tipo As String
    Public Property Conversao As Decimal
    Public Property Taxa_Combustivel As Decimal
    Public Property Peso_Max As Decimal
    Public Property Largura_MAX As Decimal
    Public Property Altura_MAX As Decimal
    Public Property Comprimento_MAX As Decimal
    Public Property Empresa As String
    Public Property Empresa_Servico As String
    Public Property Recolha_Entrega As Boolean
    Public Property N_Volumes_MAX As Short

    Public Property Volumetria_MAX As Decimal
    Public Property Peso_Max_CP As Decimal
    Public Property Volumetria_Max_CP As Decimal

    Public Property Entrega_Sabado As Boolean
    Public Property Cobranca As Boolean

    Public Property ModoFaturacao As String

    Public Property Pacotes() As List(Of ServicoPacotesPesos)
    Public Property Zonas() As List(Of ServicoZona)
    Public Property CustosAdicionais() As List(Of ServicoCustoAdicional)

    Public Property AgendamentoEntrega As Boolean
    Public Property ContaUPS As String
    Public Property CobrancaDinheiro As Boolean
    Public Property Ativo As Boolean
    Public Property DAC As Boolean
    Public Property AgendamentoRecolha As Boolean
    Public Property ServicoInterno As String
    Public Property ForcaMedidas As Boolean
    Public Property Seguro As Boolean 'parâmetro usado para indicar que o serviço requer cobertura de seguro
    Public Property ServicoTaxa As String 'identifica se um serviço tem uma taxa inerente

    '--- variaveis peri'metro
    Public Property PerimetroMAX As Decimal
    Public Property PerimetroFormulaCalculo As PerimetroFormulasCalculo
    Public Property Perimetro As Decimal

    Public Property TipoVolumesExtras() As List(Of ServicoTipoVolumeExtra) 'esta lista está "incluida" no modelo devido às validações feitas pelo FRONTEND

    Public Property TiposVolumesDisponiveis() As List(Of clsTipos_Pacote)

End Class
