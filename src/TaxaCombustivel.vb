''' <summary>
''' Fuel surcharge rate per date and service, plus a separate date holder that exposes ready-made
''' display text.
''' </summary>
Public Class TaxaCombustivel

    Public Property Data As Date
    Public Property Servico As String
    Public Property Nome As String
    Public Property Taxa As Decimal

End Class

Public Class TaxaCombustivelData

    Public Property Data As Date
    Public ReadOnly Property Texto As String
        Get
            ' Custom pattern, so "/" becomes the current culture's date separator and day and
            ' month are always two digits.
            Return Data.ToString("dd/MM/yyyy")
        End Get
    End Property

End Class
