''' <summary>
''' Extends clsCartas_Porte with five string properties: Cliente_Nome, Cliente_Conta_Faturacao,
''' Cliente_Seguro_Nacional, Cliente_Seguro_Internacional and Cliente_Pais. Each one is a plain
''' read-write wrapper around its own backing field, with no validation. Each added value stays
''' Nothing until assigned, and everything inherited is left unchanged.
''' </summary>
Public Class clsCarta_Porte_Cliente
    Inherits clsCartas_Porte
    Private _Cliente_Nome As String
    Property Cliente_Nome As String
        Get
            Return _Cliente_Nome
        End Get
        Set(ByVal value As String)
            _Cliente_Nome = value
        End Set
    End Property

    Private _Cliente_Conta_Faturacao As String
    Property Cliente_Conta_Faturacao As String
        Get
            Return _Cliente_Conta_Faturacao
        End Get
        Set(ByVal value As String)
            _Cliente_Conta_Faturacao = value
        End Set
    End Property

    Private _Cliente_Seguro_Nacional As String
    Property Cliente_Seguro_Nacional As String
        Get
            Return _Cliente_Seguro_Nacional
        End Get
        Set(ByVal value As String)
            _Cliente_Seguro_Nacional = value
        End Set
    End Property

    Private _Cliente_Seguro_Internacional As String
    Property Cliente_Seguro_Internacional As String
        Get
            Return _Cliente_Seguro_Internacional
        End Get
        Set(ByVal value As String)
            _Cliente_Seguro_Internacional = value
        End Set
    End Property

    Private _Cliente_Pais As String
    Property Cliente_Pais As String
        Get
            Return _Cliente_Pais
        End Get
        Set(ByVal value As String)
            _Cliente_Pais = value
        End Set
    End Property
End Class
