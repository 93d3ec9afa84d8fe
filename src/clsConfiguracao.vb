''' <summary>
''' classe que gere as propriedades do Ficheiro de Configuração do programa
''' </summary>
Public Class clsConfiguracao

    Public Property Propriedade() As String

    ''' <summary>
    ''' Valor holds every setting as text, whatever kind of value it stores.
    ''' </summary>
    Public Property Valor() As String

End Class
