''' <summary>
''' Relação dos Serviços Permitidos a cada cliente
''' </summary>
Public Class clsClienteServico

    ''' <summary>
    ''' All three fields are plain strings, and none is given a default value.
    ''' </summary>
    Public Property Servico() As String

    Public Property Nome() As String

    Public Property Empresa() As String

End Class
