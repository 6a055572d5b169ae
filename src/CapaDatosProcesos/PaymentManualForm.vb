' Form on FormBaseVisual holding card number, expiry month and year, and an accepted flag.
Imports CapaUtil

Public Class PaymentManualForm
    Inherits CapaUtil.FormBaseVisual

    Private cardNumber As String
    Private expiryMonth As String
    Private expiryYear As String
    Private accepted As Boolean

End Class
