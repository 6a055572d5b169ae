Partial Public Class PaymentGatewayKeyForm

End Class
