''' <summary>
''' Plain record of an integer Id, a Matricula string, a Tipo string, an integer Kms, a date and a
''' Decimal Valor. Each value is stored as given, with no checks between them.
''' </summary>
Public Class ManutencaoViatura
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
    Public Property Tipo() As String
        Get
            Return m_Tipo
        End Get
        Set(value As String)
            m_Tipo = value
        End Set
    End Property
    Private m_Tipo As String
    Public Property Kms() As Integer
        Get
            Return m_Kms
        End Get
        Set(value As Integer)
            m_Kms = value
        End Set
    End Property
    ''' <summary>
    ''' Kms is an Integer, so it holds only whole numbers and reads 0 when unset.
    ''' </summary>
    Private m_Kms As Integer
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
    ''' Decimal keeps base-10 values such as 12.35 exact, unlike Double, and reads 0 when unset.
    ''' </summary>
    Private m_Valor As Decimal
End Class
