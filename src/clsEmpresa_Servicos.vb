''' <summary>
''' Holds one pairing of Empresa and Servico with a Nome, as three plain strings; nothing here
''' checks that Empresa matches a clsEmpresas record or that the pair is unique.
''' </summary>
Public Class clsEmpresa_Servicos
    Private _Empresa As String
    Property Empresa As String
        Get
            Return _Empresa
        End Get
        Set(ByVal value As String)
            _Empresa = value
        End Set
    End Property

    Private _Servico As String
    Property Servico As String
        Get
            Return _Servico
        End Get
        Set(ByVal value As String)
            _Servico = value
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
End Class
