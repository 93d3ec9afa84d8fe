''' <summary>
''' Records an integer Id, a Matricula string, a date, a Decimal Valor and a Pais string, with plain
''' properties and no checks between them.
''' </summary>
Public Class ValorPortagem
    Public Property Id() As Integer
        Get
            Return m_Id
        End Get
        Set(value As Integer)
            m_Id = value
        End Set
    End Property
    Private m_Id As Integer
    Public Property Matricula() As String
        Get
            Return m_Matricula
        End Get
        Set(value As String)
            m_Matricula = value
        End Set
    End Property
    Private m_Matricula As String
    Public Property Data() As Date
        Get
            Return m_Data
        End Get
        Set(value As Date)
            m_Data = value
        End Set
    End Property
    Private m_Data As Date
    Public Property Valor() As Decimal
        Get
            Return m_Valor
        End Get
        Set(value As Decimal)
            m_Valor = value
        End Set
    End Property
    ''' <summary>
    ''' Valor is stored exactly as given, and nothing here ties it to Pais, which is a separate free
    ''' string.
    ''' </summary>
    Private m_Valor As Decimal
    Public Property Pais() As String
        Get
            Return m_Pais
        End Get
        Set(value As String)
            m_Pais = value
        End Set
    End Property
    ''' <summary>
    ''' Pais reads Nothing until assigned.
    ''' </summary>
    Private m_Pais As String
End Class
