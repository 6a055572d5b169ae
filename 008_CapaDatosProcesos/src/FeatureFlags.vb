Public Class FeatureFlags

    Private _resultado As Boolean

    ''' <summary>
    ''' Read-only auto property, so only a constructor here can assign it.
    ''' </summary>
    Public ReadOnly Property IsEnabled As Boolean

End Class
