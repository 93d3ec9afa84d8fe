''' <summary>
''' Holds an incident: its type, Short number, description and EstadoObjeto text.
''' </summary>
Public Class Incidencia
    Public Property Tipo As String
    Public Property Incidencia As Short
    Public Property Descricao As String
    Public Property EstadoObjeto As String
End Class
