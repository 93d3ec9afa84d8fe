' Groups a client's locators so they can be selected together, forming the top of a client,
' locator and box tree.
Namespace Logistica
Public Class clsClienteLocalizadores
    Private _Selecionado As Boolean

    ''' <summary>
    ''' Setting it pushes the value to every locator, and each locator's setter then marks all of
    ''' its boxes.
    ''' </summary>
    Public Property Selecionado As Boolean
        Set(value As Boolean)
            _Selecionado = value
            If Localizadores IsNot Nothing Then
                Localizadores.ForEach(Sub(caixa) caixa.Selecionado = value)
            End If
        End Set
        Get
            Return _Selecionado
        End Get
    End Property
    Public Property Cliente As String
    Public Property Nome As String
    ''' <summary>
    ''' Counts locators, not boxes.
    ''' </summary>
    Public ReadOnly Property Total As Integer
        Get
            Return Localizadores.Count
        End Get
    End Property

    Public Property Localizadores As New List(Of clsLocalizadorCaixas)
End Class
End Namespace
