''' <summary>
''' Holds a single Cargo string, which stays Nothing until assigned and is not validated.
''' </summary>
Public Class clsCargos
    Private _Cargo As String
    Public Property Cargo() As String
        Get
            Return _Cargo
        End Get
        Set(ByVal value As String)
            _Cargo = value
        End Set
    End Property

End Class
