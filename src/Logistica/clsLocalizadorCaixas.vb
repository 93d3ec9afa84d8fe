' Groups the boxes under one locator so they can be selected together.
Namespace Logistica
Public Class clsLocalizadorCaixas
    Private _Selecionado As Boolean

    ''' <summary>
    ''' Setting it copies the value to each box's Selecionada. Reading returns only the stored flag,
    ''' even after single boxes have been changed.
    ''' </summary>
    Public Property Selecionado As Boolean
        Set(value As Boolean)
            _Selecionado = value
            If Caixas IsNot Nothing Then
                Caixas.ForEach(Sub(caixa) caixa.Selecionada = value)
            End If
        End Set
        Get
            Return _Selecionado
        End Get
    End Property
    Public Property Localizador As String
    Public Property Caixas As New List(Of clsCaixa)
    Public ReadOnly Property Total As Integer
        Get
            Return Caixas.Count
        End Get
    End Property

End Class
End Namespace
