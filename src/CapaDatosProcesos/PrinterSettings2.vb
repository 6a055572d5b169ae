''' <summary>
''' Printer settings tied to one session context.
''' </summary>
Public Class PrinterSettings2

    Private _session As SessionContext
End Class
