''' <summary>
''' Holds one Dia with its Descricao.
''' </summary>
Public Class Feriado

    ''' <summary>
    ''' The time part is kept, so Dia = someDate is False when either side has a time other than
    ''' midnight; compare the .Date values instead.
    ''' </summary>
    Private _Dia As DateTime
    Public Property Dia() As DateTime
        Get
            Return _Dia
        End Get
        Set(ByVal value As DateTime)
            _Dia = value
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
