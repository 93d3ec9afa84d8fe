Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Xunit

Public Class ComplaintXmlTests

    <Fact>
    Public Sub ClosedComplaintRoundTripsWithItsTypeAndAttachment()
        Dim reclamacao As New Reclamacao With {
            .Numero = "R-1",
            .Estado = ReclamacaoEstados.Fechada,
            .Tipo = New TipoReclamacao With {.Tipo = 2, .Descricao = "Danos"},
            .Anexos = New List(Of ReclamacaoAnexo) From {
                New ReclamacaoAnexo With {.Nome = "foto.jpg", .Ficheiro = {1, 2, 3}, .Numero = "1"}}}
        Dim serializer As New XmlSerializer(GetType(Reclamacao))
        Dim texto As New StringWriter()

        serializer.Serialize(texto, reclamacao)

        ' For Fechada the Estado element must hold the text 1, so the XML carries the state's
        ' number and not its member name.
        Assert.Equal("1", XDocument.Parse(texto.ToString()).Root.Element("Estado").Value)
        ' The same serializer reads the text back, so this is a full round trip through the
        ' written XML.
        Dim lida = CType(serializer.Deserialize(New StringReader(texto.ToString())), Reclamacao)
        Assert.Equal(ReclamacaoEstados.Fechada, lida.Estado)
        Assert.Equal("Danos", lida.Tipo.Descricao)
        Assert.Equal(2S, lida.Tipo.Tipo)
        Assert.Equal("foto.jpg", lida.Anexos.Single().Nome)
        ' Assert.Equal compares the two arrays element by element, so the attachment bytes must
        ' survive the XML encoding unchanged.
        Assert.Equal(New Byte() {1, 2, 3}, lida.Anexos.Single().Ficheiro)
    End Sub

End Class
