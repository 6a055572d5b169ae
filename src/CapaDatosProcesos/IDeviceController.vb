''' <summary>
''' A contract to enable or disable options by id and text, each reporting a Boolean, accept a
''' display printer, and expose the gateway type and payment data.
''' </summary>
Public Interface IDeviceController
    Function TryEnableOption(ByVal optionId As Decimal, ByVal text As String) As Boolean
    Function TryDisableOption(ByVal optionId As Decimal, ByVal text As String) As Boolean
    WriteOnly Property Display As IDevicePrinter
    ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
    ReadOnly Property GatewayInfo As PaymentGatewayManager.PaymentData
End Interface
