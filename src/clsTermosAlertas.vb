''' <summary>
''' Holds a versioned entry whose Ativo is a String rather than a Boolean, plus the Cliente and
''' DataAceitacao of an acceptance.
''' </summary>
Public Class clsTermosAlertas
    Public Property Versao As String
    Public Property Titulo As String
    Public Property DataLancamento As Date
    Public Property Descricao As String
    Public Property Ativo As String
    Public Property textoAceitacao As String
    Public Property Cliente As String
    Public Property DataAceitacao As Date
End Class
