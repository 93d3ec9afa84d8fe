''' <summary>
''' Bundles three search criteria with no logic of its own: a day, an optional integer Estado and a
''' Tipo string.
''' </summary>
Public Class PesquisaTransTalkPendentes
    Public Property Dia() As Date
        Get
            Return m_Dia
        End Get
        Set(value As Date)
            m_Dia = value
        End Set
    End Property
    Private m_Dia As Date
    Public Property Estado() As System.Nullable(Of Integer)
        Get
            Return m_Estado
        End Get
        Set(value As System.Nullable(Of Integer))
            m_Estado = value
        End Set
    End Property
    ''' <summary>
    ''' Estado is Nullable, so a caller can leave it as Nothing, which stays distinct from a stored
    ''' 0.
    ''' </summary>
    Private m_Estado As System.Nullable(Of Integer)
    Public Property Tipo() As String
        Get
            Return m_Tipo
        End Get
        Set(value As String)
            m_Tipo = value
        End Set
    End Property
    Private m_Tipo As String
End Class
