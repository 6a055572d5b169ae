' Paylink-derived gateway that overrides Response and IsReady and holds a pin pad client.
Partial Public Class TerminalGateway2 : Inherits PaylinkGatewayBase

    Private pinPad As PinPadClient

    Public Overrides Property Response As IPaymentGateway

    Public Overrides ReadOnly Property IsReady As Boolean
End Class
