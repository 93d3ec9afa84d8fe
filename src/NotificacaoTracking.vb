''' <summary>
''' Links a ReferenciaCliente and a Tracking string to an ID_Carta_Porte Guid.
''' </summary>
Public Class NotificacaoTracking


    Private _ReferenciaCliente As String
    Public Property ReferenciaCliente() As String
        Get
            Return _ReferenciaCliente
        End Get
        Set(ByVal value As String)
            _ReferenciaCliente = value
        End Set
    End Property

    Private _Tracking As String
    Public Property Tracking() As String
        Get
            Return _Tracking
        End Get
        Set(ByVal value As String)
            _Tracking = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Guid.Empty when unassigned, so check for Guid.Empty before using it as a real key.
    ''' </summary>
    Private _ID_Carta_Porte As Guid
    Public Property ID_Carta_Porte() As Guid
        Get
            Return _ID_Carta_Porte
        End Get
        Set(ByVal value As Guid)
            _ID_Carta_Porte = value
        End Set
    End Property

End Class
