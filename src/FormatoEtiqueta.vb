''' <summary>
''' Label page formats; with no explicit values, A4 is 0 and A6 is 1.
''' </summary>
Public Enum FormatoEtiqueta
    [A4]
    [A6]
End Enum
