''' <summary>
''' Plain data grouping Pais, Estado and Nome strings, with no validation.
''' </summary>
Public Class PaisEstado

    Public Property Pais As String
    Public Property Estado As String
    Public Property Nome As String

End Class
