''' <summary>
''' Links a Servico, a Zona, a Pais and a Cliente, all plain strings. With no key or checks here,
''' the same Pais may appear under several Zona or Servico values, and any field may be left as
''' Nothing.
''' </summary>
Public Class clsZonas_Paises
    Public Property Servico() As String
        Get
            Return m_Servico
        End Get
        Set(value As String)
            m_Servico = value
        End Set
    End Property
    Private m_Servico As String
    Public Property Zona() As String
        Get
            Return m_Zona
        End Get
        Set(value As String)
            m_Zona = value
        End Set
    End Property
    Private m_Zona As String
    Public Property Pais() As String
        Get
            Return m_Pais
        End Get
        Set(value As String)
            m_Pais = value
        End Set
    End Property
    Private m_Pais As String
    Public Property Cliente() As String
        Get
            Return m_Cliente
        End Get
        Set(value As String)
            m_Cliente = value
        End Set
    End Property
    ''' <summary>
    ''' Cliente is just another string field and reads Nothing until set.
    ''' </summary>
    Private m_Cliente As String
End Class
