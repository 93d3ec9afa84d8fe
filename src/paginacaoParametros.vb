''' <summary>
''' Holds paging settings: page number and total item count as open fields, and a page size that is
''' capped when set through its property.
''' </summary>
Public Class PaginacaoParametros
    Private MaxPageSize As Integer = 1000
    Public PageNumber As Integer = 1
    Public TotalItems As Integer = 1
    ''' <summary>
    ''' The default of 100 is assigned directly, so it never passes through the cap.
    ''' </summary>
    Private _pageSize As Integer = 100

    Public Property PageSize() As Integer
        Get
            Return Me._pageSize
        End Get
        Set(ByVal value As Integer)
            ' Caps at 1000: 5000 becomes 1000, while 50, zero or negatives pass unchanged.
            Me._pageSize = Math.Min(value, MaxPageSize)
        End Set
    End Property
End Class
