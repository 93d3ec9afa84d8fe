''' <summary>
''' An attached file: its name and its content.
''' </summary>
Public Class Anexo
    Public Property Nome() As String
    Public Property Ficheiro() As Byte()
End Class
