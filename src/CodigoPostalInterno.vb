''' <summary>
''' Holds a postal code with its Filial, Rota and Pais, plus an Exclusao flag.
''' </summary>
Public Class CodigoPostalInterno
    Public Property CodigoPostal() As String
    Public Property Filial() As String
    Public Property Rota() As String
    Public Property Pais() As String

    Public Property Exclusao() As Boolean

End Class
