''' <summary>
''' Plain data classes for an entity record and its related parts, with no behavior of their own.
''' Entidade is the central type, and most of the other classes hang off it: it holds a
''' DataBaseFicha, an EntidadeContaExterna, and lists of EntidadeMorada, EntidadeAnexo and other
''' items. EntidadeLista extends Entidade with flat contact and location strings. DiaReunioes pairs
''' a DateTime with an Integer. No property has an initializer, so every List and object property
''' starts as Nothing until a caller assigns it.
''' </summary>
Public Class DataBaseFicha
    Public Property ID As Integer
    Public Property Nome As String
    Public Property Morada2 As String
    Public Property ECliente As Boolean
    Public Property Contacto As String
    Public Property CodigoPostal As String
    Public Property Telefone As String
    Public Property EFornecedor As Boolean
    Public Property Notas As String
    Public Property WEB As String
    Public Property Morada1 As String
    Public Property TelefoneContacto As String
    Public Property Localidade As String
    Public Property EmailContacto As String
    Public Property Pais As String
    Public Property Fax As String
    Public Property Email As String
    Public Property Mercado As String
    Public Property Servicos As String
    Public Property Tabelas As String
    Public Property NIF As String
    ''' <summary>
    ''' Numero is Decimal, unlike the String-typed codes such as NIF, so it holds only numeric
    ''' values.
    ''' </summary>
    Public Property Numero As Decimal
    Public Property ZonaNota1 As Boolean
    Public Property ZonaNota2 As Boolean
    Public Property ZonaCentro As Boolean
    Public Property ZonaOutros As Boolean
    Public Property Links As List(Of String)
End Class

Public Class Entidade
    Inherits clsBase
    ''' <summary>
    ''' Nothing means no identifier is set; read Value only after checking HasValue, because Value
    ''' throws InvalidOperationException when empty.
    ''' </summary>
    Public Property Entidade() As Nullable(Of Guid)
    Public Property Tipo() As TiposEntidade
    Public Property Codigo() As String
    Public Property Nome() As String
    Public Property NIF() As String
    Public Property SetorAtividade() As String
    Public Property Concorrencia() As String
    Public Property Notas() As String
    Public Property Filial() As String
    Public Property Comercial() As Nullable(Of Guid)
    ''' <summary>
    ''' Morada holds a single address next to the Moradas list, and nothing here keeps the two in
    ''' step, so callers must do that.
    ''' </summary>
    Public Property Morada As EntidadeMorada
    Public Property Moradas() As List(Of EntidadeMorada)
    Public Property AreasNegocio() As List(Of String)
    Public Property Reunioes() As List(Of Reuniao)
    Public Property Data() As Date
    Public Property PropostasApresentadas() As String
    Public Property MetodoEntrada() As String
    Public Property MetodoEntradaDescricao() As String
    Public Property Tabelas() As List(Of EntidadeAnexo)
    Public Property Servicos() As List(Of clsClienteServico)
    Public Property ContasExternas() As EntidadeContaExterna
    Public Property Operador() As String
    Public Property Site() As String
    Public Property Utilizadores() As List(Of clsUtilizadores)
    Public Property EnvioFaturaAutomaticaEmails() As String
    Public Property EnvioFaturaAutomaticaExcel() As Boolean
    Public Property EnvioFaturaPapel() As Boolean
    Public Property RecolhaFema() As Boolean
    Public Property GoExpressConta() As String
    Public Property CTTExpressoConta() As String
    Public Property NotasApoioCliente() As String
    Public Property CTTExpressoCentro() As String
    Public Property FichaDataBase() As DataBaseFicha
    ''' <summary>
    ''' LinksDataBase is a separate list from FichaDataBase.Links, and they share a reference only
    ''' if a caller assigns one to the other.
    ''' </summary>
    Public Property LinksDataBase() As List(Of String)
    Public Property RotaRecolha() As String
    Public Property RotaEntrega() As String
    Public Property DataEntrega() As Nullable(Of Date)
    Public Property DiasRecolha() As List(Of UtilizadorDiaRecolha)
    ''' <summary>
    ''' A nullable Boolean gives three states: True, False, or Nothing when unset.
    ''' </summary>
    Public Property Particular() As Nullable(Of Boolean)
    Public Property Situacao() As String
End Class

Public Class EntidadeLista
    Inherits Entidade
    Public Property Telefone() As String
    Public Property Telemovel() As String
    Public Property Email() As String
    Public Property FilialNome() As String
    Public Property CodigoPostal() As String
    Public Property Cidade() As String
End Class

Public Class EntidadeAnexo
    Inherits Anexo
    Public Property Entidade() As Nullable(Of Guid)
    ''' <summary>
    ''' Tipo here is a plain String, while Entidade.Tipo uses TiposEntidade, so the two cannot be
    ''' compared directly.
    ''' </summary>
    Public Property Tipo() As String
End Class

Public Class DiaReunioes
    Public Property Dia As DateTime
    Public Property Reunioes As Integer
End Class

Public Class EntidadeContaExterna
    Public Property Entidade() As Nullable(Of Guid)
    Public Property UPSConta() As String
    Public Property UPSUser() As String
    Public Property UPSPass() As String
    ''' <summary>
    ''' Short has no enumeration limiting it here, so any value from -32768 to 32767 is accepted.
    ''' </summary>
    Public Property UPSPagamentoPortes() As Short
    Public Property UPSPagamentoPortesConta() As String
    Public Property UPSPagamentoDespesasAlfandegarias() As Short
    Public Property UPSPagamentoDespesasAlfandegariasConta() As String
    Public Property EnvialiaAgencia() As String
    Public Property EnvialiaCodigoCliente() As String
End Class
