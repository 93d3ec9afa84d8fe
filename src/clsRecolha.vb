' Holds plain data classes made only of auto-properties, with no methods and no shared state.
' Recolha inherits clsBase and keeps two clsMorada references, MoradaRecolha and MoradaEntrega.
' Its read-only Entrega* and Recolha* properties read single fields from those two objects. That
' lets a caller get each address field without reaching into the clsMorada itself. The smaller
' classes group related values, and RegistoPicagens bundles three lists of other record types.
Imports System.Xml.Serialization

Public Class Recolha
    Inherits clsBase
    ''' <summary>
    ''' Nullable, so a new Recolha has no ID (Nothing) until one is assigned. This differs from
    ''' RegistoUsoViatura.ID, which is a Long and starts at 0.
    ''' </summary>
    Public Property ID As System.Nullable(Of Guid)
    Public Property Tipo As RecolhaTipos
    Public Property Recolha As String
    Public Property Cliente As String
    Public Property ClienteNome As String
    ''' <summary>
    ''' The nullable date fields can stay unset. The plain DateTime fields Data and
    ''' DataRecolhaPedida instead read as DateTime.MinValue when never assigned.
    ''' </summary>
    Public Property ClienteHorarioLimiteRecolha As Nullable(Of DateTime)
    Public Property Data As DateTime
    Public Property DataRecolhaPedida As DateTime
    Public Property DataRecolhaMarcada As Nullable(Of DateTime)
    Public Property Referencia As String
    Public Property Observacoes As String
    Public Property Estado As RecolhaEstados
    Public Property MoradaRecolha As clsMorada
    Public Property MoradaEntrega As clsMorada
#Region "Campos BD LOCAL / no SERVIDOR está na tabela clsTransportes"
    Public Property Servico As String
    Public Property Empresa As String
    Public Property TipoPacote As String
    Public Property DescricaoVolumes As String
    Public Property NCaixas As Short
    Public Property Comprimento As Decimal
    Public Property Largura As Decimal
    Public Property Altura As Decimal
    Public Property Peso As Decimal
    Public Property M3 As Decimal
    Public Property Estafeta As String
    Public Property ServicoMarcado As String
    Public Property CartaPorteExt As String
    Public Property RecolhaExt As String
    Public Property Operador As String
    ''' <summary>
    ''' Nullable, unlike NCaixas, which starts at 0. Nothing here therefore means no marked count
    ''' was recorded, which is distinct from a count of zero.
    ''' </summary>
    Public Property NCaixasMarcadas As Nullable(Of Short)
    Public Property EstafetaAceite As Boolean
    Public Property EstafetaLeitura As Boolean
    ''' <summary>
    ''' Not initialized, so it stays Nothing until assigned. Code that loops over it or adds to it
    ''' must check or create the list first.
    ''' </summary>
    Public Property Volumes As List(Of RecolhaVolume)
#End Region
    Public Property DataRecolhaPedidaFinal As Nullable(Of DateTime)
    Public Property DataRecolhaPedidaInicial2 As Nullable(Of DateTime)
    Public Property DataRecolhaPedidaFinal2 As Nullable(Of DateTime)
    Public Property Filial As String
    Public Property RotaRecolhaCliente As String
    ''' <summary>
    ''' Like Volumes, this list has no initializer and is Nothing on a new instance.
    ''' </summary>
    Public Property Estados As List(Of ObjectoEstado)
    Public Property DataUltimaAlteracao As DateTime
    Public Property ValorCobrar As Decimal
    Public Property MetodoPagamento As String
    ''' <summary>
    ''' Uses the null-conditional operator, so it returns Nothing when MoradaEntrega is Nothing
    ''' instead of throwing. Every Entrega* property below follows the same pattern and has no
    ''' setter.
    ''' </summary>
    Public ReadOnly Property EntregaNome As String
        Get
            Return Me.MoradaEntrega?.Nome
        End Get
    End Property
    Public ReadOnly Property EntregaMorada As String
        Get
            Return Me.MoradaEntrega?.Morada1
        End Get
    End Property
    Public ReadOnly Property EntregaCidade As String
        Get
            Return Me.MoradaEntrega?.Cidade
        End Get
    End Property
    Public ReadOnly Property EntregaCodigoPostal As String
        Get
            Return Me.MoradaEntrega?.CodigoPostal
        End Get
    End Property
    Public ReadOnly Property EntregaPais As String
        Get
            Return Me.MoradaEntrega?.Pais
        End Get
    End Property
    Public ReadOnly Property EntregaTelefone As String
        Get
            Return Me.MoradaEntrega?.Telefone
        End Get
    End Property
    Public ReadOnly Property EntregaTelemovel As String
        Get
            Return Me.MoradaEntrega?.Telemovel
        End Get
    End Property
    ''' <summary>
    ''' Mirrors the Entrega* properties but reads MoradaRecolha. Each one yields Nothing when no
    ''' pickup address is set.
    ''' </summary>
    Public ReadOnly Property RecolhaNome As String
        Get
            Return Me.MoradaRecolha?.Nome
        End Get
    End Property
    Public ReadOnly Property RecolhaMorada As String
        Get
            Return Me.MoradaRecolha?.Morada1
        End Get
    End Property
    Public ReadOnly Property RecolhaCidade As String
        Get
            Return Me.MoradaRecolha?.Cidade
        End Get
    End Property
    Public ReadOnly Property RecolhaCodigoPostal As String
        Get
            Return Me.MoradaRecolha?.CodigoPostal
        End Get
    End Property
    Public ReadOnly Property RecolhaPais As String
        Get
            Return Me.MoradaRecolha?.Pais
        End Get
    End Property
    Public ReadOnly Property RecolhaTelefone As String
        Get
            Return Me.MoradaRecolha?.Telefone
        End Get
    End Property
    Public ReadOnly Property RecolhaTelemovel As String
        Get
            Return Me.MoradaRecolha?.Telemovel
        End Get
    End Property
End Class

Public Class RecolhaVolume
    ''' <summary>
    ''' Same Nullable Guid type as Recolha.ID, so this value can hold that ID.
    ''' </summary>
    Public Property Recolha As System.Nullable(Of Guid)
    ''' <summary>
    ''' Byte limits this value to 0 through 255.
    ''' </summary>
    Public Property Tipo As Byte
    Public Property Descricao As String
    ''' <summary>
    ''' Initialized to "Caixa" when the object is constructed. Assigning another value, including
    ''' Nothing, replaces it.
    ''' </summary>
    Public Property Tipo_Pacote As String = "Caixa"
    Public Property TipoPacoteDescricao As String
    Public Property Volumes As Short
    Public Property Peso As Decimal
    Public Property Comprimento As Decimal
    Public Property Largura As Decimal
    Public Property Altura As Decimal
End Class
Public Class RecolhaTransferencia
    Public Property recolha As String
    Public Property estafeta As String
    Public Property operador As String
End Class
Public Class RegistoEntrega
    Public Property CartaPorte As String
    Public Property Assinatura As String
    Public Property POD As String
    Public Property Data As DateTime
    Public Property Operador As String
End Class
Public Class RegistoRecolha
    Public Property Recolha As String
    Public Property Estado As String
    Public Property Observacoes As String
    Public Property POD As String
    Public Property Data As DateTime
    Public Property Operador As String
End Class
Public Class RegistoPicagens
    ''' <summary>
    ''' None of the three lists is created here, so each is Nothing until a caller assigns it.
    ''' </summary>
    Public Property Invalidas As List(Of PicagemInvalida)
    Public Property CartasPorte As List(Of CartaPorteRecolhida)
    Public Property Erros As List(Of CartaPorteRecolhidaErros)
End Class
Public Class RegistoUsoViatura
    Public Property ID As Long
    Public Property Operador As String
    Public Property Data As DateTime
    Public Property Viatura As String
    Public Property KMs As Integer
    ''' <summary>
    ''' Boolean that defaults to False when not set.
    ''' </summary>
    Public Property Inicio As Boolean
End Class
