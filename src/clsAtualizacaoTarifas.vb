''' <summary>
''' Holds three Decimal amounts alongside an Entidade Guid and a Data, both nullable.
''' </summary>
Public Class clsAtualizacaoTarifas
    Public Property Entidade As Guid?
    Public Property Nacional As Decimal
    Public Property Espanha As Decimal
    Public Property Internacional As Decimal
    Public Property Data As Date?
End Class
