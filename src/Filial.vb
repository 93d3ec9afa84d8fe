''' <summary>
''' Describes a Filial by its code and Nome, plus a CTTExpressoCentro code, two separate clsMorada
''' objects and an Externa flag. Every property is a direct read and write of its backing field.
''' </summary>
Public Class Filial

    Private _Filial As String
    Public Property Filial() As String
        Get
            Return _Filial
        End Get
        Set(ByVal value As String)
            _Filial = value
        End Set
    End Property

    Private _Nome As String
    Public Property Nome() As String
        Get
            Return _Nome
        End Get
        Set(ByVal value As String)
            _Nome = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a bare string with no link to the Centro object, so updating one leaves the other
    ''' unchanged.
    ''' </summary>
    Private _CTTExpressoCentro As String
    Public Property CTTExpressoCentro() As String
        Get
            Return _CTTExpressoCentro
        End Get
        Set(ByVal value As String)
            _CTTExpressoCentro = value
        End Set
    End Property

    Private _Morada As clsMorada
    Public Property Morada() As clsMorada
        Get
            Return _Morada
        End Get
        Set(ByVal value As clsMorada)
            _Morada = value
        End Set
    End Property

    Private _Centro As clsMorada
    Public Property Centro() As clsMorada
        Get
            Return _Centro
        End Get
        Set(ByVal value As clsMorada)
            _Centro = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so a Filial built without setting it counts as not Externa.
    ''' </summary>
    Private _Externa As Boolean
    Public Property Externa() As Boolean
        Get
            Return _Externa
        End Get
        Set(ByVal value As Boolean)
            _Externa = value
        End Set
    End Property

End Class
