Partial Class JoinTablesForm

    ''' <summary>
    ''' These fields start as False, zero or Nothing until assigned.
    ''' </summary>
    Private _isLoading As Boolean
    Private _hasChanges As Boolean
    Private _currentTable As Integer
    Private _currentGroup As Integer
    Private _tables As DataTable

End Class
