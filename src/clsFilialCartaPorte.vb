''' <summary>
''' Pairs a CartaPorte with a Filial, and the two-argument constructor sets both. ToString returns
''' only Filial, or Nothing when it is unset.
''' </summary>
Public Class clsFilialCartaPorte
    Public Property CartaPorte As String
    Public Property Filial As String

    Sub New()
    End Sub

    Sub New(ByVal umaCartaPorte As String, ByVal filial As String)
        Me.CartaPorte = umaCartaPorte
        Me.Filial = filial
    End Sub

    Public Overrides Function ToString() As String
        Return Me.Filial
    End Function
End Class
