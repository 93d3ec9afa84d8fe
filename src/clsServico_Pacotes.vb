''' <summary>
''' Pairs two strings; here Pacotes is a single String, unlike the list of the same name in
''' clsServicos.
''' </summary>
Public Class clsServico_Pacotes
    Public Property Servico As String
    Public Property Pacotes As String
End Class
