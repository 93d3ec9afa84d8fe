''' <summary>
''' Pairs a Comercial code with a Nome; that property shares the class name.
''' </summary>
Public Class Comercial
    Public Property Comercial() As String
    Public Property Nome() As String
End Class
