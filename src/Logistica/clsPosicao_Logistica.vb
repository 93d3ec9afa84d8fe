' Names a logistics position and gives its description.
Namespace Logistica
Public Class clsPosicao_Logistica
    Public Property Posicao_Logistica As String
    Public Property Descricao As String
    ''' <summary>
    ''' Controls that show this object through ToString display the description.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Descricao
    End Function
End Class
End Namespace
