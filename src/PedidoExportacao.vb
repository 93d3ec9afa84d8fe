''' <summary>
''' Export request with its waybills. The key is a Long, and Nome supplies the file name.
''' </summary>
Public Class PedidoExportacao

    Public Sub New()
        ' The list starts empty so waybills can be added at once. The CartasPorte setter still
        ' accepts Nothing.
        Me.CartasPorte = New List(Of clsCartas_Porte)
    End Sub

    Private _Nome As String
    ''' <summary>
    ''' Nome usado para nomear o ficheiro
    ''' </summary>
    Public Property Nome() As String
        Get
            Return Me._Nome
        End Get
        Set(ByVal value As String)
            ' Null and empty values are stored unchanged.
            If Not String.IsNullOrEmpty(value) Then
                ' Only forward and back slashes become underscores, so "A/B\C" is stored as
                ' "A_B_C". Other characters are kept as given.
                value = value.Replace("\", "_").Replace("/", "_") ' Remove slashes
            End If
            Me._Nome = value
        End Set
    End Property

    Private _PedidoExportacao As Long
    ''' <summary>
    ''' ID interno do pedido de importação (Chave primária da tabela SQL)
    ''' </summary>
    Public Property PedidoExportacao() As Long
        Get
            Return Me._PedidoExportacao
        End Get
        Set(ByVal value As Long)
            Me._PedidoExportacao = value
        End Set
    End Property

    Private _Modelo As String
    ''' <summary>
    ''' ID do modelo de exportação a usar
    ''' </summary>
    Public Property Modelo() As String
        Get
            Return Me._Modelo
        End Get
        Set(ByVal value As String)
            Me._Modelo = value
        End Set
    End Property

    Private _Operador As String
    ''' <summary>
    ''' ID do operador que corresponde ao domínio de windows
    ''' </summary>
    Public Property Operador() As String
        Get
            Return Me._Operador
        End Get
        Set(ByVal value As String)
            Me._Operador = value
        End Set
    End Property

    Private _Empresa As String
    ''' <summary>
    ''' ID da empresa onde corre o pedido de exportação
    ''' </summary>
    Public Property Empresa() As String
        Get
            Return Me._Empresa
        End Get
        Set(ByVal value As String)
            Me._Empresa = value
        End Set
    End Property

    Private _Data As Nullable(Of DateTime)
    ''' <summary>
    ''' Data de criação do pedido
    ''' </summary>
    Public Property Data() As Nullable(Of DateTime)
        Get
            Return Me._Data
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me._Data = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing means no export date is recorded for this request.
    ''' </summary>
    Private _DataExportacao As Nullable(Of DateTime)
    ''' <summary>
    ''' Data em que o pedido foi exportado pela última vez
    ''' </summary>
    Public Property DataExportacao() As Nullable(Of DateTime)
        Get
            Return Me._DataExportacao
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me._DataExportacao = value
        End Set
    End Property

    Private _CartasPorte As List(Of clsCartas_Porte)
    ''' <summary>
    ''' Cartas de porte associadas ao pedido
    ''' </summary>
    Public Property CartasPorte() As List(Of clsCartas_Porte)
        Get
            Return Me._CartasPorte
        End Get
        Set(ByVal value As List(Of clsCartas_Porte))
            Me._CartasPorte = value
        End Set
    End Property

    Private _ErrosExportacao As String
    ''' <summary>
    ''' Erros encontrados na última exportação
    ''' </summary>
    Public Property ErrosExportacao() As String
        Get
            Return Me._ErrosExportacao
        End Get
        Set(ByVal value As String)
            Me._ErrosExportacao = value
        End Set
    End Property

End Class
