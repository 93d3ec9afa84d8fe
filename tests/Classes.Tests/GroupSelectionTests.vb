Imports Xunit

Public Class GroupSelectionTests

    ''' <summary>
    ''' Each call builds a new list of two default waybills, so the three groups share no instances
    ''' and one group's flag cannot leak into another's assertions.
    ''' </summary>
    Private Shared Function Waybills() As List(Of clsSCartas_Porte)
        Return New List(Of clsSCartas_Porte) From {New clsSCartas_Porte(), New clsSCartas_Porte()}
    End Function

    <Fact>
    Public Sub SelectingAGroupSelectsEachOfItsWaybills()
        Dim cliente As New clsCliente_Cartas_Porte With {.Cartas_Porte = Waybills()}
        Dim servico As New clsServico_Cartas_Porte With {.Cartas_Porte = Waybills()}
        ' ClienteCartasPorte names its list CartasPorte, while the two cls group classes use
        ' Cartas_Porte.
        Dim utilizador As New ClienteCartasPorte With {.CartasPorte = Waybills()}

        ' Setting a group's flag pushes the same value into each of its waybills.
        cliente.Selecionada = True
        servico.Selecionada = True
        utilizador.Selecionada = True

        Assert.All(cliente.Cartas_Porte, Sub(cp) Assert.True(cp.Selecionada))
        Assert.All(servico.Cartas_Porte, Sub(cp) Assert.True(cp.Selecionada))
        Assert.All(utilizador.CartasPorte, Sub(cp) Assert.True(cp.Selecionada))
    End Sub

    <Fact>
    Public Sub ClientWithoutWaybillsKeepsItsOwnFlag()
        ' With no waybill list, setting the flag must neither throw nor lose the group's own
        ' value.
        Dim utilizador As New ClienteCartasPorte With {.CartasPorte = Nothing}

        utilizador.Selecionada = True

        Assert.True(utilizador.Selecionada)
    End Sub

    <Fact>
    Public Sub CodAndDacGroupsPushTheFlagAndReportAnySelectedWaybill()
        Dim cods As New clsCliente_Carta_Porte_CODs()
        ' AddRange works on a freshly built group, so its Cartas_Porte list already exists after
        ' construction.
        cods.Cartas_Porte.AddRange({New clsCarta_Porte_CODs(), New clsCarta_Porte_CODs()})
        Dim dacs As New clsCliente_Carta_Porte_DACs()
        dacs.Cartas_Porte.AddRange({New clsCarta_Porte_DACs(), New clsCarta_Porte_DACs()})

        ' Cartas_Porte_Selecionada reports whether any waybill is selected, so it starts False.
        Assert.False(cods.Cartas_Porte_Selecionada)
        Assert.False(dacs.Cartas_Porte_Selecionada)

        ' Selecting just one of the two waybills is enough to make the group report True.
        cods.Cartas_Porte(1).Selecionada = True
        dacs.Cartas_Porte(1).Selecionada = True
        Assert.True(cods.Cartas_Porte_Selecionada)
        Assert.True(dacs.Cartas_Porte_Selecionada)

        cods.Selecionada = True
        dacs.Selecionada = True
        Assert.All(cods.Cartas_Porte, Sub(cp) Assert.True(cp.Selecionada))
        Assert.All(dacs.Cartas_Porte, Sub(cp) Assert.True(cp.Selecionada))

        ' Clearing the group flag clears each waybill, so the aggregate returns to False.
        cods.Selecionada = False
        dacs.Selecionada = False
        Assert.False(cods.Cartas_Porte_Selecionada)
        Assert.False(dacs.Cartas_Porte_Selecionada)
    End Sub

End Class
