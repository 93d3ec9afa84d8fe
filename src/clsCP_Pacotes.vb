''' <summary>
''' Holds one package entry keyed by Carta_Porte, Serie and Id_Pacote, along with a weight, three
''' dimensions, a price and several text fields, as a mutable object with no logic beyond field
''' access. It can be built empty, which leaves Id_Pacote at 0, or with a number that seeds
''' Id_Pacote. Every other property keeps its type default (0 for numbers, Nothing for strings)
''' until set. No property is computed from another, so the caller must fill PesoV, Preco and the
''' dimensions itself.
''' </summary>
Public Class clsCP_Pacotes
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Numero is a Short, so the package number must fit between -32768 and 32767; an Integer above
    ''' that range cannot reach this constructor without a narrowing conversion that overflows.
    ''' </summary>
    Public Sub New(Numero As Short)
        Id_Pacote = Numero
    End Sub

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

    Private _Id_Pacote As Short
    Property Id_Pacote As Short
        Get
            Return _Id_Pacote
        End Get
        Set(ByVal value As Short)
            _Id_Pacote = value
        End Set
    End Property

    Private _Tipo_Pacote As String
    Property Tipo_Pacote As String
        Get
            Return _Tipo_Pacote
        End Get
        Set(ByVal value As String)
            _Tipo_Pacote = value
        End Set
    End Property

    Private _Descricao As String
    Property Descricao As String
        Get
            Return _Descricao
        End Get
        Set(ByVal value As String)
            _Descricao = value
        End Set
    End Property

    ''' <summary>
    ''' Peso, Comprimento, Largura and Altura are Decimal and accept any value, including zero or a
    ''' negative number; this class enforces no unit or range.
    ''' </summary>
    Private _Peso As Decimal
    Property Peso As Decimal
        Get
            Return _Peso
        End Get
        Set(ByVal value As Decimal)
            _Peso = value
        End Set
    End Property

    Private _Comprimento As Decimal
    Property Comprimento As Decimal
        Get
            Return _Comprimento
        End Get
        Set(ByVal value As Decimal)
            _Comprimento = value
        End Set
    End Property

    Private _Largura As Decimal
    Property Largura As Decimal
        Get
            Return _Largura
        End Get
        Set(ByVal value As Decimal)
            _Largura = value
        End Set
    End Property

    Private _Altura As Decimal
    Property Altura As Decimal
        Get
            Return _Altura
        End Get
        Set(ByVal value As Decimal)
            _Altura = value
        End Set
    End Property

    Private _Preco As Decimal
    Property Preco As Decimal
        Get
            Return _Preco
        End Get
        Set(ByVal value As Decimal)
            _Preco = value
        End Set
    End Property

    ''' <summary>
    ''' PesoV is stored exactly as given and is not derived from Comprimento, Largura and Altura
    ''' here, so changing a dimension leaves PesoV unchanged.
    ''' </summary>
    Private _PesoV As Decimal
    Property PesoV As Decimal
        Get
            Return _PesoV
        End Get
        Set(ByVal value As Decimal)
            _PesoV = value
        End Set
    End Property

    Private _Carta_Porte_Ext As String
    Property Carta_Porte_Ext As String
        Get
            Return _Carta_Porte_Ext
        End Get
        Set(ByVal value As String)
            _Carta_Porte_Ext = value
        End Set
    End Property

    Private _Estado As String
    Property Estado As String
        Get
            Return _Estado
        End Get
        Set(ByVal value As String)
            _Estado = value
        End Set
    End Property

    Private _BarCode As String
    Property BarCode As String
        Get
            Return _BarCode
        End Get
        Set(ByVal value As String)
            _BarCode = value
        End Set
    End Property
End Class
