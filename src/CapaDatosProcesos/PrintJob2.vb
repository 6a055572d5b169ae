''' <summary>
''' A named print job over a session and price rules; PrintJobState tracks completion and the job
''' id.
''' </summary>
Public Class PrintJob2

    Private ReadOnly _session As SessionContext
    Private ReadOnly _priceRules As PriceRules
    Private ReadOnly _name As String

    Public Class PrintJobState
        Private _completed As Boolean
        Private _jobId As Long
    End Class

End Class
