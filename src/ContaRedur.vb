''' <summary>
''' Holds one sender code with its name and a flag that marks it as the principal one.
''' </summary>
Public Class ContaRedur

    Public Property Remetente As String
    Public Property Nome As String
    Public Property Principal As Boolean

End Class
