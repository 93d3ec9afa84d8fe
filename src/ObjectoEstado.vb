''' <summary>
''' One status entry recorded against the object identified by IDObjecto.
''' </summary>
Public Class ObjectoEstado
    Public Property Id As Guid
    Public Property IDObjecto As Guid
    Public Property Tipo As String ' atributo importante porque cada Objecto pode ter o mesmo estado associado a textos diferentes para serem melhor compreendidos até em acções futuras da aplicação.
    ''' <summary>
    ''' Estado is a Byte, so status codes range from 0 to 255.
    ''' </summary>
    Public Property Estado As Byte
    Public Property EstadoNome As String ' Descricao do Estado
    Public Property Observacoes As String
    Public Property Data As DateTime
    Public Property Operador As String
    Public Property Notificado As Boolean
    Public Property DataSistema As DateTime
End Class
