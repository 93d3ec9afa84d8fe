''' <summary>
''' Holds one combination of Pais, Codigo_Postal and Localidade as three strings, each stored as
''' given with no format check, so a postal code keeps whatever spacing or separators the caller
''' supplied.
''' </summary>
Public Class clsCodigos_Postais
    Private _Pais As String
    Property Pais As String
        Get
            Return _Pais
        End Get
        Set(ByVal value As String)
            _Pais = value
        End Set
    End Property

    Private _Codigo_Postal As String
    Property Codigo_Postal As String
        Get
            Return _Codigo_Postal
        End Get
        Set(ByVal value As String)
            _Codigo_Postal = value
        End Set
    End Property

    Private _Localidade As String
    Property Localidade As String
        Get
            Return _Localidade
        End Get
        Set(ByVal value As String)
            _Localidade = value
        End Set
    End Property
End Class
