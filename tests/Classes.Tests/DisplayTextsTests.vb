Imports Classes.Logistica
Imports Xunit

Public Class DisplayTextsTests

    <Fact>
    Public Sub ObjectsShowTheirDisplayText()
        ' One fixed timestamp serves as both the meeting time and the tracking event time, so the
        ' expected texts can embed it.
        Dim evento As New Date(2026, 3, 7, 14, 5, 0)

        ' Only the time part of DataReuniao is shown, as 14:05, followed by a hyphen and
        ' EntidadeNome.
        Assert.Equal("14:05 - Fema", New Reuniao With {.DataReuniao = evento, .EntidadeNome = "Fema"}.ToString())
        ' Pais, CodigoPostal, Localizacao and DeliveryOfficeCode are joined with hyphens, and
        ' RouteCode R9 does not appear in the text.
        Assert.Equal("PT-4000-Porto-POR",
                     New TransportaRouting With {.Pais = "PT", .CodigoPostal = "4000", .Localizacao = "Porto", .DeliveryOfficeCode = "POR", .RouteCode = "R9"}.ToString())
        ' The fields are joined with semicolons, and EventOn is formatted the same way
        ' interpolation formats it. EstadoFema "E" is left out.
        Assert.Equal($"O1;B1;Obs;{evento};S1;pod;dn;v1",
                     New TransportaObjectTracking With {.ObjectIdentifier = "O1", .BookingNumber = "B1", .Observations = "Obs", .EventOn = evento, .ScanCode = "S1", .EstadoFema = "E", .PODLink = "pod", .DNLink = "dn", .RowVersion = "v1"}.ToString())
        ' When built from two strings, only the second one is shown.
        Assert.Equal("LIS", New clsFilialCartaPorte("123", "LIS").ToString())
        ' Only Nome is shown, and Caminho is left out.
        Assert.Equal("guia.pdf", New clsFicheiro With {.Nome = "guia.pdf", .Caminho = "/tmp"}.ToString())
        ' Descricao is shown, not the Posicao_Logistica code.
        Assert.Equal("Cais 1", New clsPosicao_Logistica With {.Posicao_Logistica = "C1", .Descricao = "Cais 1"}.ToString())
    End Sub

    <Fact>
    Public Sub EntryDatesShowAsDayMonthYearOrNothingWhenUnset()
        Dim cod As New clsCarta_Porte_CODs()
        Dim dac As New clsCarta_Porte_DACs()
        ' An unset Data_Entrada reads as an empty string, not as a formatted Date.MinValue.
        Assert.Equal("", cod.Data_Entrada_Texto)
        Assert.Equal("", dac.Data_Entrada_Texto)

        cod.Data_Entrada = New Date(2026, 3, 7, 18, 30, 0)
        dac.Data_Entrada = New Date(2026, 3, 7)

        ' The text is day-month-year with hyphens, so the 18:30 time part of the CODs date is
        ' dropped.
        Assert.Equal("07-03-2026", cod.Data_Entrada_Texto)
        Assert.Equal("07-03-2026", dac.Data_Entrada_Texto)
    End Sub

    <Fact>
    Public Sub StateIsShownOnlyForUnitedStatesAndCanada()
        Dim endereco As New clsEnderecos With {.USA_Estado = "NY", .Pais = "US"}
        Assert.Equal("NY", endereco.USA_Estado)
        endereco.Pais = "CA"
        ' The state stays readable for both US and CA.
        Assert.Equal("NY", endereco.USA_Estado)
        endereco.Pais = "PT"
        ' For any other country, such as PT, the state reads as empty.
        Assert.Equal("", endereco.USA_Estado)
    End Sub

End Class
