Public Class Opcao
    Private _Opcao As String

    ''' <summary>
    ''' Opcao reads and writes the private _Opcao field, its only storage.
    ''' </summary>
    Public Property Opcao As String
        Get
            Return _Opcao
        End Get
        Set(ByVal value As String)
            _Opcao = value
        End Set
    End Property

    Public Property Descricao As String
End Class
