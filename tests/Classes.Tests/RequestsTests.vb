Imports Xunit

Public Class RequestsTests

    <Fact>
    Public Sub ExportNameTurnsSlashesIntoUnderscores()
        Dim pedido As New PedidoExportacao With {.Nome = "A/B\C"}
        ' Both forward slashes and backslashes become underscores.
        Assert.Equal("A_B_C", pedido.Nome)

        pedido.Nome = Nothing
        ' Nothing passes through the setter unchanged.
        Assert.Null(pedido.Nome)
    End Sub

    <Fact>
    Public Sub PageSizeIsCappedAtOneThousand()
        Dim paginacao As New PaginacaoParametros With {.PageSize = 5000}
        ' Any size above 1000 is clamped to 1000, while 50 is kept as given.
        Assert.Equal(1000, paginacao.PageSize)

        paginacao.PageSize = 50
        Assert.Equal(50, paginacao.PageSize)
    End Sub

    <Fact>
    Public Sub ScannedWaybillCountsItsBoxes()
        Dim cartaPorte As New SessaoPicagemCartaPorte()
        ' Caixas already exists on a new instance, and Picados counts its entries.
        cartaPorte.Caixas.AddRange({New SessaoPicagemCaixa(), New SessaoPicagemCaixa(), New SessaoPicagemCaixa()})
        Assert.Equal(3, cartaPorte.Picados)

        cartaPorte.Caixas = Nothing
        ' A Nothing box list counts as zero instead of throwing.
        Assert.Equal(0, cartaPorte.Picados)
    End Sub

End Class
