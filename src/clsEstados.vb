''' <summary>
''' Pairs one Estado string with a list of Motivos strings. The list starts as Nothing rather than
''' empty, so a caller must assign a list before adding to it.
''' </summary>
Public Class clsEstados
    Private _Estado As String
    Property Estado As String
        Get
            Return _Estado
        End Get
        Set(ByVal value As String)
            _Estado = value
        End Set
    End Property

    Private _Motivos As List(Of String)
    Property Motivos As List(Of String)
        Get
            Return _Motivos
        End Get
        Set(ByVal value As List(Of String))
            _Motivos = value
        End Set
    End Property

End Class
