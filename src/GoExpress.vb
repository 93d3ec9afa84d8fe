''' <summary>
''' Defines GoExpressDAC and GoExpressPOD, two separate classes with the same four properties: an ID
''' Guid, a Link string, an Integer Carta_Porte and a Serie string. They share no base type or
''' interface. Code that must handle both alike therefore needs two overloads or a conversion, and a
''' property added to one does not appear on the other.
''' </summary>
Public Class GoExpressDAC

    Private _ID As Guid
    Public Property ID() As Guid
        Get
            Return _ID
        End Get
        Set(ByVal value As Guid)
            _ID = value
        End Set
    End Property

    Private _Link As String
    Public Property Link() As String
        Get
            Return _Link
        End Get
        Set(ByVal value As String)
            _Link = value
        End Set
    End Property

    ''' <summary>
    ''' Integer holds values from -2,147,483,648 to 2,147,483,647 and defaults to 0 when unset, so 0
    ''' cannot be told apart from a missing number.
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

End Class
Public Class GoExpressPOD
    Private _ID As Guid
    Public Property ID() As Guid
        Get
            Return _ID
        End Get
        Set(ByVal value As Guid)
            _ID = value
        End Set
    End Property

    Private _Link As String
    Public Property Link() As String
        Get
            Return _Link
        End Get
        Set(ByVal value As String)
            _Link = value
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


End Class
