''' <summary>
''' Groups a client's waybills with its contact details and derives summary figures from them.
''' Setting Selecionada selects or clears every waybill at once. Data finds the oldest collection
''' date, and Dias counts whole days from that date to today. The constructor starts with an empty
''' list, so AWBs reads 0 until waybills are added.
''' </summary>
Public Class clsCliente_Cartas_Porte

    Private _Selecionada As Boolean
    Public Property Selecionada As Boolean
        Get
            Return _Selecionada
        End Get
        Set(value As Boolean)
            ' Cascades to every waybill in Cartas_Porte, if there is a list.
            _Selecionada = value
            If Cartas_Porte Is Nothing Then Return

            For Each csp As clsSCartas_Porte In Cartas_Porte
                csp.Selecionada = value
            Next
        End Set
    End Property
    Public Property Nome As String
    Public Property Username As String
    Public Property Morada As String
    Public Property CP As String
    Public Property Cidade As String
    Public Property Pais As String
    Public Property Telefone As String
    Public Property Email As String
    Public Property Contacto As String
    Public Property Cartas_Porte As List(Of clsSCartas_Porte)

    Public Property Servico As String
    Public Property Incidencia As Boolean = False

    Public Property Filial As String

    ReadOnly Property Data As Date
        Get

            If Cartas_Porte Is Nothing Then Return Nothing

            ' The search starts at the current time, so an empty list, or a list of only future
            ' dates, yields Now and Dias gives 0.
            Dim d As Date = Now

            Cartas_Porte.ForEach(Sub(awb)
                                     ' Uses Data_Recolha when it has a value and falls back to the
                                     ' waybill's Data otherwise. Any earlier date replaces d.
                                     If If(awb.Data_Recolha, awb.Data) < d Then d = If(awb.Data_Recolha, awb.Data)
                                 End Sub)

            Return d

        End Get
    End Property
    ReadOnly Property Dias As Integer
        Get
            ' Only the date parts are compared, so a waybill collected late yesterday counts as 1
            ' day.
            Return DateDiff(DateInterval.Day, Me.Data.Date, Now.Date)
        End Get
    End Property
    ReadOnly Property AWBs As Integer
        Get
            ' Counts 0 when Cartas_Porte is Nothing, because the list is public and can be reset
            ' to Nothing after construction.
            Return If(Cartas_Porte Is Nothing, 0, Cartas_Porte.Count)
        End Get
    End Property

    Public Sub New()

        Cartas_Porte = New List(Of clsSCartas_Porte)

    End Sub

End Class
