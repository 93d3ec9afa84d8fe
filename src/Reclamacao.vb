''' <summary>
''' Customer damage complaint on a waybill, with claimed and paid amounts, closing data and
''' attachments.
''' </summary>
Public Class Reclamacao
    Inherits clsBase

    Private _Id As Guid
    ''' <summary>
    ''' Identificador
    ''' </summary>
    Public Property Id() As Guid
        Get
            Return Me._Id
        End Get
        Set(ByVal value As Guid)
            Me._Id = value
        End Set
    End Property

    ''' <summary>
    ''' The key and the object are separate fields. Setting CartaPorte does not update CartaPorteId,
    ''' and the reverse is also true, so callers must keep both consistent. The same holds for
    ''' TipoId with Tipo and for TipoEmbalagemId with TipoEmbalagem.
    ''' </summary>
    Private _CartaPorteId As Guid
    ''' <summary>
    ''' Carta de porte associada à reclamação
    ''' </summary>
    Public Property CartaPorteId() As Guid
        Get
            Return Me._CartaPorteId
        End Get
        Set(ByVal value As Guid)
            Me._CartaPorteId = value
        End Set
    End Property

    Private _CartaPorte As clsCartas_Porte
    ''' <summary>
    ''' Carta de porte associada à reclamação
    ''' </summary>
    Public Property CartaPorte() As clsCartas_Porte
        Get
            Return Me._CartaPorte
        End Get
        Set(ByVal value As clsCartas_Porte)
            Me._CartaPorte = value
        End Set
    End Property

    Private _Numero As String
    ''' <summary>
    ''' Número da reclamação
    ''' </summary>
    Public Property Numero() As String
        Get
            Return Me._Numero
        End Get
        Set(ByVal value As String)
            Me._Numero = value
        End Set
    End Property

    ''' <summary>
    ''' This type key is a Short, while the packaging type key is a String.
    ''' </summary>
    Private _TipoId As Short
    ''' <summary>
    ''' Tipo da reclamação
    ''' </summary>
    Public Property TipoId() As Short
        Get
            Return Me._TipoId
        End Get
        Set(ByVal value As Short)
            Me._TipoId = value
        End Set
    End Property
    Private _Tipo As TipoReclamacao
    ''' <summary>
    ''' Tipo da reclamação
    ''' </summary>
    Public Property Tipo() As TipoReclamacao
        Get
            Return Me._Tipo
        End Get
        Set(ByVal value As TipoReclamacao)
            Me._Tipo = value
        End Set
    End Property

    Private _Descricao As String
    ''' <summary>
    ''' Descrição da reclamação
    ''' </summary>
    Public Property Descricao() As String
        Get
            Return Me._Descricao
        End Get
        Set(ByVal value As String)
            Me._Descricao = value
        End Set
    End Property

    Private _DescricaoMercadoria As String
    ''' <summary>
    ''' Descrição da mercadoria da reclamação
    ''' </summary>
    Public Property DescricaoMercadoria() As String
        Get
            Return Me._DescricaoMercadoria
        End Get
        Set(ByVal value As String)
            Me._DescricaoMercadoria = value
        End Set
    End Property

    Private _TipoEmbalagemId As String
    ''' <summary>
    ''' Identificador do tipo de embalagem
    ''' </summary>
    Public Property TipoEmbalagemId() As String
        Get
            Return Me._TipoEmbalagemId
        End Get
        Set(ByVal value As String)
            Me._TipoEmbalagemId = value
        End Set
    End Property
    Private _TipoEmbalagem As clsTipos_Pacote
    ''' <summary>
    ''' Tipo de embalagem da reclamação
    ''' </summary>
    Public Property TipoEmbalagem() As clsTipos_Pacote
        Get
            Return Me._TipoEmbalagem
        End Get
        Set(ByVal value As clsTipos_Pacote)
            Me._TipoEmbalagem = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal amounts default to 0, so a zero cannot be told apart from a value never filled in.
    ''' Nothing here checks damaged weight or damaged value against the totals.
    ''' </summary>
    Private _PesoDanificado As Decimal
    ''' <summary>
    ''' Peso danificado da reclamação
    ''' </summary>
    Public Property PesoDanificado() As Decimal
        Get
            Return Me._PesoDanificado
        End Get
        Set(ByVal value As Decimal)
            Me._PesoDanificado = value
        End Set
    End Property

    Private _ValorMercadoria As Decimal
    ''' <summary>
    ''' Valor da mercadoria da reclamação
    ''' </summary>
    Public Property ValorMercadoria() As Decimal
        Get
            Return Me._ValorMercadoria
        End Get
        Set(ByVal value As Decimal)
            Me._ValorMercadoria = value
        End Set
    End Property

    Private _ValorMercadoriaDanificada As Decimal
    ''' <summary>
    ''' Valor da mercadoria danificada da reclamação
    ''' </summary>
    Public Property ValorMercadoriaDanificada() As Decimal
        Get
            Return Me._ValorMercadoriaDanificada
        End Get
        Set(ByVal value As Decimal)
            Me._ValorMercadoriaDanificada = value
        End Set
    End Property

    Private _AnaliseCausa As String
    ''' <summary>
    ''' Analise da causa da reclamação
    ''' </summary>
    Public Property AnaliseCausa() As String
        Get
            Return Me._AnaliseCausa
        End Get
        Set(ByVal value As String)
            Me._AnaliseCausa = value
        End Set
    End Property

    ''' <summary>
    ''' The operator amount and its invoice are independent fields. Setting one neither requires nor
    ''' updates the other, and the same applies to the customer pair.
    ''' </summary>
    Private _ValorOperador As Decimal
    ''' <summary>
    ''' Valor pago pelo operador da reclamação
    ''' </summary>
    Public Property ValorOperador() As Decimal
        Get
            Return Me._ValorOperador
        End Get
        Set(ByVal value As Decimal)
            Me._ValorOperador = value
        End Set
    End Property
    Private _FaturaOperador As String
    ''' <summary>
    ''' Fatura de pagamento da reclamação pelo operador
    ''' </summary>
    Public Property FaturaOperador() As String
        Get
            Return Me._FaturaOperador
        End Get
        Set(ByVal value As String)
            Me._FaturaOperador = value
        End Set
    End Property

    Private _ValorCliente As Decimal
    ''' <summary>
    ''' Valor pago ao cliente da reclamação
    ''' </summary>
    Public Property ValorCliente() As Decimal
        Get
            Return Me._ValorCliente
        End Get
        Set(ByVal value As Decimal)
            Me._ValorCliente = value
        End Set
    End Property
    Private _FaturaCliente As String
    ''' <summary>
    ''' Fatura de pagamento da reclamação ao cliente
    ''' </summary>
    Public Property FaturaCliente() As String
        Get
            Return Me._FaturaCliente
        End Get
        Set(ByVal value As String)
            Me._FaturaCliente = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing means no closing date. It is held apart from Estado and is not updated when the
    ''' state changes.
    ''' </summary>
    Private _DataFecho As Nullable(Of DateTime)
    ''' <summary>
    ''' Data de fecho da reclamação
    ''' </summary>
    Public Property DataFecho() As Nullable(Of DateTime)
        Get
            Return Me._DataFecho
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me._DataFecho = value
        End Set
    End Property
    Private _ObservacoesFecho As String
    ''' <summary>
    ''' Observações de fecho da reclamação
    ''' </summary>
    Public Property ObservacoesFecho() As String
        Get
            Return Me._ObservacoesFecho
        End Get
        Set(ByVal value As String)
            Me._ObservacoesFecho = value
        End Set
    End Property

    Private _Estado As ReclamacaoEstados
    ''' <summary>
    ''' Estado da reclamação
    ''' </summary>
    Public Property Estado() As ReclamacaoEstados
        Get
            Return Me._Estado
        End Get
        Set(ByVal value As ReclamacaoEstados)
            Me._Estado = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing means no contact is linked to the complaint.
    ''' </summary>
    Private _Contacto As Nullable(Of Guid)
    ''' <summary>
    ''' Contacto associado à reclamação
    ''' </summary>
    Public Property Contacto() As Nullable(Of Guid)
        Get
            Return Me._Contacto
        End Get
        Set(ByVal value As Nullable(Of Guid))
            Me._Contacto = value
        End Set
    End Property

    ''' <summary>
    ''' Replacement and return waybills are held as strings, not as Guid keys like CartaPorteId.
    ''' </summary>
    Private _CartaPorteReposicao As String
    ''' <summary>
    ''' Carta de porte associada à reclamação de reposição
    ''' </summary>
    Public Property CartaPorteReposicao() As String
        Get
            Return Me._CartaPorteReposicao
        End Get
        Set(ByVal value As String)
            Me._CartaPorteReposicao = value
        End Set
    End Property

    Private _Operador As String
    ''' <summary>
    ''' Operador
    ''' </summary>
    Public Property Operador() As String
        Get
            Return Me._Operador
        End Get
        Set(ByVal value As String)
            Me._Operador = value
        End Set
    End Property

    ''' <summary>
    ''' The display name is stored next to the Operador ID. Neither one is looked up from the other
    ''' here.
    ''' </summary>
    Private _OperadorNome As String
    ''' <summary>
    ''' Nome do Operador
    ''' </summary>
    Public Property OperadorNome() As String
        Get
            Return Me._OperadorNome
        End Get
        Set(ByVal value As String)
            Me._OperadorNome = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable, unlike the scan dates in Picagem, so an unknown date is Nothing.
    ''' </summary>
    Private _Data As Nullable(Of DateTime)
    ''' <summary>
    ''' Data
    ''' </summary>
    Public Property Data() As Nullable(Of DateTime)
        Get
            Return Me._Data
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me._Data = value
        End Set
    End Property

    ''' <summary>
    ''' Not created by this class, so Anexos stays Nothing until assigned. This differs from
    ''' PedidoExportacao, which creates its waybill list in the constructor.
    ''' </summary>
    Private _Anexos As List(Of ReclamacaoAnexo)
    ''' <summary>
    ''' Anexos associados à reclamação
    ''' </summary>
    Public Property Anexos() As List(Of ReclamacaoAnexo)
        Get
            Return Me._Anexos
        End Get
        Set(ByVal value As List(Of ReclamacaoAnexo))
            Me._Anexos = value
        End Set
    End Property
    Private _CartaPorteDevolucao As String
    ''' <summary>
    ''' Carta Porte de devolução associada à reclamação
    ''' </summary>
    Public Property CartaPorteDevolucao() As String
        Get
            Return Me._CartaPorteDevolucao
        End Get
        Set(ByVal value As String)
            Me._CartaPorteDevolucao = value
        End Set
    End Property

    Private _ProcessoOperador As String
    ''' <summary>
    ''' Número processo do Operador
    ''' </summary>
    Public Property ProcessoOperador() As String
        Get
            Return Me._ProcessoOperador
        End Get
        Set(ByVal value As String)
            Me._ProcessoOperador = value
        End Set
    End Property

End Class
