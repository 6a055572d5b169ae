''' <summary>
''' The customer side of a sale that has no customer: no data to copy and no account.
''' </summary>
Public Class AnonymousLoyaltyAccount
    Inherits SalesDocumentBase

    Public Overrides ReadOnly Property IsEnabled As Boolean
        Get
            Return False
        End Get
    End Property
End Class
