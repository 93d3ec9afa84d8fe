''' <summary>
''' Plain data holder with the text fields Operacao, Detalhes and Operador and a Data timestamp.
''' </summary>
Public Class CartaPorteLog

    Public Property Operacao() As String
    Public Property Detalhes() As String
    Public Property Data() As DateTime
    Public Property Operador() As String
End Class
