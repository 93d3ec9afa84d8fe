''' <summary>
''' Holds six independent values: a file string, a FormatoEtiqueta, orientation and preview flags, a
''' name and a copy count. All are plain get/set properties with no validation and no logic linking
''' them.
''' </summary>
Public Class EtiquetaPDFReturn
    Public Property File() As String
        Get
            Return m_File
        End Get
        Set(value As String)
            m_File = value
        End Set
    End Property
    Private m_File As String
    Public Property Format() As FormatoEtiqueta
        Get
            Return m_Format
        End Get
        Set(value As FormatoEtiqueta)
            m_Format = value
        End Set
    End Property
    Private m_Format As FormatoEtiqueta
    Public Property Landscape() As Boolean
        Get
            Return m_Landscape
        End Get
        Set(value As Boolean)
            m_Landscape = value
        End Set
    End Property
    Private m_Landscape As Boolean
    Public Property Preview() As Boolean
        Get
            Return m_Preview
        End Get
        Set(value As Boolean)
            m_Preview = value
        End Set
    End Property
    ''' <summary>
    ''' Preview starts as False explicitly. Every other field keeps its type default, so Copias
    ''' reads 0 and the strings read Nothing until assigned.
    ''' </summary>
    Private m_Preview As Boolean = False
    Public Property Nome() As String
        Get
            Return m_Nome
        End Get
        Set(value As String)
            m_Nome = value
        End Set
    End Property
    Private m_Nome As String
    Public Property Copias() As Integer
        Get
            Return m_Copias
        End Get
        Set(value As Integer)
            m_Copias = value
        End Set
    End Property
    ''' <summary>
    ''' Copias is not range-checked, so a zero or negative count is stored as given.
    ''' </summary>
    Private m_Copias As Integer
End Class
