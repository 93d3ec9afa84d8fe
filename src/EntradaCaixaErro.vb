''' <summary>
''' Pairs a CodigoBarras string with an Erro message. Both are plain stored strings that stay
''' Nothing until set, and the barcode text is not validated.
''' </summary>
Public Class EntradaCaixaErro

    Private _CodigoBarras As String
    Public Property CodigoBarras() As String
        Get
            Return _CodigoBarras
        End Get
        Set(ByVal value As String)
            _CodigoBarras = value
        End Set
    End Property

    Private _Erro As String
    Public Property Erro() As String
        Get
            Return _Erro
        End Get
        Set(ByVal value As String)
            _Erro = value
        End Set
    End Property

End Class
