' Paylink-derived gateway that overrides Response and IsReady and tracks initialization in a flag.
Partial Public Class SimulatedGateway : Inherits PaylinkGatewayBase

    Private initialized As Boolean

    Public Overrides Property Response As IPaymentGateway

    Public Overrides ReadOnly Property IsReady As Boolean
End Class
