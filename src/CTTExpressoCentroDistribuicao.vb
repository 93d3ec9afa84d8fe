''' <summary>
''' Holds one distribution centre with its code, name and clsMorada address.
''' </summary>
Public Class CTTExpressoCentroDistribuicao

    Public Property Centro As String
    Public Property Nome As String
    Public Property Morada As clsMorada

End Class
