''' <summary>
''' Holds an account code with a description and a Principal flag.
''' </summary>
Public Class ContaGoExpress
    Public Property Conta() As String
    Public Property Descricao() As String
    Public Property Principal() As Boolean
End Class
