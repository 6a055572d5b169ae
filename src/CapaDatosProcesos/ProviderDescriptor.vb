Partial Public Class ProviderDescriptor
    Inherits LoyaltyProviderBase

End Class
