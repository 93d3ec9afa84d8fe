''' <summary>
''' Holds one Empresa entry with Nome, TrackingURL and two flags, NecessitaExportacao and Ativo,
''' each a plain property over its own field.
''' </summary>
Public Class clsEmpresas
    Private _Empresa As String
    Property Empresa As String
        Get
            Return _Empresa
        End Get
        Set(ByVal value As String)
            _Empresa = value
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

    ''' <summary>
    ''' TrackingURL is kept as an ordinary string; nothing here checks that it is well formed or
    ''' inserts any value into it.
    ''' </summary>
    Private _TrackingURL As String
    Property TrackingURL As String
        Get
            Return _TrackingURL
        End Get
        Set(ByVal value As String)
            _TrackingURL = value
        End Set
    End Property

    Private _NecessitaExportacao As Boolean
    Property NecessitaExportacao As Boolean
        Get
            Return _NecessitaExportacao
        End Get
        Set(ByVal value As Boolean)
            _NecessitaExportacao = value
        End Set
    End Property

    ''' <summary>
    ''' Ativo defaults to False, so a newly created entry counts as inactive until a caller sets it.
    ''' </summary>
    Private _Ativo As Boolean
    Property Ativo As Boolean
        Get
            Return _Ativo
        End Get
        Set(ByVal value As Boolean)
            _Ativo = value
        End Set
    End Property

End Class
