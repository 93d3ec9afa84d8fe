''' <summary>
''' Holds one account code with its description and a flag that marks it as the principal one.
''' </summary>
Public Class ContaEnvialia

    Public Property Conta As String
    Public Property Descricao As String
    Public Property Principal As Boolean

End Class
