Imports Xunit

Public Class PendingWaybillsTests

    <Fact>
    Public Sub ClientIsPendingSinceItsEarliestPickupOrWaybillDate()
        ' The picked-up waybill counts from its Data_Recolha, 2 days ago, not its Data, 10 days
        ' ago. The other waybill counts from its Data, 3 days ago, so the earliest is 3 days ago.
        Dim recolhida As New clsSCartas_Porte With {.Data = Today.AddDays(-10), .Data_Recolha = Today.AddDays(-2)}
        Dim porRecolher As New clsSCartas_Porte With {.Data = Today.AddDays(-3)}
        Dim cliente As New clsCliente_Cartas_Porte()
        cliente.Cartas_Porte.AddRange({porRecolher, recolhida})

        Assert.Equal(Today.AddDays(-3), cliente.Data)
        Assert.Equal(3, cliente.Dias)
        Assert.Equal(2, cliente.AWBs)
        porRecolher.Data = Today.AddDays(-3).AddHours(10)
        ' Adding 10 hours to the earliest date leaves Dias at 3, so Dias counts whole days.
        Assert.Equal(3, cliente.Dias)
    End Sub

    <Fact>
    Public Sub NoListCountsNoWaybills()
        Dim cliente As New clsCliente_Cartas_Porte With {.Cartas_Porte = Nothing}

        Assert.Equal(0, cliente.AWBs)
        ' With no list, AWBs is 0 and Data falls back to Date.MinValue.
        Assert.Equal(Date.MinValue, cliente.Data)
        cliente.Selecionada = True
        Assert.True(cliente.Selecionada)
    End Sub

End Class
