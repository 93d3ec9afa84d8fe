''' <summary>
''' One quote line: a count of identical volumes that share the same weight and dimensions.
''' </summary>
Public Class PedidoCotacaoVolume

    Private _Volumes As Short
    ''' <summary>
    ''' Número de volumes por peso/medida
    ''' </summary>
    Public Property Volumes() As Short
        Get
            Return Me._Volumes
        End Get
        Set(ByVal value As Short)
            Me._Volumes = value
        End Set
    End Property

    Private _Peso As Decimal
    ''' <summary>
    ''' Peso de cada volume
    ''' </summary>
    Public Property Peso() As Decimal
        Get
            Return Me._Peso
        End Get
        Set(ByVal value As Decimal)
            Me._Peso = value
        End Set
    End Property

    Private _PesoTotal As Decimal?
    ''' <summary>
    ''' Peso total de todos os volumes
    ''' </summary>
    Public Property PesoTotal() As Decimal
        Get
            ' The total given is kept while Peso is still its share; else derived from Peso. For
            ' example, 3 volumes of 2.5 give 7.5.
            If Me._PesoTotal.HasValue AndAlso (Me.Volumes = 0 OrElse Me.Peso = Math.Round(Me._PesoTotal.Value / Me.Volumes, 2)) Then Return Me._PesoTotal.Value
            Return Me.Peso * Me.Volumes
        End Get
        Set(ByVal value As Decimal)
            ' Peso is rounded to 2 places, so 10 over 3 volumes stores 3.33 while PesoTotal reads
            ' back 10. Midpoints round to even. With no volumes Peso is left as it is.
            Me._PesoTotal = value
            If Me.Volumes <> 0 Then Me.Peso = Math.Round(value / Me.Volumes, 2)
        End Set
    End Property

    Private _Comprimento As Decimal
    ''' <summary>
    ''' Comprimento de cada volume
    ''' </summary>
    Public Property Comprimento() As Decimal
        Get
            Return Me._Comprimento
        End Get
        Set(ByVal value As Decimal)
            Me._Comprimento = value
        End Set
    End Property

    Private _Largura As Decimal
    ''' <summary>
    ''' Largura de cada volume
    ''' </summary>
    Public Property Largura() As Decimal
        Get
            Return Me._Largura
        End Get
        Set(ByVal value As Decimal)
            Me._Largura = value
        End Set
    End Property

    Private _Altura As Decimal
    ''' <summary>
    ''' Altura de cada volume
    ''' </summary>
    Public Property Altura() As Decimal
        Get
            Return Me._Altura
        End Get
        Set(ByVal value As Decimal)
            Me._Altura = value
        End Set
    End Property

End Class
