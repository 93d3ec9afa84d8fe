''' <summary>
''' Data holder for one Carta Porte record, carrying a Guid ID alongside the Serie and Carta_Porte
''' pair, with recipient, service, state, weight, package count and several timestamps, each left at
''' DateTime.MinValue if never set. Erros and Volumes have no initializer, so they stay Nothing
''' until a caller assigns them. Volumes holds CartaPorteRecolhidaPacote items, which repeat the
''' same Serie and Carta_Porte pair.
''' </summary>
Public Class CartaPorteRecolhida

    Public Property ID() As Guid
    Public Property Serie() As String
    Public Property Carta_Porte() As Integer
    Public Property NomeRemetente() As String
    Public Property NomeDestinatario() As String
    Public Property CidadeDestinatario() As String
    Public Property CodigoPostalDestinatario() As String
    Public Property PaisDestinatario() As String
    Public Property Servico() As String
    Public Property Estado() As String
    Public Property Total_Kgs() As Decimal
    Public Property Total_Pacotes() As Int16
    Public Property Data() As DateTime
    Public Property DataInicial() As DateTime
    Public Property EstafetaInicial() As String
    Public Property DataFinal() As DateTime
    Public Property EstafetaFinal() As String
    Public Property Localizacao() As String

    Public Property Erros() As List(Of String)

    Public Property Volumes() As List(Of CartaPorteRecolhidaPacote)

End Class
