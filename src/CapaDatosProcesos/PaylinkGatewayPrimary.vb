' Concrete gateway that adds a private connection flag and implements Response and IsReady.
Partial Public Class PaylinkGatewayPrimary
    Inherits PaylinkGatewayBase

    Private _connected As Boolean

#Region "config base"
    Public Overrides Property Response As IPaymentGateway

    Public Overrides ReadOnly Property IsReady As Boolean

#End Region

End Class
