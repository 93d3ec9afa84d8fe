''' <summary>
''' A rejected scan keeps only the barcode, the operator and the time. Unlike Picagem, it has no
''' state, location or session.
''' </summary>
Public Class PicagemInvalida

    Private _Barcode As String
    ''' <summary>
    ''' Barcode da encomenda/palete
    ''' </summary>
    Public Property Barcode() As String
        Get
            Return Me._Barcode
        End Get
        Set(ByVal value As String)
            Me._Barcode = value
        End Set
    End Property

    Private _Operador As String
    ''' <summary>
    ''' ID do operador de armazém
    ''' </summary>
    Public Property Operador() As String
        Get
            Return Me._Operador
        End Get
        Set(ByVal value As String)
            Me._Operador = value
        End Set
    End Property

    ''' <summary>
    ''' Not nullable, so an unset time reads as DateTime.MinValue.
    ''' </summary>
    Private _Data As DateTime
    ''' <summary>
    ''' Data de quando foi feita a picagem
    ''' </summary>
    Public Property Data() As DateTime
        Get
            Return Me._Data
        End Get
        Set(ByVal value As DateTime)
            Me._Data = value
        End Set
    End Property

End Class
