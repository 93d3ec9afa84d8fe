''' <summary>
''' Holds three integer paging counts plus rows, typed as non-generic IEnumerable so any sequence
''' can be assigned.
''' </summary>
Public Class clsJQLista
    Public Property total As Integer
    Public Property page As Integer
    Public Property records As Integer
    Public Property rows As IEnumerable
End Class
