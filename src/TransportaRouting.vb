''' <summary>
''' Routing entry keyed by country, postal code and location, giving the delivery office, route
''' code, pickup cut-off and pickup window times.
''' </summary>
Public Class TransportaRouting
    Public Property Pais As String
    Public Property CodigoPostal As String
    Public Property Localizacao As String
    Public Property Servico As String
    Public Property DeliveryOfficeCode As String
    Public Property RouteCode As String
    Public Property PickupCutOff As Date
    Public Property PickupWindowsStart As Date
    Public Property PickupWindowsEnd As Date
    Public Property RowVersion As String
    Public Property IsDeleted As Boolean
    Public Property Data As Date

    Public Overrides Function ToString() As String
        ' Joins only four fields with hyphens: for example PT, 1000, Lisboa and 01 give
        ' PT-1000-Lisboa-01. Servico, RouteCode and the times are not included.
        Return String.Format("{0}-{1}-{2}-{3}", Pais, CodigoPostal, Localizacao, DeliveryOfficeCode)
    End Function
End Class
