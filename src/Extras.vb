''' <summary>
''' Holds an Extra code and its Descricao as two plain strings, both Nothing until assigned. The
''' class applies no trimming, length limit or uniqueness rule.
''' </summary>
Public Class Extras

    Private _Extra As String
    Public Property Extra() As String
        Get
            Return _Extra
        End Get
        Set(ByVal value As String)
            _Extra = value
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

End Class
