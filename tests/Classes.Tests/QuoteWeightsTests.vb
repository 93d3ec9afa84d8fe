Imports Xunit

Public Class QuoteWeightsTests

    <Fact>
    Public Sub TotalWeightIsSpreadOverTheVolumes()
        Dim volume As New PedidoCotacaoVolume With {.Volumes = 3, .Peso = 2.5D}
        Assert.Equal(7.5D, volume.PesoTotal)

        volume.PesoTotal = 10D

        Assert.Equal(3.33D, volume.Peso)
        Assert.Equal(9.99D, volume.PesoTotal)
    End Sub

    <Fact>
    Public Sub TotalWeightOverNoVolumesThrows()
        Dim volume As New PedidoCotacaoVolume With {.Volumes = 0}

        Assert.Throws(Of DivideByZeroException)(Sub() volume.PesoTotal = 10D)
    End Sub

    <Fact>
    Public Sub QuotedVolumesFollowTheSameRuleForBothWeights()
        Dim volumes As New CotacaoValorVolumes With {.Volumes = 3}

        volumes.PesoTotal = 10D
        volumes.PesoTotalV = 20D

        Assert.Equal(3.33D, volumes.Peso)
        Assert.Equal(6.67D, volumes.PesoV)
        Assert.Equal(20.01D, volumes.PesoTotalV)
        Dim semVolumes As New CotacaoValorVolumes()
        Assert.Throws(Of DivideByZeroException)(Sub() semVolumes.PesoTotal = 1D)
        Assert.Throws(Of DivideByZeroException)(Sub() semVolumes.PesoTotalV = 1D)
    End Sub

End Class
