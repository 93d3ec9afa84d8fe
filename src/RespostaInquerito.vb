''' <summary>
''' Pairs a Cliente string with its Resposta string, with no checks.
''' </summary>
Public Class RespostaInquerito
    Public Property Cliente As String
    Public Property Resposta As String
End Class
