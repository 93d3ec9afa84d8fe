''' <summary>
''' Groups clsCarta_Porte_DACs items under a Username and Nome, with a selection flag that cascades
''' down to the items. Setting Selecionada writes the same value to every item, while
''' Cartas_Porte_Selecionada reports whether any item is selected. The two can therefore differ
''' after items are toggled individually.
''' </summary>
Public Class clsCliente_Carta_Porte_DACs
    Public Sub New()
        ' The list is created here so that both Selecionada's setter and Cartas_Porte_Selecionada
        ' can loop over it at once. Because both loop over it, Cartas_Porte must not be set to
        ' Nothing.
        Cartas_Porte = New List(Of clsCarta_Porte_DACs)
    End Sub
    Public Property Selecionada() As Boolean
        Get
            Return m_Selecionada
        End Get
        Set(value As Boolean)
            m_Selecionada = value
            ' The parent flag is stored first, then copied to each current item. Items added later
            ' keep their own flag.
            For Each CP As clsCarta_Porte_DACs In Cartas_Porte
                CP.Selecionada = value
            Next
        End Set
    End Property
    Private m_Selecionada As Boolean
    Public Property Username() As String
        Get
            Return m_Username
        End Get
        Set(value As String)
            m_Username = value
        End Set
    End Property
    Private m_Username As String
    Public Property Nome() As String
        Get
            Return m_Nome
        End Get
        Set(value As String)
            m_Nome = value
        End Set
    End Property
    Private m_Nome As String
    Public Property Cartas_Porte() As List(Of clsCarta_Porte_DACs)
        Get
            Return m_Cartas_Porte
        End Get
        Set(value As List(Of clsCarta_Porte_DACs))
            m_Cartas_Porte = value
        End Set
    End Property
    Private m_Cartas_Porte As List(Of clsCarta_Porte_DACs)
    Public ReadOnly Property Cartas_Porte_Selecionada As Boolean
        Get
            For Each CP In Cartas_Porte

                If CP.Selecionada = True Then

                    Return True

                End If

            Next

            ' Returns False for an empty list as well as for one in which no item is selected.
            Return False
        End Get

    End Property
End Class
