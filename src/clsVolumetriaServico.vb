''' <summary>
''' Holds one Decimal Valor for a given Servico and Cliente pair.
''' </summary>
Public Class clsVolumetriaServico
    Public Property Servico As String
    Public Property Cliente As String
    Public Property Valor As Decimal
End Class
