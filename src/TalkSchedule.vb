''' <summary>
''' Holds one schedule entry: a Guid Id, name and type strings, an Agenda string, a Comando string,
''' an active flag, an optional last-execution time, an operator string and a DateTime. Agenda and
''' Comando are kept as raw strings, with no parsing or validation here.
''' </summary>
Public Class TalkSchedule
    Public Property Id() As Guid
        Get
            Return m_Id
        End Get
        Set(value As Guid)
            m_Id = value
        End Set
    End Property
    ''' <summary>
    ''' An unset Id is Guid.Empty. Nothing here generates a new Guid, so callers must assign one to
    ''' tell entries apart.
    ''' </summary>
    Private m_Id As Guid
    Public Property Nome() As String
        Get
            Return m_Nome
        End Get
        Set(value As String)
            m_Nome = value
        End Set
    End Property
    Private m_Nome As String
    Public Property Tipo() As String
        Get
            Return m_Tipo
        End Get
        Set(value As String)
            m_Tipo = value
        End Set
    End Property
    Private m_Tipo As String
    Public Property Agenda() As String
        Get
            Return m_Agenda
        End Get
        Set(value As String)
            m_Agenda = value
        End Set
    End Property
    Private m_Agenda As String
    Public Property Comando() As String
        Get
            Return m_Comando
        End Get
        Set(value As String)
            m_Comando = value
        End Set
    End Property
    Private m_Comando As String
    Public Property Ativo() As Boolean
        Get
            Return m_Ativo
        End Get
        Set(value As Boolean)
            m_Ativo = value
        End Set
    End Property
    ''' <summary>
    ''' Ativo defaults to False, so a freshly created entry reads as inactive until it is set.
    ''' </summary>
    Private m_Ativo As Boolean
    Public Property UltimaExecucao() As System.Nullable(Of DateTime)
        Get
            Return m_UltimaExecucao
        End Get
        Set(value As System.Nullable(Of DateTime))
            m_UltimaExecucao = value
        End Set
    End Property
    ''' <summary>
    ''' UltimaExecucao is Nullable, so Nothing can be told apart from any real DateTime. Data, by
    ''' contrast, always holds a value and reads DateTime.MinValue when unset.
    ''' </summary>
    Private m_UltimaExecucao As System.Nullable(Of DateTime)
    Public Property Operador() As String
        Get
            Return m_Operador
        End Get
        Set(value As String)
            m_Operador = value
        End Set
    End Property
    Private m_Operador As String
    Public Property Data() As DateTime
        Get
            Return m_Data
        End Get
        Set(value As DateTime)
            m_Data = value
        End Set
    End Property
    Private m_Data As DateTime
End Class
