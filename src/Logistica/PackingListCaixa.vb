' Header of a client's packing list: its date, an optional DataEnvio and a closed flag.
Namespace Logistica
Public Class PackingListCaixa
    Public Property Cliente As String
    Public Property PackingList As String
    Public Property Data As Date
    Public Property DataEnvio As Nullable(Of Date)
    Public Property Fechado As Boolean
End Class
End Namespace
