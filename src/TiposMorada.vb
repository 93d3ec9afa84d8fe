''' <summary>
''' Address roles with fixed values: Faturacao 0, Recolha 1, Entrega 2.
''' </summary>
Public Enum TiposMorada
    [Faturacao] = 0
    [Recolha] = 1
    [Entrega] = 2
End Enum
