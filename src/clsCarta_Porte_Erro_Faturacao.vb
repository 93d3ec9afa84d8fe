''' <summary>
''' Holds one record of Carta_Porte and Serie together with Utilizador, Cliente, Nome, Servico, the
''' recipient's name and city, Seguimento_Observacoes and Data. Each property reads and writes its
''' own private field with no checks, conversions or relations between fields. Callers may therefore
''' set the properties in any order and may leave any string as Nothing.
''' </summary>
Public Class clsCarta_Porte_Erro_Faturacao
    ''' <summary>
    ''' Carta_Porte is an Integer and, like Serie, carries no key logic here; this class does not
    ''' check that the pair is present or unique.
    ''' </summary>
    Private _Carta_Porte As Integer
    Property Carta_Porte As Integer
        Get
            Return _Carta_Porte
        End Get
        Set(ByVal value As Integer)
            _Carta_Porte = value
        End Set
    End Property

    Private _Serie As String
    Property Serie As String
        Get
            Return _Serie
        End Get
        Set(ByVal value As String)
            _Serie = value
        End Set
    End Property

    Private _Utilizador As String
    Property Utilizador As String
        Get
            Return _Utilizador
        End Get
        Set(ByVal value As String)
            _Utilizador = value
        End Set
    End Property

    Private _Cliente As String
    Property Cliente As String
        Get
            Return _Cliente
        End Get
        Set(ByVal value As String)
            _Cliente = value
        End Set
    End Property

    Private _Nome As String
    Property Nome As String
        Get
            Return _Nome
        End Get
        Set(ByVal value As String)
            _Nome = value
        End Set
    End Property

    Private _Servico As String
    Property Servico As String
        Get
            Return _Servico
        End Get
        Set(ByVal value As String)
            _Servico = value
        End Set
    End Property

    Private _NomeDestinatario As String
    Property NomeDestinatario As String
        Get
            Return _NomeDestinatario
        End Get
        Set(ByVal value As String)
            _NomeDestinatario = value
        End Set
    End Property

    Private _CidadeDestinatario As String
    Property CidadeDestinatario As String
        Get
            Return _CidadeDestinatario
        End Get
        Set(ByVal value As String)
            _CidadeDestinatario = value
        End Set
    End Property

    Private _Seguimento_Observacoes As String
    Property Seguimento_Observacoes As String
        Get
            Return _Seguimento_Observacoes
        End Get
        Set(ByVal value As String)
            _Seguimento_Observacoes = value
        End Set
    End Property

    ''' <summary>
    ''' Data defaults to Date's zero value until assigned, and unlike clsCarta_Porte_CODs this class
    ''' has no text property that turns that default into an empty string.
    ''' </summary>
    Private _Data As Date
    Property Data As Date
        Get
            Return _Data
        End Get
        Set(ByVal value As Date)
            _Data = value
        End Set
    End Property

End Class
