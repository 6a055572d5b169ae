''' <summary>
''' Holds a session context and a PriceRules instance.
''' </summary>
Public Class PriceRule

    Private _session As SessionContext
    Private _priceRules As PriceRules
End Class
