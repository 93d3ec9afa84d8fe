Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Classes.Logistica
Imports Xunit

Public Class MovimentosFilesTests

    <Fact>
    Public Sub InboundBoxesAreReadFromMovimentos()
        ' Each Movimento element under the Movimentos root becomes one box in Caixas. The second
        ' box has no PesoBruto or Morada.
        Dim xml = "<Movimentos>
  <PackingList>PL-7</PackingList>
  <Cliente>C001</Cliente>
  <Movimento>
    <CodigoBarras>B1</CodigoBarras>
    <Encomenda>E1</Encomenda>
    <PesoBruto>12.5</PesoBruto>
    <Morada><Nome>Loja</Nome><Cidade>Porto</Cidade><Pais>PT</Pais></Morada>
  </Movimento>
  <Movimento>
    <CodigoBarras>B2</CodigoBarras>
  </Movimento>
</Movimentos>"

        ' The same deserialization path the Movimentos example program uses, here reading from a
        ' string.
        Dim entrada = CType(New XmlSerializer(GetType(EntradaCaixas)).Deserialize(New StringReader(xml)), EntradaCaixas)

        Assert.Equal("PL-7", entrada.PackingList)
        Assert.Equal("C001", entrada.Cliente)
        ' Boxes keep their document order, B1 then B2.
        Assert.Equal({"B1", "B2"}, entrada.Caixas.Select(Function(c) c.CodigoBarras))
        ' XmlSerializer reads decimals in the culture-invariant XML format, so 12.5 parses the
        ' same on every machine.
        Assert.Equal(12.5D, entrada.Caixas(0).PesoBruto)
        Assert.Equal("Porto", entrada.Caixas(0).Morada.Cidade)
        ' A missing Morada element leaves the property Nothing, not an empty address.
        Assert.Null(entrada.Caixas(1).Morada)
    End Sub

    <Fact>
    Public Sub AutomaticShippingOrderIsWrittenAsMovimentos()
        ' The second box has no Localidade, so only the first one can carry that element.
        Dim pedido As New PedidoExpedicaoAutomatico With {
            .Cliente = "C001",
            .Caixas = New List(Of PedidoExpedicaoAutomaticoCaixa) From {
                New PedidoExpedicaoAutomaticoCaixa With {.CodigoBarras = "B1", .Localidade = "Braga"},
                New PedidoExpedicaoAutomaticoCaixa With {.CodigoBarras = "B2"}}}
        Dim texto As New StringWriter()

        Call New XmlSerializer(GetType(PedidoExpedicaoAutomatico)).Serialize(texto, pedido)

        Dim raiz = XDocument.Parse(texto.ToString()).Root
        ' The outbound order is written with the same Movimentos root and Movimento elements that
        ' inbound files use.
        Assert.Equal("Movimentos", raiz.Name.LocalName)
        Assert.Equal("C001", raiz.Element("Cliente").Value)
        ' Each box becomes one Movimento element, in list order.
        Dim movimentos = raiz.Elements("Movimento").ToList()
        Assert.Equal(2, movimentos.Count)
        Assert.Equal("B1", movimentos(0).Element("CodigoBarras").Value)
        Assert.Equal("Braga", movimentos(0).Element("Localidade").Value)
    End Sub

End Class
