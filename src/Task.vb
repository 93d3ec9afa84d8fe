''' <summary>
''' Holds one queued job: creation and schedule dates, state, type, parameter text, an optional
''' execution date, error text and operator.
''' </summary>
Public Class Task
    Public Property Id As Guid
    Public Property Data As Date
    Public Property DataAgendamento As Date
    Public Property Estado As Short
    Public Property Tipo As String
    Public Property Parametros As String
    Public Property DataExecucao As Date?
    Public Property Erro As String
    Public Property Operador As String
End Class
