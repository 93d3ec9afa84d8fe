''' <summary>
''' The three flags are set independently; nothing here stops Envio and Erro both being True.
''' </summary>
Public Class clsEmailQuantumView

#Region "PROPRIEDADES"

    ''' <summary>
    ''' Email que vai receber o alerta
    ''' </summary>
    Public Property Email() As String

    ''' <summary>
    ''' Flag que identifica se o sistema enviou o email
    ''' </summary>
    Public Property Envio() As Boolean

    ''' <summary>
    ''' Flag que identifica se o email ficou sem 
    ''' enviar pois o seu destino é inválido
    ''' </summary>
    Public Property Erro() As Boolean

    ''' <summary>
    ''' Flag que identifica se o email foi entregue
    ''' </summary>
    Public Property Entregue() As Boolean

#End Region

End Class
