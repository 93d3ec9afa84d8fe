''' <summary>
''' Entity kinds used by Entidade.Tipo: Cliente 0, Fornecedor 1.
''' </summary>
Public Enum TiposEntidade
    [Cliente] = 0
    [Fornecedor] = 1
End Enum
