''' <summary>
''' Wraps a single Funcao text value, with no other state or behaviour.
''' </summary>
Public Class ContactoFuncao
    Public Property Funcao() As String

End Class
