''' <summary>
''' Extends clsSCartas_Porte with one extra Boolean, Interno, defaulting to False.
''' </summary>
Public Class CartaPorteSeguro
    Inherits clsSCartas_Porte

    Public Property Interno As Boolean
End Class
