' Holds a file template entry with its type, name and description.
Namespace Logistica
Public Class LogisticaModeloFicheiro
    Public Property Tipo As String
    Public Property Modelo As String
    Public Property Descricao As String
End Class
End Namespace
