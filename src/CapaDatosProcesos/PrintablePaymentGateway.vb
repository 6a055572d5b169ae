Imports CapaDatosProcesos.PasarelasPago.Impresion

Partial Public Class PrintablePaymentGateway
    Inherits GatewayBase

    Private ReadOnly _imprimirTransactionIDEnComprobanteAlfa As TipoImpresionUnReciboEnVenta
    Private ReadOnly _forzarPrinterAlfaEnWeb As TipoImpresionUnReciboEnVenta
    Private ReadOnly _tipoPasarela As PaymentGatewayManager.TipoPasarela
    Private ReadOnly _respuesta As PaymentGatewayManager.PaymentData


    ''' <summary>
    ''' A gateway run by the handheld itself (its own card reader and printer): this side keeps the
    ''' operation asked for and the receipt settings the device applies.
    ''' </summary>
    Public Sub New(ByVal tipo As PaymentGatewayManager.TipoPasarela, ByVal reciboCliente As TipoImpresionUnReciboEnVenta, ByVal reciboEstablecimiento As TipoImpresionUnReciboEnVenta)
        _tipoPasarela = tipo
        _imprimirTransactionIDEnComprobanteAlfa = reciboCliente
        _forzarPrinterAlfaEnWeb = reciboEstablecimiento
        _respuesta = New PaymentGatewayManager.PaymentData With {.GatewayType = tipo}
    End Sub

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return _tipoPasarela
        End Get
    End Property

    ''' <summary>
    ''' The device prints on its own printer; a display given here is not used.
    ''' </summary>
    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
        End Set
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _respuesta
        End Get
    End Property

    ''' <summary>
    ''' Records the sale the device is to make; it stays unfinished (False) until the device
    ''' answers with its result.
    ''' </summary>
    Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
        Preparar(PaymentGatewayManager.Operacion.Venta, amount, reference)
        Return False
    End Function

    Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
        Preparar(PaymentGatewayManager.Operacion.Devolucion, amount, reference)
        If originalPayment IsNot Nothing Then _respuesta.ProviderReference = originalPayment.ProviderReference
        Return False
    End Function

    Private Sub Preparar(operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String)
        With _respuesta
            .Operation = operacion
            .Amount = importe
            .Reference = referencia
            .OperationDate = DateTime.Now
            .Completed = False
            .IsPrinted = (_forzarPrinterAlfaEnWeb = TipoImpresionUnReciboEnVenta.Imprimir)
            .ReceiptPrinted = (_imprimirTransactionIDEnComprobanteAlfa = TipoImpresionUnReciboEnVenta.Imprimir)
        End With
    End Sub

    Public Overrides Function GetStatusMessage() As String
        Return If(_respuesta.Completed, _respuesta.ProviderReference, If(_respuesta.ErrorText, ""))
    End Function

    ''' <summary>
    ''' The device is the gateway: there is no connection of this side's to check.
    ''' </summary>
    Public Overrides Function IsConnected() As Boolean
        Return True
    End Function

    Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
    End Sub
End Class
