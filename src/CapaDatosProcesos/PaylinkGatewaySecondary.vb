' Second concrete gateway with its own connection flag and its own Response and IsReady overrides.
Partial Public Class PaylinkGatewaySecondary
    Inherits PaylinkGatewayBase

    Private _connected As Boolean

    Public Overrides Property Response As IPaymentGateway

    Public Overrides ReadOnly Property IsReady As Boolean

End Class
