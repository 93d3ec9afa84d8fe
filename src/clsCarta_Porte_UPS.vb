''' <summary>
''' Extends clsCartas_Porte with a single string property, Servico_UPS, which is stored as given
''' with no validation.
''' </summary>
Public Class clsCarta_Porte_UPS
    Inherits clsCartas_Porte
    Private _Servico_UPS As String
    Property Servico_UPS As String
        Get
            Return _Servico_UPS
        End Get
        Set(ByVal value As String)
            _Servico_UPS = value
        End Set
    End Property
End Class
