''' <summary>
''' Account record with a Conta code, AuthenticationID and UserID Guids, and ClientId and ContractId
''' strings.
''' </summary>
Public Class ContaCTTExpresso
    Public Property Conta() As String
    Public Property AuthenticationID() As Guid
    Public Property ClientId() As String
    Public Property ContractId() As String
    Public Property UserID() As Guid
End Class
