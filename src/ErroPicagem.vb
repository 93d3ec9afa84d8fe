''' <summary>
''' Holds an Erro text with its BarCode as two unchecked strings. It has the same shape as
''' EntradaCaixaErro but shares no type with it.
''' </summary>
Public Class ErroPicagem

    Private _Erro As String
    Public Property Erro() As String
        Get
            Return _Erro
        End Get
        Set(ByVal value As String)
            _Erro = value
        End Set
    End Property

    Private _BarCode As String
    Public Property BarCode() As String
        Get
            Return _BarCode
        End Get
        Set(ByVal value As String)
            _BarCode = value
        End Set
    End Property

End Class
