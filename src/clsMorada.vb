''' <summary>
''' One postal address with its contact phones, shared by pickups, entities, branches and waybills.
''' </summary>
Public Class clsMorada
    Public Property Nome() As String
    Public Property Morada1() As String
    Public Property Cidade() As String
    Public Property CodigoPostal() As String
    Public Property Pais() As String
    Public Property Telefone() As String
    Public Property Telemovel() As String
End Class
