''' <summary>
''' Pairs a Byte alert code with its description text.
''' </summary>
Public Class CartaPorteAlertaFaturacao
    Public Property Alerta() As Byte
    Public Property AlertaDescricao() As String
End Class
