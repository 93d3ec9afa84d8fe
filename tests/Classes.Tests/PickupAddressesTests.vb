Imports Xunit

Public Class PickupAddressesTests

    <Fact>
    Public Sub PickupReadsItsDeliveryAndPickupAddresses()
        ' Every field differs between the two addresses, so a property that reads from the wrong
        ' address or the wrong field fails.
        Dim recolha As New Recolha With {
            .MoradaRecolha = New clsMorada With {.Nome = "Armazem", .Morada1 = "Rua A", .Cidade = "Porto", .CodigoPostal = "4000-001", .Pais = "PT", .Telefone = "220000000", .Telemovel = "910000000"},
            .MoradaEntrega = New clsMorada With {.Nome = "Cliente", .Morada1 = "Rua B", .Cidade = "Lisboa", .CodigoPostal = "1000-001", .Pais = "PT", .Telefone = "210000000", .Telemovel = "920000000"}}

        ' The Recolha properties read from MoradaRecolha, in the order Nome, Morada1, Cidade,
        ' CodigoPostal, Pais, Telefone and Telemovel. RecolhaMorada maps to Morada1.
        Assert.Equal({"Armazem", "Rua A", "Porto", "4000-001", "PT", "220000000", "910000000"},
                     {recolha.RecolhaNome, recolha.RecolhaMorada, recolha.RecolhaCidade, recolha.RecolhaCodigoPostal, recolha.RecolhaPais, recolha.RecolhaTelefone, recolha.RecolhaTelemovel})
        ' The Entrega properties read the same fields from MoradaEntrega.
        Assert.Equal({"Cliente", "Rua B", "Lisboa", "1000-001", "PT", "210000000", "920000000"},
                     {recolha.EntregaNome, recolha.EntregaMorada, recolha.EntregaCidade, recolha.EntregaCodigoPostal, recolha.EntregaPais, recolha.EntregaTelefone, recolha.EntregaTelemovel})
    End Sub

    <Fact>
    Public Sub MissingAddressesReadAsNothing()
        Dim recolha As New Recolha()

        ' With neither address set, all fourteen properties read as Nothing instead of throwing.
        Assert.All({recolha.RecolhaNome, recolha.RecolhaMorada, recolha.RecolhaCidade, recolha.RecolhaCodigoPostal, recolha.RecolhaPais, recolha.RecolhaTelefone, recolha.RecolhaTelemovel,
                    recolha.EntregaNome, recolha.EntregaMorada, recolha.EntregaCidade, recolha.EntregaCodigoPostal, recolha.EntregaPais, recolha.EntregaTelefone, recolha.EntregaTelemovel},
                   Sub(valor) Assert.Null(valor))
    End Sub

End Class
