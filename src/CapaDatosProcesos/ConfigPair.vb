''' <summary>
''' Pairs a StockMovement with a SessionContext in private fields only.
''' </summary>
Public Class ConfigPair
    Private _movement As StockMovement
    Private _context As SessionContext
End Class
