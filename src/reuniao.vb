''' <summary>
''' Holds one meeting record on top of clsBase, and shows it as its time and entity name.
''' </summary>
Public Class Reuniao
    Inherits clsBase

    Public Property Reuniao As Guid?
    Public Property Entidade As Guid?
    Public Property Data As DateTime
    Public Property DataReuniao As DateTime
    Public Property Duracao As Int16
    Public Property Tipo As String
    Public Property Metodo As String
    Public Property Comercial As Guid?
    Public Property Notas As String
    Public Property EntidadeNome As String
    Public Property Operador As String

    Public Overrides Function ToString() As String
        ' Hour and minute in 24-hour form, then the name: 14:05 with "Loja" gives "14:05 - Loja",
        ' and a Nothing name leaves the text after the dash empty.
        Return $"{DataReuniao.ToString("HH:mm")} - {EntidadeNome}"
    End Function
End Class
