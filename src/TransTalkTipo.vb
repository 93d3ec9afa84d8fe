''' <summary>
''' Pairs a Tipo string with its Descricao. Both are plain properties that read Nothing until set
''' and carry no validation.
''' </summary>
Public Class TransTalkTipo
    Public Property Tipo() As String
        Get
            Return m_Tipo
        End Get
        Set(value As String)
            m_Tipo = value
        End Set
    End Property
    Private m_Tipo As String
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
