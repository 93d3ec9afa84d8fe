''' <summary>
''' Holds one status record for a consignment note: an identifier, the note number with its series,
''' a status, a reference and a service, each kept in a plain backing field with no validation or
''' change notification.
''' </summary>
Public Class CartaPorteEstado
    Public Property ID As Guid
        Get
            Return _ID
        End Get
        Set(ByVal value As Guid)
            _ID = value
        End Set
    End Property

    Public Property Carta_Porte As Integer
        Get
            Return _Carta_Porte
        End Get
        Set(ByVal value As Integer)
            _Carta_Porte = value
        End Set
    End Property


    Public Property Serie As String
        Get
            Return _Serie
        End Get
        Set(ByVal value As String)
            _Serie = value
        End Set
    End Property

    Public Property Estado As String
        Get
            Return _Estado
        End Get
        Set(ByVal value As String)
            _Estado = value
        End Set
    End Property

    Public Property Referencia As String
        Get
            Return _Referencia
        End Get
        Set(ByVal value As String)
            _Referencia = value
        End Set
    End Property
    ''' <summary>
    ''' The backing fields come after the properties; the strings start as Nothing and the Guid as
    ''' Guid.Empty until set.
    ''' </summary>
    Private _ID As Guid
    Private _Carta_Porte As Integer
    Private _Serie As String
    Private _Estado As String
    Private _Referencia As String

    Public Property Servico() As String
        Get
            Return _Servico
        End Get
        Set(ByVal value As String)
            _Servico = value
        End Set
    End Property
    Private _Servico As String

End Class
