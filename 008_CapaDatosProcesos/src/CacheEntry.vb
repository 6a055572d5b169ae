Public Class CacheEntry

    ''' <summary>
    ''' The timestamp defaults to Date.MinValue and _isValid to False until set.
    ''' </summary>
    Private _timestamp As Date

    Private _isValid As Boolean

End Class
