Imports Xunit

Public Class QuoteWeightsTests

    <Fact>
    Public Sub TotalWeightIsSpreadOverTheVolumes()
        Dim volume As New PedidoCotacaoVolume With {.Volumes = 3, .Peso = 2.5D}
        ' PesoTotal is Volumes times Peso: 3 × 2.5 = 7.5.
        Assert.Equal(7.5D, volume.PesoTotal)

        volume.PesoTotal = 10D

        ' Setting the total divides it by Volumes and rounds Peso to two places, 10 / 3 = 3.33.
        ' The total still reads 10, not 9.99.
        Assert.Equal(3.33D, volume.Peso)
        Assert.Equal(10D, volume.PesoTotal)
        volume.Peso = 2D
        ' Setting Peso again recomputes the total: 3 × 2 = 6.
        Assert.Equal(6D, volume.PesoTotal)
    End Sub

    <Fact>
    Public Sub TotalWeightOverNoVolumesIsKept()
        Dim volume As New PedidoCotacaoVolume With {.Volumes = 0}

        ' With zero volumes the total is kept as given, and no division by zero takes place.
        volume.PesoTotal = 10D

        Assert.Equal(10D, volume.PesoTotal)
    End Sub

    <Fact>
    Public Sub QuotedVolumesFollowTheSameRuleForBothWeights()
        Dim volumes As New CotacaoValorVolumes With {.Volumes = 3}

        volumes.PesoTotal = 10D
        volumes.PesoTotalV = 20D

        Assert.Equal(3.33D, volumes.Peso)
        ' Both weight pairs follow the same rule, and 20 / 3 rounds to 6.67.
        Assert.Equal(6.67D, volumes.PesoV)
        Assert.Equal(10D, volumes.PesoTotal)
        Assert.Equal(20D, volumes.PesoTotalV)
        ' Volumes is left unset here, so both totals are kept as given.
        Dim semVolumes As New CotacaoValorVolumes With {.PesoTotal = 1D, .PesoTotalV = 2D}
        Assert.Equal(1D, semVolumes.PesoTotal)
        Assert.Equal(2D, semVolumes.PesoTotalV)
    End Sub

End Class
