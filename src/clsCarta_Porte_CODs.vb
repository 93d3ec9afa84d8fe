''' <summary>
''' Holds one row that can be marked through Selecionada. It combines Carta_Porte and Serie with
''' names, a city, Valor, dates, payment fields, flags and notes. Every property except the two
''' read-only text ones reads and writes its own backing field with no checks. The text properties
''' turn Data_Entrada and Data_Entrega_Cliente into day-month-year strings and give an empty string
''' when the date was never set. Selecionada can be changed on one row at a time, or in bulk by
''' clsCliente_Carta_Porte_CODs, which sets it on every row in its list.
''' </summary>
Public Class clsCarta_Porte_CODs
    ''' <summary>
    ''' Selecionada is written both here and by clsCliente_Carta_Porte_CODs when that class's own
    ''' Selecionada is set, so a row's flag reflects whichever of those writes came last.
    ''' </summary>
    Private _Selecionada As Boolean
    Property Selecionada As Boolean
        Get
            Return _Selecionada
        End Get
        Set(ByVal value As Boolean)
            _Selecionada = value
        End Set
    End Property

    Private _Carta_Porte As Integer
    Property Carta_Porte As Integer
        Get
            Return _Carta_Porte
        End Get
        Set(ByVal value As Integer)
            _Carta_Porte = value
        End Set
    End Property

    Private _Serie As String
    Property Serie As String
        Get
            Return _Serie
        End Get
        Set(ByVal value As String)
            _Serie = value
        End Set
    End Property

    Private _Data As Date
    Property Data As Date
        Get
            Return _Data
        End Get
        Set(ByVal value As Date)
            _Data = value
        End Set
    End Property

    Private _Nome As String
    Property Nome As String
        Get
            Return _Nome
        End Get
        Set(ByVal value As String)
            _Nome = value
        End Set
    End Property

    Private _NomeRemetente As String
    Property NomeRemetente As String
        Get
            Return _NomeRemetente
        End Get
        Set(ByVal value As String)
            _NomeRemetente = value
        End Set
    End Property

    Private _NomeDestinatario As String
    Property NomeDestinatario As String
        Get
            Return _NomeDestinatario
        End Get
        Set(ByVal value As String)
            _NomeDestinatario = value
        End Set
    End Property

    Private _CidadeDestinatario As String
    Property CidadeDestinatario As String
        Get
            Return _CidadeDestinatario
        End Get
        Set(ByVal value As String)
            _CidadeDestinatario = value
        End Set
    End Property

    ''' <summary>
    ''' Valor is a Decimal that defaults to 0, so an unset value cannot be told apart from a real
    ''' zero.
    ''' </summary>
    Private _Valor As Decimal
    Property Valor As Decimal
        Get
            Return _Valor
        End Get
        Set(ByVal value As Decimal)
            _Valor = value
        End Set
    End Property

    ''' <summary>
    ''' Data_Entrada and Data_Entrega_Cliente default to Date's zero value, which the read-only text
    ''' properties below treat as unset.
    ''' </summary>
    Private _Data_Entrada As Date
    Property Data_Entrada As Date
        Get
            Return _Data_Entrada
        End Get
        Set(ByVal value As Date)
            _Data_Entrada = value
        End Set
    End Property

    Private _Meio_Pagamento_Entrada As String
    Property Meio_Pagamento_Entrada As String
        Get
            Return _Meio_Pagamento_Entrada
        End Get
        Set(ByVal value As String)
            _Meio_Pagamento_Entrada = value
        End Set
    End Property

    Private _Meio_Pagamento_Saida As String
    Property Meio_Pagamento_Saida As String
        Get
            Return _Meio_Pagamento_Saida
        End Get
        Set(ByVal value As String)
            _Meio_Pagamento_Saida = value
        End Set
    End Property

    Private _Caso As Boolean
    Property Caso As Boolean
        Get
            Return _Caso
        End Get
        Set(ByVal value As Boolean)
            _Caso = value
        End Set
    End Property

    Private _Observacoes As String
    Property Observacoes As String
        Get
            Return _Observacoes
        End Get
        Set(ByVal value As String)
            _Observacoes = value
        End Set
    End Property

    Private _Documento_Assinado As Boolean
    Property Documento_Assinado As Boolean
        Get
            Return _Documento_Assinado
        End Get
        Set(ByVal value As Boolean)
            _Documento_Assinado = value
        End Set
    End Property

    Private _Data_Entrega_Cliente As Date
    Property Data_Entrega_Cliente As Date
        Get
            Return _Data_Entrega_Cliente
        End Get
        Set(ByVal value As Date)
            _Data_Entrega_Cliente = value
        End Set
    End Property

    Private _Assinatura As String
    Property Assinatura As String
        Get
            Return _Assinatura
        End Get
        Set(ByVal value As String)
            _Assinatura = value
        End Set
    End Property

    Private _Observacoes_Pagamento As String
    Property Observacoes_Pagamento As String
        Get
            Return _Observacoes_Pagamento
        End Get
        Set(ByVal value As String)
            _Observacoes_Pagamento = value
        End Set
    End Property

    Private _Num_Carta_Porte_Ext As String
    Property Num_Carta_Porte_Ext As String
        Get
            Return _Num_Carta_Porte_Ext
        End Get
        Set(ByVal value As String)
            _Num_Carta_Porte_Ext = value
        End Set
    End Property

    ''' <summary>
    ''' ID_Envio is nullable, so Nothing means no value has been given. The Date fields work
    ''' differently: they cannot be null and fall back to their default value instead.
    ''' </summary>
    Private _ID_Envio As Guid?
    Property ID_Envio As Guid?
        Get
            Return _ID_Envio
        End Get
        Set(ByVal value As Guid?)
            _ID_Envio = value
        End Set
    End Property

    ''' <summary>
    ''' In VB, comparing a Date with Nothing compares it with Date's default value, so only a date
    ''' that was never assigned, or was explicitly set to the default, gives an empty string. Any
    ''' other date is formatted as a two-digit day, a two-digit month and a four-digit year joined
    ''' by literal hyphens, and the time part is dropped; for example, day 7 of month 3 gives a
    ''' string that starts with 07-03-.
    ''' </summary>
    Public ReadOnly Property Data_Entrada_Texto As String
        Get
            If Data_Entrada <> Nothing Then Return Data_Entrada.ToString("dd-MM-yyyy")
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Follows the same rule as Data_Entrada_Texto: the default Date gives an empty string and any
    ''' other value gives dd-MM-yyyy, so both text properties share one format.
    ''' </summary>
    Public ReadOnly Property Data_Entrega_Cliente_Texto As String
        Get
            If Data_Entrega_Cliente <> Nothing Then Return Data_Entrega_Cliente.ToString("dd-MM-yyyy")
            Return ""
        End Get
    End Property
End Class
