' Groups the barcodes read for one packing list with its entry date.
Namespace Logistica
Public Class PackingListBarcodes
    Public Property PackingList As String
    Public Property DataEntrada As Date
    Public Property Barcodes As List(Of String)
End Class
End Namespace
