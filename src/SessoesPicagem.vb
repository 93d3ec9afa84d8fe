''' <summary>
''' Data classes for a session and its contents. SessaoPicagem holds the session's errors and
''' waybills. Each SessaoPicagemCartaPorte holds the boxes recorded for it, and Picados reports how
''' many there are. Both container classes create their lists in the constructor, so new instances
''' start with empty lists rather than Nothing.
''' </summary>
Public Class SessaoPicagem
    Public Sub New()
        ' Created here so callers can Add at once; the public setters can still replace either
        ' list with Nothing.
        Erros = New List(Of SessaoPicagemErro)
        CartasPorte = New List(Of SessaoPicagemCartaPorte)
    End Sub

    Public Property Sessao As String
    Public Property Operador As String
    Public Property Empresa As String
    Public Property EmpresaNome As String
    Public Property Data As Date
    Public Property DataImpressao As Date?
    Public Property Erros As List(Of SessaoPicagemErro)
    Public Property CartasPorte As List(Of SessaoPicagemCartaPorte)
    Public Property Filial As String
End Class
Public Class SessaoPicagemErro
    Public Property Sessao As String
    Public Property Tipo As String
    Public Property Erro As String
End Class
Public Class SessaoPicagemCaixa
    Public Property Sessao As String
    Public Property Serie As String
    Public Property Carta_Porte As Integer
    Public Property Pacote As Short
    Public Property Data As DateTime
End Class
Public Class SessaoPicagemCartaPorte
    Public Sub New()
        Caixas = New List(Of SessaoPicagemCaixa)
    End Sub

    Public Property Sessao As String
    Public Property CartaPorte As String
    Public Property Serie As String
    Public Property Carta_Porte As Integer
    Public Property Data As DateTime
    Public Property Cliente As String
    Public Property Destinatario As String
    Public Property Destino As String

    Public Property Caixas As List(Of SessaoPicagemCaixa)

    ''' <summary>
    ''' Derived from Caixas rather than stored: three boxes give 3, and a Caixas set to Nothing
    ''' gives 0 instead of failing.
    ''' </summary>
    Public ReadOnly Property Picados As Integer
        Get
            If Caixas Is Nothing = False Then
                Return Caixas.Count
            End If
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Stored independently of Picados; nothing here keeps the two counts in step.
    ''' </summary>
    Public Property TotalVolumes As Short
    Public Property Servico As String
    Public Property CartaPorteExt As String
    Public Property Peso As Decimal
    Public Property MoradaDestinatario As String
    Public Property PaisDestinatario As String
    Public Property Observacoes As String
    Public Property ContraReembolso As Decimal
    Public Property ServicoExterno As String
End Class
