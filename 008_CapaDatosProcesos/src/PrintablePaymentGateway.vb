Imports CapaDatosProcesos.PasarelasPago.Impresion

Partial Public Class PrintablePaymentGateway
    Inherits GatewayBase

    Private ReadOnly _imprimirTransactionIDEnComprobanteAlfa As TipoImpresionUnReciboEnVenta
    Private ReadOnly _forzarPrinterAlfaEnWeb As TipoImpresionUnReciboEnVenta
    Private ReadOnly _tipoPasarela As PaymentGatewayManager.TipoPasarela
    Private ReadOnly _respuesta As PaymentGatewayManager.PaymentData

End Class
