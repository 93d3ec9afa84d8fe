''' <summary>
''' Pairs a Modo value with its Descricao text, with no logic.
''' </summary>
Public Class ModoFaturacao
    Public Property Modo As String
    Public Property Descricao As String
End Class
