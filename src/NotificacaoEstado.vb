''' <summary>
''' Carries one state notification: a Long ID, an EstadoID code with its Estado text, a Data string
''' and a ReferenciaCliente.
''' </summary>
Public Class NotificacaoEstado

    Private _ID As Long
    Public Property ID() As Long
        Get
            Return _ID
        End Get
        Set(ByVal value As Long)
            _ID = value
        End Set
    End Property

    ''' <summary>
    ''' Int16 limits codes to the range -32768 to 32767. Nothing keeps EstadoID and Estado
    ''' consistent, so callers must set both together.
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

    ''' <summary>
    ''' Data is plain text, not a Date, so no format is checked and callers must parse it
    ''' themselves.
    ''' </summary>
    Private _Data As String
    Public Property Data() As String
        Get
            Return _Data
        End Get
        Set(ByVal value As String)
            _Data = value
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

End Class
