''' <summary>
''' Pairs an error text with the Serie and Carta_Porte it belongs to.
''' </summary>
Public Class CartaPorteRecolhidaErros
    Public Property Serie() As String
    Public Property Carta_Porte() As Integer
    Public Property Erro() As String
End Class
