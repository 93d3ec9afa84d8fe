''' <summary>
''' Carriage payer kinds stored as Short; Remetente is 1, so Destinatário is 2 and Terceiro is 3.
''' </summary>
Public Enum PagamentoPortesTipo As Short
    Remetente = 1
    Destinatário
    Terceiro
End Enum
