''' <summary>
''' Pairs a Tipo code string with its Descricao text, both unchecked.
''' </summary>
Public Class TiposRecebimentoCOD
    Public Property Tipo As String
    Public Property Descricao As String
End Class
