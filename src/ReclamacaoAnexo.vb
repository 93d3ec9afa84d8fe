''' <summary>
''' Complaint attachment. It adds a complaint link, a number and the operator to Anexo.
''' </summary>
Public Class ReclamacaoAnexo
    Inherits Anexo

    ''' <summary>
    ''' Holds the complaint Id as a Guid rather than the complaint object. Nothing means no
    ''' complaint is linked.
    ''' </summary>
    Private _Reclamacao As Nullable(Of Guid)
    ''' <summary>
    ''' Reclamação associada ao anexo
    ''' </summary>
    Public Property Reclamacao() As Nullable(Of Guid)
        Get
            Return Me._Reclamacao
        End Get
        Set(ByVal value As Nullable(Of Guid))
            Me._Reclamacao = value
        End Set
    End Property

    Private _Numero As String
    ''' <summary>
    ''' Número
    ''' </summary>
    Public Property Numero() As String
        Get
            Return Me._Numero
        End Get
        Set(ByVal value As String)
            Me._Numero = value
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

End Class
