' Holds one record as auto-implemented properties, with no methods, validation or logic of its
' own, so every rule about its values must live in the code that fills and reads it. Two groups of
' string properties use the same pattern, one ending in Remetente and one in Destinatario. Option
' Strict On turns implicit narrowing conversions and late binding into compile errors for every
' assignment in this class.
Option Strict On

Public Class CartaPorteHistorico

    ''' <summary>
    ''' Left unset, this is Guid.Empty, so a new instance has no distinct ID until one is assigned.
    ''' </summary>
    Public Property ID As Guid
    Public Property CartaPorte As String
    Public Property Servico As String
    Public Property De As String
    Public Property NomeRemetente As String
    Public Property TelefoneRemetente As String
    Public Property Morada1Remetente As String
    Public Property Morada2Remetente As String
    Public Property CodigoPostalRemetente As String
    Public Property CidadeRemetente As String
    Public Property PaisRemetente As String
    Public Property USA_EstadoRemetente As String
    Public Property Para As String
    Public Property NomeDestinatario As String
    Public Property TelefoneDestinatario As String
    Public Property Morada1Destinatario As String
    Public Property Morada2Destinatario As String
    Public Property CodigoPostalDestinatario As String
    Public Property CidadeDestinatario As String
    Public Property PaisDestinatario As String
    Public Property USA_EstadoDestinatario As String
    ''' <summary>
    ''' A Char that is never set holds Chr(0), not a space or an empty string.
    ''' </summary>
    Public Property Tipo_Destinatario As Char
    Public Property Contra_Reembolso As Boolean
    ''' <summary>
    ''' Decimal properties that are never set read as 0, which looks the same as a real zero amount.
    ''' </summary>
    Public Property Valor As Decimal
    Public Property Contra_Reembolso_Valor As Decimal
    Public Property Contra_Reembolso_Percentagem As Decimal
    Public Property paga_observacoes As String
    Public Property Empresa_Externa As String
    Public Property Num_Carta_Porte_Ext As String
    Public Property Servico_Ext As String
    Public Property Total_Pacotes As Short
    Public Property Total_Kgs As Decimal
    Public Property Relacao As Decimal
    Public Property Taxa_Combustivel As Decimal
    Public Property Taxa_Combustivel_Desconto As Decimal
    Public Property Total As Decimal
    ''' <summary>
    ''' Data and Hora_Fecho are non-nullable, so an unset value reads as the default Date (year 1,
    ''' midnight) rather than Nothing.
    ''' </summary>
    Public Property Data As Date
    Public Property Estado As String
    Public Property Hora_Fecho As Date
    Public Property validacao As String
    Public Property Tipo_Pacote As String
    Public Property Pedido_Documento_Observacoes As String
    Public Property Seguro As Boolean
    Public Property Seguro_Valor As Decimal
    Public Property Recolha_Entrega As Boolean
    Public Property Recolha_Pacotes As Short
    Public Property Recolha_Exportada As Boolean
    Public Property Seguimento_Observacoes As String
    Public Property Erro_Faturacao As Boolean
    Public Property CartaPorteRecolha As Boolean
    Public Property Recolha_Efetuada As Boolean
    Public Property N_Recolha As String
    ''' <summary>
    ''' These Date? properties can be Nothing, so readers must check HasValue before they use Value.
    ''' </summary>
    Public Property Data_Recolha As Date?
    Public Property DataRecolhaFinal As Date?
    Public Property DataRecolhaInicial2 As Date?
    Public Property DataRecolhaFinal2 As Date?
    Public Property N_Carta_Porte_Recolha As String
    Public Property Data_Chegada_Recolha As Date?
    ''' <summary>
    ''' Reference-typed properties like these start as Nothing and need a null check before their
    ''' members are used.
    ''' </summary>
    Public Property Cods As clsCarta_Porte_CODs
    Public Property Dacs As clsCarta_Porte_DACs
    Public Property Servico_Ficha As clsServicos
    Public Property EmailRemetente As String
    Public Property EmailDestinatario As String
    Public Property ReferenciaCliente As String
    ''' <summary>
    ''' Unlike ID, this Guid? can be Nothing, which is different from Guid.Empty.
    ''' </summary>
    Public Property Pedido_Expedicao As Guid?
    Public Property AgenciaEnvialia As String
    Public Property ContaTerceirosCodigoPostal As String
    Public Property ContaTerceirosPais As String
    Public Property DAC As String
    ''' <summary>
    ''' An enum property that is never set holds the member whose value is zero, if one exists.
    ''' </summary>
    Public Property PagamentoDespesasAlfandegarias As PagamentoPortesTipo
    Public Property PagamentoDespesasAlfandegariasConta As String
    Public Property PagamentoDespesasAlfandegariasCodigoPostal As String
    Public Property PagamentoDespesasAlfandegariasPais As String
    Public Property CobrancaDinheiro As Boolean
    ''' <summary>
    ''' The initializer gives each instance its own empty list, so callers can Add to it without
    ''' creating one first.
    ''' </summary>
    Public Property Extras As List(Of CartaPorteExtra) = New List(Of CartaPorteExtra)
    Public Property AcompanhamentoManual As Boolean
    Public Property ServicoFaturacao As String
    Public Property Filial As String
    Public Property PrecoManual As Decimal
    Public Property CodigoClienteEnvialia As String
    Public Property DataEntregaInicial As Date?
    Public Property DataEntregaFinal As Date?
    Public Property GoExpressAccountCode As String
    Public Property CTTExpressoAuthenticationID As Guid?
    Public Property CTTExpressoClientId As String
    Public Property CTTExpressoContractId As String
    Public Property CTTExpressoUserId As Guid?
    Public Property FilialDestino As String
    ''' <summary>
    ''' There is no initializer here, so this list is Nothing until it is assigned.
    ''' </summary>
    Public Property Alertas As List(Of CartaPorteAlertaFaturacao)
    Public Property UPSCustosExpedicao As Decimal
End Class
