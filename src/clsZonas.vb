''' <summary>
''' Pairs a Zona string with its Descricao as plain properties that read Nothing until set, with no
''' validation.
''' </summary>
Public Class clsZonas
    Public Property Zona() As String
        Get
            Return m_Zona
        End Get
        Set(value As String)
            m_Zona = value
        End Set
    End Property
    Private m_Zona As String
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
