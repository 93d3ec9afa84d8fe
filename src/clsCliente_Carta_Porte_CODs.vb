''' <summary>
''' Groups clsCarta_Porte_CODs rows under Username and Nome so the whole group can be marked at
''' once. Setting Selecionada stores the flag and copies it onto every row. Cartas_Porte_Selecionada
''' instead scans the rows and returns true if any one of them is marked, so the two properties can
''' disagree after individual rows are changed.
''' </summary>
Public Class clsCliente_Carta_Porte_CODs
    Private _Selecionada As Boolean
    Property Selecionada As Boolean
        Get
            Return _Selecionada
        End Get
        Set(ByVal value As Boolean)
            _Selecionada = value
            For Each Carta_Porte In Cartas_Porte
                Carta_Porte.Selecionada = value
            Next
        End Set
    End Property

    Private _Username As String
    Property Username As String
        Get
            Return _Username
        End Get
        Set(ByVal value As String)
            _Username = value
        End Set
    End Property

    Private _Nome As String
    Property Nome As String
        Get
            Return _Nome
        End Get
        Set(ByVal value As String)
            _Nome = value
        End Set
    End Property

    ''' <summary>
    ''' Cartas_Porte starts as an empty list, but if Nothing is assigned to it, both the Selecionada
    ''' setter and Cartas_Porte_Selecionada throw when they try to iterate.
    ''' </summary>
    Private _Cartas_Porte As New List(Of clsCarta_Porte_CODs)
    Property Cartas_Porte As List(Of clsCarta_Porte_CODs)
        Get
            Return _Cartas_Porte
        End Get
        Set(ByVal value As List(Of clsCarta_Porte_CODs))
            _Cartas_Porte = value
        End Set
    End Property

    Public ReadOnly Property Cartas_Porte_Selecionada As Boolean
        Get
            For Each Carta In Cartas_Porte
                If Carta.Selecionada Then Return True
            Next
            Return False
        End Get
    End Property
End Class
