Imports System.ComponentModel
Imports Classes.Logistica
Imports Xunit

Public Class PackingListCheckTests

    ''' <summary>
    ''' Builds a locator from its NCaixas and Picadas counts.
    ''' </summary>
    Private Shared Function Localizador(nCaixas As Short, picadas As Short) As clsLocalizadorNCaixas
        Return New clsLocalizadorNCaixas With {.NCaixas = nCaixas, .Picadas = picadas}
    End Function

    <Fact>
    Public Sub ALocatorWithMissingBoxesIsAnError()
        Dim lista As New PackingListCaixas With {
            .Localizadores = New List(Of clsLocalizadorNCaixas) From {Localizador(4, 4), Localizador(10, 9)}}

        ' One locator with Picadas below NCaixas, 9 against 10, makes the whole list report an
        ' error, even though the other locator matches.
        Assert.True(lista.Erros())
    End Sub

    <Fact>
    Public Sub MatchingOrMissingLocatorsAreNoError()
        Dim certa As New PackingListCaixas With {
            .Localizadores = New List(Of clsLocalizadorNCaixas) From {Localizador(4, 4), Localizador(10, 10)}}
        ' No Localizadores are assigned, so Erros must cope with a missing list.
        Dim vazia As New PackingListCaixas()

        Assert.False(certa.Erros())
        ' An unset locator list counts as no error rather than throwing.
        Assert.False(vazia.Erros())
    End Sub

    <Fact>
    Public Sub SettingNCaixasRaisesPropertyChanged()
        Dim localizador As New clsLocalizadorNCaixas()
        Dim nomes As New List(Of String)
        AddHandler localizador.PropertyChanged, Sub(sender As Object, e As PropertyChangedEventArgs) nomes.Add(e.PropertyName)

        localizador.NCaixas = 5

        ' Setting NCaixas raises exactly one notification, named NCaixas.
        Assert.Equal({"NCaixas"}, nomes)
    End Sub

End Class
