''' <summary>
''' A tax rule tied to one session context.
''' </summary>
Public Class TaxRule

    Private _session As SessionContext
End Class
