''' <summary>
''' Holds an account Conta with its CodigoPostal, plus Pais and PaisNome strings.
''' </summary>
Public Class clsContaTerceiros

#Region "CAMPOS"


#End Region
#Region "PROPRIEDADES"

    Public Property Conta() As String
    Public Property CodigoPostal() As String
    Public Property Pais() As String
    Public Property PaisNome() As String

#End Region
End Class
