''' <summary>
''' Adds a username and a display name to what clsBase holds.
''' </summary>
Public Class clsUtilizadores
    Inherits clsBase
    Public Property Username() As String
    Public Property Nome() As String
End Class
