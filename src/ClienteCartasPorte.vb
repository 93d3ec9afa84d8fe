''' <summary>
''' Class que irá tratar os dados relativos à associação de Carta Porte
''' aos clientes na altura da Anulação de Ano/Trocas de Serviços
''' </summary>
Public Class ClienteCartasPorte
    Inherits clsUtilizadores

#Region "PROPRIEDADES"

    ''' <summary>
    ''' Backing field lets the setter also pass the value on to every note in CartasPorte.
    ''' </summary>
    Private _Selecionada As Boolean
    ''' <summary>
    ''' Flag que identifica se a carata porte foi selecionada ou não
    ''' </summary>
    Public Property Selecionada() As Boolean
        Get
            Return Me._Selecionada
        End Get
        Set(ByVal value As Boolean)
            ' Stored first, so the client flag changes even when CartasPorte is Nothing.
            Me._Selecionada = value

            'ao selecionar um Cliente, 
            '-> todos os seus CP ficam associados
            If CartasPorte IsNot Nothing Then
                ' Only notes in the list now are updated; notes added later keep their own
                ' flag, and changing one note never changes the client.
                For Each C As clsSCartas_Porte In CartasPorte
                    C.Selecionada = value
                Next
            End If
        End Set
    End Property


    ''' <summary>
    ''' Lista de Cartas Porte Associadas ao Utilizador
    ''' </summary>
    Public Property CartasPorte() As IList(Of clsSCartas_Porte)

#End Region

End Class
