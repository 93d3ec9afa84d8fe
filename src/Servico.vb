''' <summary>
''' Plain data classes linking a service to zones and packages. ServicoZona holds a zone's countries
''' and postal codes. ServicoZonaPacotePesos is one flat row joining service, zone, package, a
''' single weight and its value. ServicoPacotesPesos gathers several weights under one package.
''' </summary>
Public Class ServicoZona
    ''' <summary>
    ''' Nullable here, so a zone can lack an identifier, while ServicoZonaPacotePesos holds the same
    ''' field as a plain Int64 that defaults to 0.
    ''' </summary>
    Public Property ServicoZona As Int64?
    Public Property Servico As String
    Public Property Zona As String
    Public Property ZonaNome As String
    Public Property Tipo As String
    Public Property Paises As List(Of clsPaises)
    Public Property CodigosPostais As List(Of String)
End Class

Public Class ServicoZonaPacotePesos
    Public Property Servico As String
    Public Property ServicoNome As String
    Public Property ServicoZona As Int64
    Public Property Zona As String
    Public Property ZonaNome As String
    Public Property Tipo As String
    Public Property TipoNome As String
    Public Property ServicoPacote As Int64
    Public Property Pacote As String
    Public Property PacoteNome As String
    Public Property PrecoAdicional As Decimal
    Public Property ValorMinimoVolume As Decimal
    Public Property Peso As Decimal
    Public Property Valor As Decimal
End Class

Public Class ServicoPacotesPesos
    Public Property ServicoPacote As Int64?
    Public Property Servico As String
    Public Property Pacote As String
    Public Property PacoteNome As String
    ''' <summary>
    ''' Several weights per package, whereas each ServicoZonaPacotePesos row carries one Peso.
    ''' </summary>
    Public Property Pesos As List(Of Decimal)
End Class
