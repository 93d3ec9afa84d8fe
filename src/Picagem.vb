''' <summary>
''' One warehouse scan of a parcel or pallet. It records who scanned it, when, and the state,
''' location and session it moves to.
''' </summary>
Public Class Picagem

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

    ''' <summary>
    ''' State and location are free strings. Nothing here checks them against known values.
    ''' </summary>
    Private _Estado As String
    ''' <summary>
    ''' Estado para o qual muda a encomenda/palete
    ''' </summary>
    Public Property Estado() As String
        Get
            Return Me._Estado
        End Get
        Set(ByVal value As String)
            Me._Estado = value
        End Set
    End Property

    ''' <summary>
    ''' Not nullable, so an unset scan time reads as DateTime.MinValue rather than Nothing.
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

    Private _Localizacao As String
    ''' <summary>
    ''' ID da localização para a qual a encomenda/palete passa
    ''' </summary>
    Public Property Localizacao() As String
        Get
            Return Me._Localizacao
        End Get
        Set(ByVal value As String)
            Me._Localizacao = value
        End Set
    End Property

    Private _SessaoPicagem As String
    ''' <summary>
    ''' Sessão de picagem em que está a encomenda/palete
    ''' </summary>
    Public Property SessaoPicagem() As String
        Get
            Return Me._SessaoPicagem
        End Get
        Set(ByVal value As String)
            Me._SessaoPicagem = value
        End Set
    End Property

    Private _Observacoes As String
    ''' <summary>
    ''' Observações que o operador colocar
    ''' </summary>
    Public Property Observacoes() As String
        Get
            Return Me._Observacoes
        End Get
        Set(ByVal value As String)
            Me._Observacoes = value
        End Set
    End Property

End Class
