''' <summary>
''' Wraps a single Metodo string in a plain property with no logic; it reads Nothing until set.
''' </summary>
Public Class MetodoEntrada
    Public Property Metodo() As String
        Get
            Return m_Metodo
        End Get
        Set(value As String)
            m_Metodo = value
        End Set
    End Property
    Private m_Metodo As String
End Class
