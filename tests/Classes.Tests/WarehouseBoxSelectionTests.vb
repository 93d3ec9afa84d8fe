Imports Classes.Logistica
Imports Xunit

Public Class WarehouseBoxSelectionTests

    <Fact>
    Public Sub SelectingAClientSelectsEveryBoxOfItsLocators()
        Dim cliente As New clsClienteLocalizadores()
        For Each nome In {"L1", "L2"}
            ' Two locators, each with three boxes.
            Dim localizador As New clsLocalizadorCaixas With {.Localizador = nome}
            localizador.Caixas.AddRange({New clsCaixa(), New clsCaixa(), New clsCaixa()})
            cliente.Localizadores.Add(localizador)
        Next

        ' Selecting the client reaches the boxes two levels down, through each locator.
        cliente.Selecionado = True

        Assert.All(cliente.Localizadores, Sub(l) Assert.All(l.Caixas, Sub(c) Assert.True(c.Selecionada)))
        ' The client's Total counts its locators, 2, while each locator's Total counts its boxes,
        ' 3.
        Assert.Equal(2, cliente.Total)
        Assert.Equal(3, cliente.Localizadores(0).Total)
    End Sub

End Class
