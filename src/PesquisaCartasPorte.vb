''' <summary>
''' Groups the criteria of a cartas de porte search in one object: string filter fields, a
''' DataInicial and DataFinal pair, a list of Servicos and a PaginacaoParametros value. Each
''' property only stores and returns its backing field. Any trimming, defaulting or range checking
''' is left to whatever code reads the object.
''' </summary>
Public Class PesquisaCartasPorte

    Private _CartaPorte As String
    ''' <summary>
    ''' Carta de porte
    ''' </summary>
    Public Property CartaPorte() As String
        Get
            Return Me._CartaPorte
        End Get
        Set(ByVal value As String)
            Me._CartaPorte = value
        End Set
    End Property

    Private _Referencia As String
    ''' <summary>
    ''' Referência
    ''' </summary>
    Public Property Referencia() As String
        Get
            Return Me._Referencia
        End Get
        Set(ByVal value As String)
            Me._Referencia = value
        End Set
    End Property

    Private _Cliente As String
    ''' <summary>
    ''' Cliente
    ''' </summary>
    Public Property Cliente() As String
        Get
            Return Me._Cliente
        End Get
        Set(ByVal value As String)
            Me._Cliente = value
        End Set
    End Property

    ''' <summary>
    ''' DateTime is a value type, so an unset DataInicial reads as DateTime.MinValue rather than
    ''' Nothing, and a reader cannot tell it apart from that value.
    ''' </summary>
    Private _DataInicial As DateTime
    ''' <summary>
    ''' Data inicial
    ''' </summary>
    Public Property DataInicial() As DateTime
        Get
            Return Me._DataInicial
        End Get
        Set(ByVal value As DateTime)
            Me._DataInicial = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here keeps DataFinal on or after DataInicial, so an inverted range is stored as
    ''' given.
    ''' </summary>
    Private _DataFinal As DateTime
    ''' <summary>
    ''' Data final
    ''' </summary>
    Public Property DataFinal() As DateTime
        Get
            Return Me._DataFinal
        End Get
        Set(ByVal value As DateTime)
            Me._DataFinal = value
        End Set
    End Property

    ''' <summary>
    ''' Estado is a plain string here, unlike the ReclamacaoEstados type used by Reclamacao, so no
    ''' set of allowed values is enforced.
    ''' </summary>
    Private _Estado As String
    ''' <summary>
    ''' Estado
    ''' </summary>
    Public Property Estado() As String
        Get
            Return Me._Estado
        End Get
        Set(ByVal value As String)
            Me._Estado = value
        End Set
    End Property

    Private _Destinatario As String
    ''' <summary>
    ''' Destinatário
    ''' </summary>
    Public Property Destinatario() As String
        Get
            Return Me._Destinatario
        End Get
        Set(ByVal value As String)
            Me._Destinatario = value
        End Set
    End Property

    Private _Empresa As String
    ''' <summary>
    ''' Empresa
    ''' </summary>
    Public Property Empresa() As String
        Get
            Return Me._Empresa
        End Get
        Set(ByVal value As String)
            Me._Empresa = value
        End Set
    End Property

    Private _Filial As String
    ''' <summary>
    ''' Filial
    ''' </summary>
    Public Property Filial() As String
        Get
            Return Me._Filial
        End Get
        Set(ByVal value As String)
            Me._Filial = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing because no constructor creates a list, unlike CartasPorte in
    ''' PedidoExportacao. The setter keeps the caller's list, so later changes to that list show
    ''' through Servicos.
    ''' </summary>
    Private _Servicos As List(Of String)
    ''' <summary>
    ''' Serviços pertencentes à carta de porte
    ''' </summary>
    Public Property Servicos() As List(Of String)
        Get
            Return Me._Servicos
        End Get
        Set(ByVal value As List(Of String))
            Me._Servicos = value
        End Set
    End Property

    ''' <summary>
    ''' Also Nothing until assigned, so code that reads its members must check it first.
    ''' </summary>
    Private _Paginacao As PaginacaoParametros
    ''' <summary>
    ''' Dados de paginação
    ''' </summary>
    Public Property Paginacao() As PaginacaoParametros
        Get
            Return Me._Paginacao
        End Get
        Set(ByVal value As PaginacaoParametros)
            Me._Paginacao = value
        End Set
    End Property

End Class
