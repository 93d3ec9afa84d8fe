''' <summary>
''' Pairs a Zona string with a Cliente string as plain properties. Nothing here prevents duplicate
''' pairs or unset values.
''' </summary>
Public Class clsZona_Clientes
    Public Property Zona() As String
        Get
            Return m_Zona
        End Get
        Set(value As String)
            m_Zona = value
        End Set
    End Property
    Private m_Zona As String
    Public Property Cliente() As String
        Get
            Return m_Cliente
        End Get
        Set(value As String)
            m_Cliente = value
        End Set
    End Property
    Private m_Cliente As String
End Class
