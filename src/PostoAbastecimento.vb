''' <summary>
''' Pairs a Short Posto identifier with a Nome string, and both properties store and return their
''' values unchanged.
''' </summary>
Public Class PostoAbastecimento

    ''' <summary>
    ''' Short caps Posto at 32767, and it reads as 0 when unset.
    ''' </summary>
    Private _Posto As Short
    ''' <summary>
    ''' Identificador do posto
    ''' </summary>
    Public Property Posto() As Short
        Get
            Return Me._Posto
        End Get
        Set(ByVal value As Short)
            Me._Posto = value
        End Set
    End Property

    Private _Nome As String
    ''' <summary>
    ''' Nome do posto
    ''' </summary>
    Public Property Nome() As String
        Get
            Return Me._Nome
        End Get
        Set(ByVal value As String)
            Me._Nome = value
        End Set
    End Property

End Class
