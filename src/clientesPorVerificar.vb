''' <summary>
''' Groups one Cliente's CartaPortePorVerificar entries; CartasPorte starts as an empty list.
''' </summary>
Public Class ClientesPorVerificar
    Public Property Cliente As String
    Public Property CartasPorte As New List(Of CartaPortePorVerificar)
End Class
