''' <summary>
''' Four pickup states with fixed values, from Pedida 0 to Anulada 3.
''' </summary>
Public Enum RecolhaEstados
    [Pedida] = 0
    [Marcada] = 1
    [Efetuada] = 2
    [Anulada] = 3
End Enum
