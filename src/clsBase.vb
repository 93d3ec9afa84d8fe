Public Class clsBase


#Region "CAMPOS"

    ''' <summary>
    ''' Defaults to False, so an instance counts as not new until Novo is set.
    ''' </summary>
    Private _Novo As Boolean

#End Region
#Region "PROPRIEDADES"
    ''' <summary>
    ''' Flag que identifica se o utilizador é novo ou não
    ''' </summary>
    Public Property Novo() As Boolean
        Get
            Return Me._Novo
        End Get
        Set(ByVal Value As Boolean)
            Me._Novo = Value
        End Set
    End Property


#End Region

End Class
