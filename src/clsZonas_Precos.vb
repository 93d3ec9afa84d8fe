''' <summary>
''' Holds a Decimal Peso and two Decimal prices, Preco_E and Preco_R, for a combination of Servico,
''' Zona, Cliente and Pacote strings. Apart from Peso, it mirrors clsZona_Preco_KG field for field.
''' </summary>
Public Class clsZonas_Precos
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
    Public Property Cliente() As String
        Get
            Return m_Cliente
        End Get
        Set(value As String)
            m_Cliente = value
        End Set
    End Property
    Private m_Cliente As String
    Public Property Pacote() As String
        Get
            Return m_Pacote
        End Get
        Set(value As String)
            m_Pacote = value
        End Set
    End Property
    Private m_Pacote As String
    Public Property Peso() As Decimal
        Get
            Return m_Peso
        End Get
        Set(value As Decimal)
            m_Peso = value
        End Set
    End Property
    ''' <summary>
    ''' Peso is Decimal, so values such as 0.5 are held exactly. It defaults to 0, and no ordering
    ''' or range is enforced across instances.
    ''' </summary>
    Private m_Peso As Decimal
    Public Property Preco_E() As Decimal
        Get
            Return m_Preco_E
        End Get
        Set(value As Decimal)
            m_Preco_E = value
        End Set
    End Property
    Private m_Preco_E As Decimal
    Public Property Preco_R() As Decimal
        Get
            Return m_Preco_R
        End Get
        Set(value As Decimal)
            m_Preco_R = value
        End Set
    End Property
    ''' <summary>
    ''' Both prices are stored as given, and each defaults to 0 when unset.
    ''' </summary>
    Private m_Preco_R As Decimal
End Class
