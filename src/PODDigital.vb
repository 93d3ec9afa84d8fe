''' <summary>
''' Holds three values behind plain property accessors: a Guid ID, a CartaPorte string and a POD
''' string, with no validation or derived values.
''' </summary>
Public Class PODDigital

    ''' <summary>
    ''' Reads as Guid.Empty until ID is set, because nothing here generates one.
    ''' </summary>
    Private _ID As Guid
    Public Property ID() As Guid
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Guid)
            Me._ID = value
        End Set
    End Property

    Private _CartaPorte As String
    Public Property CartaPorte() As String
        Get
            Return Me._CartaPorte
        End Get
        Set(ByVal value As String)
            Me._CartaPorte = value
        End Set
    End Property

    Private _POD As String
    Public Property POD() As String
        Get
            Return Me._POD
        End Get
        Set(ByVal value As String)
            Me._POD = value
        End Set
    End Property

End Class
