''' <summary>
''' Holds one entry made up of Carta_Porte, Pacote, the Etiqueta text, Carta_Porte_Ext and a Tipo of
''' type EtiquetaInformacao, each stored in its own field without checks.
''' </summary>
Public Class clsEtiqueta
    ''' <summary>
    ''' Here Carta_Porte is a Guid that starts as Guid.Empty, not the Integer used by the other
    ''' classes, so their Carta_Porte values cannot be assigned to it directly.
    ''' </summary>
    Private _Carta_Porte As Guid
    Property Carta_Porte As Guid
        Get
            Return _Carta_Porte
        End Get
        Set(ByVal value As Guid)
            _Carta_Porte = value
        End Set
    End Property

    Private _Pacote As Short
    Property Pacote As Short
        Get
            Return _Pacote
        End Get
        Set(ByVal value As Short)
            _Pacote = value
        End Set
    End Property

    Private _Etiqueta As String
    Property Etiqueta As String
        Get
            Return _Etiqueta
        End Get
        Set(ByVal value As String)
            _Etiqueta = value
        End Set
    End Property

    Private _Carta_Porte_Ext As String
    Property Carta_Porte_Ext As String
        Get
            Return _Carta_Porte_Ext
        End Get
        Set(ByVal value As String)
            _Carta_Porte_Ext = value
        End Set
    End Property

    Private _Tipo As EtiquetaInformacao
    Property Tipo As EtiquetaInformacao
        Get
            Return _Tipo
        End Get
        Set(ByVal value As EtiquetaInformacao)
            _Tipo = value
        End Set
    End Property

End Class
