''' <summary>
''' Two plain record classes. EnvialiaAgencia holds an Agencia code with its Nome, Rota and Data.
''' EnvialiaCodigoPostalAgencia maps a CodigoPostal to an Agencia code with a Data. The two classes
''' are joined only by Agencia strings that a caller compares, and nothing here checks that a
''' referenced Agencia exists.
''' </summary>
Public Class EnvialiaAgencia

    Private _Agencia As String
    Public Property Agencia() As String
        Get
            Return _Agencia
        End Get
        Set(ByVal value As String)
            _Agencia = value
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

    Private _Rota As String
    Public Property Rota() As String
        Get
            Return _Rota
        End Get
        Set(ByVal value As String)
            _Rota = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to Date.MinValue when never set, so callers cannot tell a missing date from the
    ''' earliest possible date without another flag.
    ''' </summary>
    Private _Data As Date
    Public Property Data() As Date
        Get
            Return _Data
        End Get
        Set(ByVal value As Date)
            _Data = value
        End Set
    End Property

End Class
Public Class EnvialiaCodigoPostalAgencia

    Private _CodigoPostal As String
    Public Property CodigoPostal() As String
        Get
            Return _CodigoPostal
        End Get
        Set(ByVal value As String)
            _CodigoPostal = value
        End Set
    End Property

    Private _Agencia As String
    Public Property Agencia() As String
        Get
            Return _Agencia
        End Get
        Set(ByVal value As String)
            _Agencia = value
        End Set
    End Property

    Private _Data As Date
    Public Property Data() As Date
        Get
            Return _Data
        End Get
        Set(ByVal value As Date)
            _Data = value
        End Set
    End Property

End Class
