''' <summary>
''' Custos Adicionais Relacionados aos ficheiros associados a uma Carta Porte
''' </summary>
Public Class CartaPorteExtra
#Region "Properties"


    ''' <summary>
    ''' CartaPorte is nullable here, while the three Decimal amounts read zero when never set.
    ''' </summary>
    Public Property CartaPorte() As Guid?
    Public Property [Extra]() As String
    Public Property Descricao() As String
    Public Property Valor() As Decimal
    Public Property ValorFornecedor() As Decimal
    Public Property TaxaCombustivel() As Decimal
#End Region

#Region "Buscar"
#End Region

#Region "Guardar"
#End Region

End Class
