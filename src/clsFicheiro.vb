''' <summary>
''' Pairs a file name with its path and displays itself as the name.
''' </summary>
Public Class clsFicheiro

    Public Property Nome As String
    Public Property Caminho As String

    Public Overrides Function ToString() As String
        Return Nome
    End Function
End Class
