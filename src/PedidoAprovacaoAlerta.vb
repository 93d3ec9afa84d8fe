''' <summary>
''' Plain data: a CartaPorte Guid with its number as text, an Alerta byte and description, the
''' requesting operator and date, and the Aprovado flag with OperadorAprovacao; nothing is
''' validated.
''' </summary>
Public Class PedidoAprovacaoAlerta
    Public Property CartaPorte As Guid
    Public Property CartaPorteNumero As String
    Public Property Alerta As Byte
    Public Property AlertaDescricao As String
    Public Property Observacoes As String
    Public Property Operador As String
    Public Property DataPedido As DateTime
    Public Property ObservacoesSeguimento As String
    Public Property Aprovado As Boolean
    Public Property OperadorAprovacao As String

End Class
