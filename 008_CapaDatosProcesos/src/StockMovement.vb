Public Class StockMovement

    Private _session As SessionContext
    ''' <summary>
    ''' Index of type IntListIndex, which is Nothing until assigned.
    ''' </summary>
    Private _index As IntListIndex
End Class
