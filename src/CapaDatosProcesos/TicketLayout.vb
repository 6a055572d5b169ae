''' <summary>
''' A ticket layout tied to one session context.
''' </summary>
Public Class TicketLayout

    Private _session As SessionContext

End Class
