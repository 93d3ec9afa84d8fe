''' <summary>
''' Holds a versioned entry with a title, date, description, acceptance text and two Boolean flags
''' that default to False.
''' </summary>
Public Class TermoEAlerta
    Public Property Versao As String
    Public Property Titulo As String
    Public Property Data As Date
    Public Property Descricao As String
    Public Property Ativo As Boolean
    Public Property ForcaAceitacao As Boolean
    Public Property TextoAceitacao As String
End Class
