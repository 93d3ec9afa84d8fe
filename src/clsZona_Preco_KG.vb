''' <summary>
''' Holds two Decimal prices, Preco_E and Preco_R, for a combination of Servico, Zona, Cliente and
''' Pacote strings. It has the same fields as clsZonas_Precos except that it has no Peso.
''' </summary>
Public Class clsZona_Preco_KG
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
    Public Property Preco_E() As Decimal
        Get
            Return m_Preco_E
        End Get
        Set(value As Decimal)
            m_Preco_E = value
        End Set
    End Property
    ''' <summary>
    ''' Preco_E and Preco_R are independent Decimals that default to 0. Nothing here relates one to
    ''' the other or rejects negative values.
    ''' </summary>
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
    ''' Preco_R is stored as given, with no link to Preco_E.
    ''' </summary>
    Private m_Preco_R As Decimal
End Class
