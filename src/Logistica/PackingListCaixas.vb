' Pairs a packing list with its locators and checks them for count mismatches.
Namespace Logistica
Public Class PackingListCaixas
    Public Property PackingList As String
    Public Property Localizadores As List(Of clsLocalizadorNCaixas)
    ''' <summary>
    ''' Returns False for a Nothing list. It stops at the first mismatch: a locator with NCaixas 5
    ''' and Picadas 4 returns True at once.
    ''' </summary>
    Public Function Erros() As Boolean
        If Localizadores Is Nothing = True Then Return False
        For Each loc As clsLocalizadorNCaixas In Localizadores
            If loc.NCaixas <> loc.Picadas Then Return True
        Next
        Return False
    End Function
End Class
End Namespace
