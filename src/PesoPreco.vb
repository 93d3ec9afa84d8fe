''' <summary>
''' Pairs a Peso with a Valor, both Decimal, and each property stores and returns its value
''' unchanged; neither is checked for sign or range.
''' </summary>
Public Class PesoPreco

    Private _Peso As Decimal
    ''' <summary>
    ''' Peso
    ''' </summary>
    Public Property Peso() As Decimal
        Get
            Return Me._Peso
        End Get
        Set(ByVal value As Decimal)
            Me._Peso = value
        End Set
    End Property

    Private _Valor As Decimal
    ''' <summary>
    ''' Preço
    ''' </summary>
    Public Property Valor() As Decimal
        Get
            Return Me._Valor
        End Get
        Set(ByVal value As Decimal)
            Me._Valor = value
        End Set
    End Property

End Class
