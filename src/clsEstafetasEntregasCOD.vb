''' <summary>
''' Holds one delivery collection entry: waybill, client, sender and recipient names, amount,
''' whether it was paid in cash, courier, destination branch, notes and receipt types.
''' </summary>
Public Class clsEstafetasEntregasCOD

    Public Property CartaPorte As String
    Public Property Cliente As String
    Public Property NomeRemetente As String
    Public Property NomeDestinatario As String
    Public Property Valor As Decimal
    Public Property paga_observacoes As String
    Public Property CobrancaDinheiro As Boolean
    Public Property NomeEstafeta As String
    Public Property FilialDestino As String
    Public Property TiposRecebimentoCOD As String


End Class
