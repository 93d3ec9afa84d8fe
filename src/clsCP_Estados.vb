''' <summary>
''' Holds one record of Carta_Porte, Serie, Estado, Observacoes, Operador, Data and ID as a plain
''' mutable object. Each property reads and writes its own private backing field with no validation,
''' conversion or rule linking one field to another, so callers can fill and read the properties in
''' any order.
''' </summary>
Public Class clsCP_Estados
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

    Private _Estado As String
    Property Estado As String
        Get
            Return _Estado
        End Get
        Set(ByVal value As String)
            _Estado = value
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

    Private _Operador As String
    Property Operador As String
        Get
            Return _Operador
        End Get
        Set(ByVal value As String)
            _Operador = value
        End Set
    End Property

    ''' <summary>
    ''' Data starts at Date's default value, which is the same value Nothing converts to, until a
    ''' caller assigns it; it is never a null reference.
    ''' </summary>
    Private _Data As Date
    Property Data As Date
        Get
            Return _Data
        End Get
        Set(ByVal value As Date)
            _Data = value
        End Set
    End Property

    ''' <summary>
    ''' ID is a Long that starts at 0, while Carta_Porte is an Integer; nothing in this class links
    ''' the two.
    ''' </summary>
    Private _ID As Long
    Property ID As Long
        Get
            Return _ID
        End Get
        Set(ByVal value As Long)
            _ID = value
        End Set
    End Property


End Class
