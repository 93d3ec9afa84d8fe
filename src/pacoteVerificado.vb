''' <summary>
''' Status row for one Pacote in CartaPortePorVerificar.Pacotes, with flags, Estafeta and Data.
''' </summary>
Public Class PacoteVerificado
    Public Property Pacote As Short
    Public Property Verificado As Boolean
    Public Property Recolhido As Boolean
    Public Property Estafeta As String
    Public Property Data As DateTime

End Class
