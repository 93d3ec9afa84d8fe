''' <summary>
''' A contact entry attached to a user, with role, name, email, phone and an active flag.
''' </summary>
Public Class UtilizadorContacto
    Private _UtilizadorContacto As Guid

    ''' <summary>
    ''' Gets and sets _UtilizadorContacto directly. Unlike the auto-properties below, it has an
    ''' explicit backing field but adds no checks.
    ''' </summary>
    Public Property UtilizadorContacto() As Guid
        Get
            Return _UtilizadorContacto
        End Get
        Set(value As Guid)
            _UtilizadorContacto = value
        End Set
    End Property
    Public Property [Utilizador]() As String
    Public Property [Funcao]() As String
    Public Property [Nome]() As String
    Public Property [Email]() As String
    Public Property [Telefone]() As String
    Public Property [Ativo]() As Boolean
End Class
