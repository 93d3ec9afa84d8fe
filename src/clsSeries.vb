''' <summary>
''' Holds two strings plus a Por_Defeito flag that stays False unless set.
''' </summary>
Public Class clsSeries
    Public Property Serie As String
    Public Property Descricao As String
    Public Property Por_Defeito As Boolean
End Class
