''' <summary>
''' Has the same Referencia, Carta_Porte_ID, Carta_Porte and Serie fields as ReferenciaEstado, but
''' carries a Tracking string instead of state values. The two classes share no base type.
''' </summary>
Public Class ReferenciaTracking

    Private _Referencia As String
    Public Property Referencia() As String
        Get
            Return _Referencia
        End Get
        Set(ByVal value As String)
            _Referencia = value
        End Set
    End Property

    Private _Carta_Porte_ID As Guid
    Public Property Carta_Porte_ID() As Guid
        Get
            Return _Carta_Porte_ID
        End Get
        Set(ByVal value As Guid)
            _Carta_Porte_ID = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 0 when unset, and 0 is also a valid Integer, so only the caller knows whether a
    ''' number was supplied.
    ''' </summary>
    Private _Carta_Porte As Integer
    Public Property Carta_Porte() As Integer
        Get
            Return _Carta_Porte
        End Get
        Set(ByVal value As Integer)
            _Carta_Porte = value
        End Set
    End Property

    Private _Serie As String
    Public Property Serie() As String
        Get
            Return _Serie
        End Get
        Set(ByVal value As String)
            _Serie = value
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as given, with no format or emptiness check.
    ''' </summary>
    Private _Tracking As String
    Public Property Tracking() As String
        Get
            Return _Tracking
        End Get
        Set(ByVal value As String)
            _Tracking = value
        End Set
    End Property
End Class
