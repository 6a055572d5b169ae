' Loyalty provider that keeps a fixed parameter string and an OrderContext.
Partial Public Class LoyaltyRedemptionProvider
    Inherits LoyaltyProviderBase

    Private ReadOnly _parameter As String
    Private ReadOnly _orderContext As OrderContext

End Class
