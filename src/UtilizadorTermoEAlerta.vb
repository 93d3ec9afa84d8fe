''' <summary>
''' Holds one entry of nine values: code, name, version and title strings, a date, a description, a
''' flag forcing acceptance, acceptance text and an acceptance date. Everything is a plain property,
''' so nothing ties ForcaAceitacao to whether DataAceitacao or TextoAceitacao are filled.
''' </summary>
Public Class UtilizadorTermoEAlerta
    Public Property Codigo() As String
        Get
            Return m_Codigo
        End Get
        Set(value As String)
            m_Codigo = value
        End Set
    End Property
    Private m_Codigo As String
    Public Property Nome() As String
        Get
            Return m_Nome
        End Get
        Set(value As String)
            m_Nome = value
        End Set
    End Property
    Private m_Nome As String
    Public Property Versao() As String
        Get
            Return m_Versao
        End Get
        Set(value As String)
            m_Versao = value
        End Set
    End Property
    ''' <summary>
    ''' Versao is a string, so it carries no numeric ordering of its own.
    ''' </summary>
    Private m_Versao As String
    Public Property Titulo() As String
        Get
            Return m_Titulo
        End Get
        Set(value As String)
            m_Titulo = value
        End Set
    End Property
    Private m_Titulo As String
    Public Property Data() As Date
        Get
            Return m_Data
        End Get
        Set(value As Date)
            m_Data = value
        End Set
    End Property
    Private m_Data As Date
    Public Property Descricao() As String
        Get
            Return m_Descricao
        End Get
        Set(value As String)
            m_Descricao = value
        End Set
    End Property
    Private m_Descricao As String
    Public Property ForcaAceitacao() As Boolean
        Get
            Return m_ForcaAceitacao
        End Get
        Set(value As Boolean)
            m_ForcaAceitacao = value
        End Set
    End Property
    ''' <summary>
    ''' ForcaAceitacao defaults to False when unset.
    ''' </summary>
    Private m_ForcaAceitacao As Boolean
    Public Property TextoAceitacao() As String
        Get
            Return m_TextoAceitacao
        End Get
        Set(value As String)
            m_TextoAceitacao = value
        End Set
    End Property
    Private m_TextoAceitacao As String
    Public Property DataAceitacao() As Date
        Get
            Return m_DataAceitacao
        End Get
        Set(value As Date)
            m_DataAceitacao = value
        End Set
    End Property
    ''' <summary>
    ''' DataAceitacao is a non-nullable Date, so an entry with no acceptance stored reads the Date
    ''' default. That default equals Nothing in a VB comparison, the same test clsCarta_Porte_DACs
    ''' uses for its dates.
    ''' </summary>
    Private m_DataAceitacao As Date
End Class
