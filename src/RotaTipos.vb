''' <summary>
''' Route kinds with fixed values: Recolha 0 and Entrega 1.
''' </summary>
Public Enum RotaTipos
    [Recolha] = 0
    [Entrega] = 1
End Enum
