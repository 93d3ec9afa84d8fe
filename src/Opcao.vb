Public Class Opcao
    Private _Opcao As String

    ''' <summary>
    ''' q reads and writes the private _Opcao field, its only storage.
    ''' </summary>
    Public Property q As String
        Get
            Return _Opcao
        End Get
        Set(ByVal value As String)
            _Opcao = value
        End Set
    End Property

    Public Property Descricao As String
End Class
