''' <summary>
''' Groups waybills under one service. Setting Selecionada copies the value to every waybill in the
''' list, so the group and its waybills change together.
''' </summary>
Public Class clsServico_Cartas_Porte

    Private _Selecionada As Boolean
    Public Property Selecionada As Boolean
        Get
            Return _Selecionada
        End Get
        Set(value As Boolean)
            _Selecionada = value

            For Each csp As clsSCartas_Porte In Cartas_Porte
                csp.Selecionada = value
            Next
        End Set
    End Property
    Public Property Servico As String

    Public Property Incidencia As Boolean

    Public Property Cartas_Porte As List(Of clsSCartas_Porte)

    Public Sub New()

        ' Starts with an empty list, so a new instance only sets its own flag until waybills are
        ' added.
        Cartas_Porte = New List(Of clsSCartas_Porte)

    End Sub

End Class
