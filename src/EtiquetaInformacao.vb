''' <summary>
''' Label information kinds, with explicit values Envio 0, Cobranca 1 and DAC 2.
''' </summary>
Public Enum EtiquetaInformacao
    [Envio] = 0
    [Cobranca] = 1
    [DAC] = 2
End Enum
