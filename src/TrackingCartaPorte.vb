''' <summary>
''' Groups a CartaPorte with its DAC and POD strings and its clsCP_Estados entries.
''' </summary>
Public Class TrackingCartaPorte
    Public Property CartaPorte As String
    Public Property DAC As String
    Public Property POD As String
    Public Property Estados As IEnumerable(Of clsCP_Estados)

End Class
