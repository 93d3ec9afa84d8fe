''' <summary>
''' Pairs a single-Char type code with its description; an unset code holds Chr(0).
''' </summary>
Public Class clsTiposDestinatario
    Public Property TipoDestinatario As Char
    Public Property Descricao As String
End Class
