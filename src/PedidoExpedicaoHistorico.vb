''' <summary>
''' Holds one expedition history row as a flat set of read/write properties. These cover the
''' Pedido_Expedicao Guid and Pedido number, two dates, reference and recipient fields, the package
''' count, Carta_Porte and Servico, Estado, follow-up notes and a list of clsCaixa. No property
''' validates or derives from another, so nothing keeps values such as Estado and DataEntrega
''' consistent.
''' </summary>
Public Class PedidoExpedicaoHistorico
    Private _Pedido_Expedicao As Guid
    Public Property Pedido_Expedicao() As Guid
        Get
            Return _Pedido_Expedicao
        End Get
        Set(ByVal value As Guid)
            _Pedido_Expedicao = value
        End Set
    End Property

    ''' <summary>
    ''' Not nullable, so an unset Data reads as DateTime.MinValue rather than Nothing. DataEntrega
    ''' below is nullable, and there Nothing means no value.
    ''' </summary>
    Private _Data As DateTime
    ''' <summary>
    ''' The brackets only escape the identifier, and callers still use the name Data.
    ''' </summary>
    Public Property [Data]() As DateTime
        Get
            Return _Data
        End Get
        Set(ByVal value As DateTime)
            _Data = value
        End Set
    End Property

    Private _Pedido As Long
    Public Property Pedido() As Long
        Get
            Return _Pedido
        End Get
        Set(ByVal value As Long)
            _Pedido = value
        End Set
    End Property

    Private _Referencia As String
    Public Property Referencia() As String
        Get
            Return _Referencia
        End Get
        Set(ByVal value As String)
            _Referencia = value
        End Set
    End Property

    Private _NomeDestinatario As String
    Public Property NomeDestinatario() As String
        Get
            Return _NomeDestinatario
        End Get
        Set(ByVal value As String)
            _NomeDestinatario = value
        End Set
    End Property

    Private _PaisDestinatario As String
    Public Property PaisDestinatario() As String
        Get
            Return _PaisDestinatario
        End Get
        Set(ByVal value As String)
            _PaisDestinatario = value
        End Set
    End Property

    ''' <summary>
    ''' Int16 caps the count at 32767. Narrowing a larger Integer into it, such as CShort(n) with n
    ''' = 40000, throws OverflowException before the setter runs.
    ''' </summary>
    Private _Total_Pacotes As Int16
    Public Property Total_Pacotes() As Int16
        Get
            Return _Total_Pacotes
        End Get
        Set(ByVal value As Int16)
            _Total_Pacotes = value
        End Set
    End Property

    ''' <summary>
    ''' A String here, while ReferenciaEstado and ReferenciaTracking keep Carta_Porte as an Integer.
    ''' Joining those records needs a conversion, and this text can also hold values that are not
    ''' numbers.
    ''' </summary>
    Private _Carta_Porte As String
    Public Property Carta_Porte() As String
        Get
            Return _Carta_Porte
        End Get
        Set(ByVal value As String)
            _Carta_Porte = value
        End Set
    End Property

    Private _Servico As String
    Public Property Servico() As String
        Get
            Return _Servico
        End Get
        Set(ByVal value As String)
            _Servico = value
        End Set
    End Property

    Private _Estado As String
    Public Property Estado() As String
        Get
            Return _Estado
        End Get
        Set(ByVal value As String)
            _Estado = value
        End Set
    End Property

    ''' <summary>
    ''' HasValue is False until a delivery date is assigned. Reading .Value without checking
    ''' HasValue first throws InvalidOperationException.
    ''' </summary>
    Private _DataEntrega As Nullable(Of DateTime)
    Public Property DataEntrega() As Nullable(Of DateTime)
        Get
            Return _DataEntrega
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            _DataEntrega = value
        End Set
    End Property

    Private _Seguimento_Observacoes As String
    Public Property Seguimento_Observacoes() As String
        Get
            Return _Seguimento_Observacoes
        End Get
        Set(ByVal value As String)
            _Seguimento_Observacoes = value
        End Set
    End Property

    Private _Num_Carta_Porte_Ext As String
    Public Property Num_Carta_Porte_Ext() As String
        Get
            Return _Num_Carta_Porte_Ext
        End Get
        Set(ByVal value As String)
            _Num_Carta_Porte_Ext = value
        End Set
    End Property

    Private _ReferenciaCliente As String
    Public Property ReferenciaCliente() As String
        Get
            Return _ReferenciaCliente
        End Get
        Set(ByVal value As String)
            _ReferenciaCliente = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing, so assign a list before calling Caixas.Add. The setter stores the list
    ''' reference itself, so changes made to that list through another reference show up here.
    ''' </summary>
    Private _Caixas As List(Of Logistica.clsCaixa)
    Public Property Caixas() As List(Of Logistica.clsCaixa)
        Get
            Return _Caixas
        End Get
        Set(ByVal value As List(Of Logistica.clsCaixa))
            _Caixas = value
        End Set
    End Property

End Class
