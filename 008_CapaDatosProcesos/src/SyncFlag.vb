Public Class SyncFlag

    ''' <summary>
    ''' False until set, so a new object reads as not synced.
    ''' </summary>
    Private _synced As Boolean

End Class
