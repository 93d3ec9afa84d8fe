''' <summary>
''' Two pickup kinds: Recolha is 0 and RecolhaEntrega is 1.
''' </summary>
Public Enum RecolhaTipos
    [Recolha] = 0
    [RecolhaEntrega] = 1
End Enum
