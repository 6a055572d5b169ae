Public Class DocumentTemplate

    ''' <summary>
    ''' Holds the session only, which is Nothing until assigned.
    ''' </summary>
    Private _session As SessionContext

End Class
