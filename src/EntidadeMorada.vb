''' <summary>
''' Extends clsBase with four values that can each be set on its own: an Entidade Guid, a Tipo, a
''' Descricao and a Morada object. Each property only reads or writes its private backing field,
''' with no checks.
''' </summary>
Public Class EntidadeMorada
    Inherits clsBase

    ''' <summary>
    ''' Stays Guid.Empty until assigned, so an unset Entidade cannot be told apart from an
    ''' explicitly empty Guid.
    ''' </summary>
    Private _Entidade As Guid
    Public Property Entidade() As Guid
        Get
            Return _Entidade
        End Get
        Set(ByVal value As Guid)
            _Entidade = value
        End Set
    End Property

    Private _Tipo As Classes.TiposMorada
    Public Property Tipo() As Classes.TiposMorada
        Get
            Return _Tipo
        End Get
        Set(ByVal value As Classes.TiposMorada)
            _Tipo = value
        End Set
    End Property

    Private _Descricao As String
    Public Property Descricao() As String
        Get
            Return _Descricao
        End Get
        Set(ByVal value As String)
            _Descricao = value
        End Set
    End Property

    Private _Morada As Classes.clsMorada
    Public Property Morada() As Classes.clsMorada
        Get
            Return _Morada
        End Get
        Set(ByVal value As Classes.clsMorada)
            _Morada = value
        End Set
    End Property

End Class
