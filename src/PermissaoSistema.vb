''' <summary>
''' Pairs an integer Permissao with its Descricao text. Both are plain properties, so the number is
''' not checked against any range and reads 0 when unset.
''' </summary>
Public Class PermissaoSistema
    Public Property Permissao() As Integer
        Get
            Return m_Permissao
        End Get
        Set(value As Integer)
            m_Permissao = value
        End Set
    End Property
    Private m_Permissao As Integer
    Public Property Descricao() As String
        Get
            Return m_Descricao
        End Get
        Set(value As String)
            m_Descricao = value
        End Set
    End Property
    Private m_Descricao As String
End Class
