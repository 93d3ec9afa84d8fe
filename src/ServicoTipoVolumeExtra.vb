''' <summary>
''' Extends clsBase with six plain properties: a Servico, a TipoVolume with its name, a
''' TipoVolumeBase with its name, and a Decimal Valor. Each code and its name are stored separately,
''' so nothing here keeps a name in step with its code, and whoever fills the object must set both.
''' </summary>
Public Class ServicoTipoVolumeExtra
    Inherits clsBase
    Public Property Servico() As String
        Get
            Return m_Servico
        End Get
        Set(value As String)
            m_Servico = value
        End Set
    End Property
    Private m_Servico As String
    Public Property TipoVolume() As String
        Get
            Return m_TipoVolume
        End Get
        Set(value As String)
            m_TipoVolume = value
        End Set
    End Property
    Private m_TipoVolume As String
    Public Property TipoVolumeNome() As String
        Get
            Return m_TipoVolumeNome
        End Get
        Set(value As String)
            m_TipoVolumeNome = value
        End Set
    End Property
    Private m_TipoVolumeNome As String
    Public Property TipoVolumeBase() As String
        Get
            Return m_TipoVolumeBase
        End Get
        Set(value As String)
            m_TipoVolumeBase = value
        End Set
    End Property
    ''' <summary>
    ''' TipoVolumeBase does not depend on TipoVolume, so the two may be equal, and either may be
    ''' Nothing.
    ''' </summary>
    Private m_TipoVolumeBase As String
    Public Property TipoVolumeBaseNome() As String
        Get
            Return m_TipoVolumeBaseNome
        End Get
        Set(value As String)
            m_TipoVolumeBaseNome = value
        End Set
    End Property
    Private m_TipoVolumeBaseNome As String
    Public Property Valor() As Decimal
        Get
            Return m_Valor
        End Get
        Set(value As Decimal)
            m_Valor = value
        End Set
    End Property
    ''' <summary>
    ''' Valor is stored as given and defaults to 0.
    ''' </summary>
    Private m_Valor As Decimal
End Class
