''' <summary>
''' Carries one tracking event for an object, with its document links and row version, and renders
''' it as one semicolon-separated line.
''' </summary>
Public Class TransportaObjectTracking
    Public Property ObjectIdentifier As String
    Public Property BookingNumber As String
    Public Property Observations As String
    Public Property EventOn As Date
    Public Property ScanCode As String
    Public Property EstadoFema As String
    Public Property PODLink As String
    Public Property DNLink As String
    Public Property RowVersion As String
    Public Property IsDeleted As Boolean

    Public Overrides Function ToString() As String
        ' EstadoFema and IsDeleted are left out; EventOn uses the current culture's default date
        ' format, and null fields appear as nothing between separators.
        Return String.Format("{0};{1};{2};{3};{4};{5};{6};{7}", ObjectIdentifier, BookingNumber, Observations, EventOn, ScanCode, PODLink, DNLink, RowVersion)
    End Function
End Class
