''' <summary>
''' Audited weight and measures of one package of a waybill.
''' </summary>
Public Class AuditoriaVolume
    Public Property Pacote() As Short
    Public Property Peso() As Decimal
    Public Property Comprimento() As Decimal
    Public Property Largura() As Decimal
    Public Property Altura() As Decimal
End Class
