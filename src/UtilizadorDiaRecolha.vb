''' <summary>
''' For one username and eDiasRecolha day, holds a start/end pair and an optional second pair that
''' stays null when unused.
''' </summary>
Public Class UtilizadorDiaRecolha
    Public Property Username As String
    Public Property Dia As eDiasRecolha
    Public Property DataInicial As Date
    Public Property DataFinal As Date
    Public Property DataInicial2 As Date?
    Public Property DataFinal2 As Date?
End Class
