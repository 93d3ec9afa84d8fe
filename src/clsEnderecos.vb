''' <summary>
''' Holds one address: its Cliente, a Codigo, contact details, two address lines, a postal code,
''' city, country and e-mail, plus names for the country and the state. Most properties store and
''' return their value unchanged. USA_Estado is the exception: its getter depends on Pais and hides
''' the stored value for any country other than US or CA. The fields can be set in any order,
''' because that rule is applied on read, not on write.
''' </summary>
Public Class clsEnderecos
    ''' <summary>
    ''' ID_Endereco is a string rather than a number, and no uniqueness or format check is applied
    ''' to it.
    ''' </summary>
    Private _ID_Endereco As String
    Property ID_Endereco As String
        Get
            Return _ID_Endereco
        End Get
        Set(ByVal value As String)
            _ID_Endereco = value
        End Set
    End Property

    Private _Cliente As String
    Property Cliente As String
        Get
            Return _Cliente
        End Get
        Set(ByVal value As String)
            _Cliente = value
        End Set
    End Property

    Private _Codigo As String
    Property Codigo As String
        Get
            Return _Codigo
        End Get
        Set(ByVal value As String)
            _Codigo = value
        End Set
    End Property

    Private _Nome As String
    Property Nome As String
        Get
            Return _Nome
        End Get
        Set(ByVal value As String)
            _Nome = value
        End Set
    End Property

    Private _Contacto As String
    Property Contacto As String
        Get
            Return _Contacto
        End Get
        Set(ByVal value As String)
            _Contacto = value
        End Set
    End Property

    Private _Telefone As String
    Property Telefone As String
        Get
            Return _Telefone
        End Get
        Set(ByVal value As String)
            _Telefone = value
        End Set
    End Property

    Private _Morada1 As String
    Property Morada1 As String
        Get
            Return _Morada1
        End Get
        Set(ByVal value As String)
            _Morada1 = value
        End Set
    End Property

    Private _Morada2 As String
    Property Morada2 As String
        Get
            Return _Morada2
        End Get
        Set(ByVal value As String)
            _Morada2 = value
        End Set
    End Property

    Private _CodigoPostal As String
    Property CodigoPostal As String
        Get
            Return _CodigoPostal
        End Get
        Set(ByVal value As String)
            _CodigoPostal = value
        End Set
    End Property

    Private _Cidade As String
    Property Cidade As String
        Get
            Return _Cidade
        End Get
        Set(ByVal value As String)
            _Cidade = value
        End Set
    End Property

    Private _Pais As String
    Property Pais As String
        Get
            Return _Pais
        End Get
        Set(ByVal value As String)
            _Pais = value
        End Set
    End Property

    Private _Email As String
    Property Email As String
        Get
            Return _Email
        End Get
        Set(ByVal value As String)
            _Email = value
        End Set
    End Property

    Private _USA_Estado As String
    Property USA_Estado As String
        Get
            ' Pais is compared with the string <> operator, so under the default binary comparison
            ' only an exact uppercase US or CA passes. A Pais of Nothing counts as empty, so it
            ' also returns an empty string. For example, Pais PT with a stored value of NY reads
            ' as an empty string; changing Pais to US then returns NY, because the field itself is
            ' never cleared.
            If Pais <> "US" AndAlso Pais <> "CA" Then Return ""
            Return _USA_Estado
        End Get
        Set(ByVal value As String)
            _USA_Estado = value
        End Set
    End Property

    ''' <summary>
    ''' PaisNome and EstadoNome are plain strings with no link to Pais or USA_Estado, so EstadoNome
    ''' is not hidden for other countries the way USA_Estado is.
    ''' </summary>
    Private _PaisNome As String
    Property PaisNome As String
        Get
            Return _PaisNome
        End Get
        Set(ByVal value As String)
            _PaisNome = value
        End Set
    End Property

    Private _EstadoNome As String
    Property EstadoNome As String
        Get
            Return _EstadoNome
        End Get
        Set(ByVal value As String)
            _EstadoNome = value
        End Set
    End Property
End Class
