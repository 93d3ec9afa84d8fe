''' <summary>
''' Flattens one carta porte row into the external number, client, sender and recipient contact and
''' address strings, a state and package figures. Total_Pacotes is Int16, so counts above 32767 do
''' not fit. Total_Kgs is Decimal, and Contra_Reembolso is a Boolean defaulting to False.
''' </summary>
Public Class clsEntregasEstafeta
    Public Property Num_Carta_Porte_Ext As String
    Public Property Cliente As String
    Public Property NomeRemetente As String
    Public Property TelefoneRemetente As String
    Public Property Para As String
    Public Property NomeDestinatario As String
    Public Property Morada1Destinatario As String
    Public Property CodigoPostalDestinatario As String
    Public Property CidadeDestinatario As String
    Public Property Contra_Reembolso As Boolean
    Public Property Total_Pacotes As Int16
    Public Property Total_Kgs As Decimal
    Public Property Estado As String
    Public Property Tipo_Pacote_Nome As String
    Public Property TelefoneDestinatario As String
End Class
