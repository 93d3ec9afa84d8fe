''' <summary>
''' Groups a date, a list of TaxaCombustivel entries and a Decimal ValorGasoleoReferencia into one
''' object with plain properties.
''' </summary>
Public Class TaxasCombustivelGasoleoReferencia
    Public Property Data() As Date
        Get
            Return m_Data
        End Get
        Set(value As Date)
            m_Data = value
        End Set
    End Property
    Private m_Data As Date
    Public Property Taxas() As List(Of TaxaCombustivel)
        Get
            Return m_Taxas
        End Get
        Set(value As List(Of TaxaCombustivel))
            m_Taxas = value
        End Set
    End Property
    ''' <summary>
    ''' m_Taxas starts as Nothing, so callers must assign a list before adding to Taxas or iterating
    ''' it.
    ''' </summary>
    Private m_Taxas As List(Of TaxaCombustivel)
    Public Property ValorGasoleoReferencia() As Decimal
        Get
            Return m_ValorGasoleoReferencia
        End Get
        Set(value As Decimal)
            m_ValorGasoleoReferencia = value
        End Set
    End Property
    Private m_ValorGasoleoReferencia As Decimal
End Class
