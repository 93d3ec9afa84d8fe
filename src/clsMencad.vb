''' <summary>
''' Plain data record of five text fields, with no logic or validation.
''' </summary>
Public Class clsMencad

    Public Property Pais As String
    Public Property Codigo_Postal As String
    Public Property Procedencia As String
    Public Property Zona As String
    Public Property Terminal As String

End Class
