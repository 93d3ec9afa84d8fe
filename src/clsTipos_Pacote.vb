''' <summary>
''' Holds three strings; clsServicos exposes a list of these as TiposVolumesDisponiveis.
''' </summary>
Public Class clsTipos_Pacote
    Public Property Pacote As String
    Public Property Descricao As String
    Public Property Codigo_UPS As String
End Class
