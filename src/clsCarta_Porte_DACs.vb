''' <summary>
''' Describes one item with these members: a selection flag, an integer Carta_Porte with its Serie,
''' several dates, names, a Decimal Valor, flags, notes, a DAC string and an optional Guid ID_Envio.
''' Most members are plain properties. The two read-only _Texto properties turn Data_Entrada and
''' Data_Entrega_Cliente into dd-MM-yyyy strings, or an empty string while the date is unset.
''' Selecionada is also written from outside: clsCliente_Carta_Porte_DACs pushes its own flag onto
''' every item in its list.
''' </summary>
Public Class clsCarta_Porte_DACs
    Public Property Selecionada() As Boolean
        Get
            Return m_Selecionada
        End Get
        Set(value As Boolean)
            m_Selecionada = value
        End Set
    End Property
    ''' <summary>
    ''' Selecionada starts as False. It can be set per item or overwritten in bulk by the owning
    ''' clsCliente_Carta_Porte_DACs.
    ''' </summary>
    Private m_Selecionada As Boolean
    Public Property Carta_Porte() As Integer
        Get
            Return m_Carta_Porte
        End Get
        Set(value As Integer)
            m_Carta_Porte = value
        End Set
    End Property
    Private m_Carta_Porte As Integer
    Public Property Serie() As String
        Get
            Return m_Serie
        End Get
        Set(value As String)
            m_Serie = value
        End Set
    End Property
    Private m_Serie As String
    Public Property Data() As Date
        Get
            Return m_Data
        End Get
        Set(value As Date)
            m_Data = value
        End Set
    End Property
    Private m_Data As Date
    Public Property Nome() As String
        Get
            Return m_Nome
        End Get
        Set(value As String)
            m_Nome = value
        End Set
    End Property
    Private m_Nome As String
    Public Property NomeRemetente() As String
        Get
            Return m_NomeRemetente
        End Get
        Set(value As String)
            m_NomeRemetente = value
        End Set
    End Property
    Private m_NomeRemetente As String
    Public Property NomeDestinatario() As String
        Get
            Return m_NomeDestinatario
        End Get
        Set(value As String)
            m_NomeDestinatario = value
        End Set
    End Property
    Private m_NomeDestinatario As String
    Public Property CidadeDestinatario() As String
        Get
            Return m_CidadeDestinatario
        End Get
        Set(value As String)
            m_CidadeDestinatario = value
        End Set
    End Property
    Private m_CidadeDestinatario As String
    Public Property Valor() As Decimal
        Get
            Return m_Valor
        End Get
        Set(value As Decimal)
            m_Valor = value
        End Set
    End Property
    Private m_Valor As Decimal
    Public Property Data_Entrada() As Date
        Get
            Return m_Data_Entrada
        End Get
        Set(value As Date)
            m_Data_Entrada = value
        End Set
    End Property
    ''' <summary>
    ''' Data_Entrada is non-nullable, so "not set" is represented by the Date default value that
    ''' Data_Entrada_Texto tests for.
    ''' </summary>
    Private m_Data_Entrada As Date
    Public Property Caso() As Boolean
        Get
            Return m_Caso
        End Get
        Set(value As Boolean)
            m_Caso = value
        End Set
    End Property
    Private m_Caso As Boolean
    Public Property Observacoes() As String
        Get
            Return m_Observacoes
        End Get
        Set(value As String)
            m_Observacoes = value
        End Set
    End Property
    Private m_Observacoes As String
    Public Property Documento_Assinado() As Boolean
        Get
            Return m_Documento_Assinado
        End Get
        Set(value As Boolean)
            m_Documento_Assinado = value
        End Set
    End Property
    Private m_Documento_Assinado As Boolean
    Public Property Data_Entrega_Cliente() As Date
        Get
            Return m_Data_Entrega_Cliente
        End Get
        Set(value As Date)
            m_Data_Entrega_Cliente = value
        End Set
    End Property
    ''' <summary>
    ''' Like Data_Entrada, this date uses the Date default to mean unset, which
    ''' Data_Entrega_Cliente_Texto relies on.
    ''' </summary>
    Private m_Data_Entrega_Cliente As Date
    Public Property Assinatura() As String
        Get
            Return m_Assinatura
        End Get
        Set(value As String)
            m_Assinatura = value
        End Set
    End Property
    Private m_Assinatura As String
    Public Property Observacoes_Pagamento() As String
        Get
            Return m_Observacoes_Pagamento
        End Get
        Set(value As String)
            m_Observacoes_Pagamento = value
        End Set
    End Property
    Private m_Observacoes_Pagamento As String
    Public Property DAC() As String
        Get
            Return m_DAC
        End Get
        Set(value As String)
            m_DAC = value
        End Set
    End Property
    Private m_DAC As String
    Public Property ID_Envio() As System.Nullable(Of Guid)
        Get
            Return m_ID_Envio
        End Get
        Set(value As System.Nullable(Of Guid))
            m_ID_Envio = value
        End Set
    End Property
    ''' <summary>
    ''' ID_Envio is Nullable(Of Guid), so Nothing stays distinct from Guid.Empty.
    ''' </summary>
    Private m_ID_Envio As System.Nullable(Of Guid)

    Public ReadOnly Property Data_Entrada_Texto() As String
        Get

            ' In VB, comparing a Date with Nothing compares it with Date.MinValue. The test is
            ' therefore True for any other assigned value and False only for that default.
            If Data_Entrada <> Nothing Then

                ' The custom format writes literal dashes whatever the culture's usual separator.
                ' For example, the fifth day of the third month gives 05-03 followed by the
                ' four-digit year.
                Return Data_Entrada.ToString("dd-MM-yyyy")

            End If

            ' An unset date yields an empty string rather than a formatted minimum date.
            Return ""

        End Get
    End Property
    Public ReadOnly Property Data_Entrega_Cliente_Texto() As String
        Get

            ' Same default-value test as Data_Entrada_Texto, applied to Data_Entrega_Cliente.
            If Data_Entrega_Cliente <> Nothing Then

                Return Data_Entrega_Cliente.ToString("dd-MM-yyyy")

            End If

            ' Returns an empty string while Data_Entrega_Cliente still holds the Date default.
            Return ""

        End Get
    End Property

End Class
