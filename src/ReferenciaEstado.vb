''' <summary>
''' Ties a Referencia to a Carta_Porte record and records its current EstadoID and Estado text. The
''' record is identified both by the Carta_Porte_ID Guid and by the Carta_Porte number with its
''' Serie.
''' </summary>
Public Class ReferenciaEstado

    Private _Referencia As String
    Public Property Referencia() As String
        Get
            Return _Referencia
        End Get
        Set(ByVal value As String)
            _Referencia = value
        End Set
    End Property

    ''' <summary>
    ''' The Guid and the Carta_Porte/Serie pair are stored independently. Nothing checks that they
    ''' point to the same record, so callers must set them together.
    ''' </summary>
    Private _Carta_Porte_ID As Guid
    Public Property Carta_Porte_ID() As Guid
        Get
            Return _Carta_Porte_ID
        End Get
        Set(ByVal value As Guid)
            _Carta_Porte_ID = value
        End Set
    End Property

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
    ''' This Int16 code pairs with the Estado text below, and as in NotificacaoEstado the two are
    ''' not kept in step.
    ''' </summary>
    Private _EstadoID As Int16
    Public Property EstadoID() As Int16
        Get
            Return _EstadoID
        End Get
        Set(ByVal value As Int16)
            _EstadoID = value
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

End Class
