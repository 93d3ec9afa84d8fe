''' <summary>
''' Class que inclui a Carta Porte juntamente com os campos selecionada/novo
''' para permitir que possa ser usada em storages que preveem esta informação
''' </summary>
Public Class clsSCartas_Porte
    Inherits clsCartas_Porte

#Region "PROPRIEDADES"

    ''' <summary>
    ''' Flag que identifica se a carta porte foi selecionada ou não
    ''' </summary>
    Public Property Selecionada() As Boolean

    ''' <summary>
    ''' Identifica se a Carta Porte tem Incidencia
    ''' </summary>
    Public Property Incidencia() As Boolean

    ''' <summary>
    ''' Identifica se a Carta Porte já está recolhida
    ''' </summary>
    Public Property Recolhida() As Boolean

    ''' <summary>
    ''' Data de recolha da carta / pacote
    ''' </summary>
    Public Property DataRecolha() As DateTime?

#End Region

End Class
