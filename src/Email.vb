''' <summary>
''' Message data holder: operator, subject, body text and reply-to address, plus To, CC and BCC
''' lists that stay Nothing until assigned, and an optional Data timestamp that can stay unset.
''' </summary>
Public Class Email


#Region "Properties"
    Public Property Operador() As String
    Public Property Assunto() As String
    Public Property Texto() As String
    Public Property ReplyTo() As String

    Public Property ToList() As List(Of String)

    Public Property CCList() As List(Of String)

    Public Property BCCList() As List(Of String)

    Public Property Data() As DateTime?
#End Region

#Region "Construtor"

#End Region

#Region "Buscar"

#End Region

#Region "Guardar"

#End Region

End Class
