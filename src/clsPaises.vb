''' <summary>
''' Country record with code, name, three flags and a one-character Regra_Iva value.
''' </summary>
Public Class clsPaises
    Public Property Pais As String
    Public Property Nome As String
    Public Property Factura As Boolean
    Public Property Guia As Boolean
    Public Property Regra_Iva As Char
    Public Property UE As Boolean
End Class
