''' <summary>
''' Holds one record's data as auto-properties with no methods or validation, so every rule about
''' which fields go together lives in the code that fills and reads it. Sender and recipient details
''' come as parallel groups of fields with the Remetente and Destinatario suffixes. Child
''' collections and linked objects hang off the record as lists and object references. The only
''' values set at construction are four empty lists and two defaults for the payment-type
''' properties; everything else starts at its type's default.
''' </summary>
Public Class clsCartas_Porte
    Public Property ID As String
    Public Property CartaPorte As String
    ''' <summary>
    ''' Separate from the String CartaPorte above it; nothing in this class keeps the two in step,
    ''' so callers must set each one themselves.
    ''' </summary>
    Public Property Carta_Porte As Integer
    Public Property Serie As String
    Public Property Utilizador As String
    Public Property Cliente As String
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
    ''' A Char that is never assigned holds Chr(0), not a space or Nothing, so code testing for
    ''' "unset" must compare against that value.
    ''' </summary>
    Public Property Tipo_Destinatario As Char
    Public Property Contra_Reembolso As Boolean
    Public Property Valor As Decimal
    Public Property Contra_Reembolso_Valor As Decimal
    Public Property Contra_Reembolso_Percentagem As Decimal
    Public Property paga_observacoes As String
    Public Property Empresa_Externa As String
    Public Property Num_Carta_Porte_Ext As String
    Public Property Servico_Ext As String
    ''' <summary>
    ''' Short caps the count at 32767; assigning a larger Integer raises an overflow exception under
    ''' default checked conversion.
    ''' </summary>
    Public Property Total_Pacotes As Short
    Public Property Total_Kgs As Decimal
    Public Property Relacao As Decimal
    Public Property Taxa_Combustivel As Decimal
    Public Property Taxa_Combustivel_Desconto As Decimal
    Public Property Total As Decimal
    ''' <summary>
    ''' A non-nullable Date: an instance whose Data is never set carries the default Date value,
    ''' unlike the Date? pickup fields below, which can be Nothing.
    ''' </summary>
    Public Property Data As Date
    Public Property Estado As String
    Public Property Hora_Fecho As Date
    Public Property validacao As String
    Public Property Tipo As Char
    Public Property Pri_NumDoc As Integer
    Public Property Pri_TipoDoc As String
    Public Property Pri_Serie As String
    Public Property Pri_Filial As String
    Public Property Tipo_Pacote As String
    Public Property Pedido_Documento As Boolean
    Public Property Pedido_Documento_Observacoes As String
    Public Property Forma_Irregular As Boolean
    Public Property Valor_Forma_Irregular As Decimal
    Public Property Seguro As Boolean
    Public Property Valor_Mercadoria As Decimal
    Public Property Seguro_Valor As Decimal
    Public Property Seguro_Desconto As Decimal
    Public Property Recolha_Entrega As Boolean
    Public Property Recolha_Pacotes As Short
    Public Property Recolha_Exportada As Boolean
    ''' <summary>
    ''' Initialised with New, so each instance gets its own empty list and callers can Add straight
    ''' away without a Nothing check; the same holds for Estados, EmailQuantumView and Extras.
    ''' </summary>
    Public Property Pacotes As New List(Of clsCP_Pacotes)
    Public Property Estados As New List(Of clsCP_Estados)
    Public Property Prova_Entrega As String
    Public Property Seguimento_Observacoes As String
    Public Property Erro_Faturacao As Boolean
    Public Property CartaPorteRecolha As Boolean
    Public Property Recolha_Efetuada As Boolean
    Public Property N_Recolha As String
    ''' <summary>
    ''' Nullable, so Nothing means "not set" rather than the default Date value; reading .Value
    ''' while it is Nothing throws InvalidOperationException, so check HasValue first.
    ''' </summary>
    Public Property Data_Recolha As Date?
    Public Property DataRecolhaFinal As Date?
    Public Property DataRecolhaInicial2 As Date?
    Public Property DataRecolhaFinal2 As Date?
    Public Property N_Carta_Porte_Recolha As String
    Public Property Data_Chegada_Recolha As Date?
    Public Property Cods As clsCarta_Porte_CODs
    Public Property Dacs As clsCarta_Porte_DACs
    Public Property Servico_Ficha As clsServicos
    Public Property EmailRemetente As String
    Public Property EmailDestinatario As String
    Public Property ReferenciaCliente As String
    Public Property Pedido_Expedicao As Guid?
    Public Property EmailQuantumView As New List(Of clsEmailQuantumView)
    ''' <summary>
    ''' Defaults to the Remetente member, so a new instance already names a payer even if the caller
    ''' never assigns one.
    ''' </summary>
    Public Property PagamentoPortes As PagamentoPortesTipo = PagamentoPortesTipo.Remetente
    Public Property ContaTerceiros As String
    Public Property EntregaSabado As Boolean
    Public Property EntregaRecolhaMorada As Boolean
    Public Property AgenciaEnvialia As String
    Public Property ContaTerceirosCodigoPostal As String
    Public Property ContaTerceirosPais As String
    Public Property DAC As String
    ''' <summary>
    ''' Uses the same enum type as PagamentoPortes but defaults to the other party, Destinatário, so
    ''' the two payers differ on a fresh instance.
    ''' </summary>
    Public Property PagamentoDespesasAlfandegarias As PagamentoPortesTipo = PagamentoPortesTipo.Destinatário
    Public Property PagamentoDespesasAlfandegariasConta As String
    Public Property PagamentoDespesasAlfandegariasCodigoPostal As String
    Public Property PagamentoDespesasAlfandegariasPais As String
    Public Property CobrancaDinheiro As Boolean
    Public Property Extras As New List(Of CartaPorteExtra)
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
    ''' Unlike Pacotes and Extras, this list is not initialised and stays Nothing until assigned;
    ''' calling Add or looping over it on a fresh instance throws NullReferenceException. Auditorias
    ''' behaves the same way.
    ''' </summary>
    Public Property Alertas As List(Of CartaPorteAlertaFaturacao)
    Public Property UPSCustosExpedicao As Decimal
    Public Property CodigoAT As String
    Public Property CentroCustos As String
    Public Property Auditorias As List(Of AuditoriaVolume)
    Public Property PesoAuditado As Decimal
    Public Property TrackingURL As String
    Public Property Reclamacao As Reclamacao
    Public Property NomeCliente As String
    Public Property NomeServico As String
    Public Property FemaPro As Decimal
    Public Property NomeServicoFaturacao As String
    Public Property PrecoManualFornecedor As Decimal
    Public Property PrecoManualTaxaCombustivel As Decimal
    Public Property AccessPointID As String
    ''' <summary>
    ''' A nullable Guid kept alongside the AccessPointMorada object; nothing here ties the two
    ''' together, so either one can be set while the other stays Nothing.
    ''' </summary>
    Public Property AccessPointMoradaID As Guid?
    Public Property AccessPointMorada As clsMorada
End Class
