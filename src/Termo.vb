''' <summary>
''' Pairs a terms text with its version string.
''' </summary>
Public Class Termo
    Public Property Versao As String
    Public Property Termos As String
End Class
