''' <summary>
''' Pairs a locality name with its postal code, both kept as strings.
''' </summary>
Public Class Localidade

    Public Property Localidade As String
    Public Property CodigoPostal As String
End Class
