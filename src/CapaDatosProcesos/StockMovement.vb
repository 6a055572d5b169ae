''' <summary>
''' Holds one SessionContext field, Nothing until assigned, and no members.
''' </summary>
Public Class StockMovement

    Private _session As SessionContext
End Class
