' Holds the state for one payment-gateway operation: the line number and running sales amount, the
' operation with its payment data, the fee, reference and ticket text, and the printer and receipt
' settings for customer and merchant copies.
Imports CapaDatosProcesos.PasarelasPago.Impresion
Imports BrabeRo

Public Class CashDrawerForm2
    Private _numeroLinea As Integer
    Private _acumuladoVentas As Decimal
    Private _fechaOperacion As Date
    Private _operacion As PaymentGatewayManager.Operacion

    Private _datosPago As PaymentGatewayManager.PaymentData
    Private _mensaje As String

    Private _comision As Decimal
    Private _referencia As String
    Private _textoTicket As String

    Private _impresora As CapaDatos.DsImpresoras.ImpresorasRow
    Private _tipoImpresionCliente As TipoImpresionUnReciboEnVenta
    Private _tipoImpresionComercio As TipoImpresionUnReciboEnVenta

    Private _enProceso As Boolean

    Private ReadOnly _colorCorrecto As Color = Color.Green
    ''' <summary>
    ''' The warning colour is built from RGB 255, 255, 192 rather than a named colour.
    ''' </summary>
    Private ReadOnly _colorAviso As Color = Color.FromArgb(&HFF, &HFF, &HC0) 'amarillo
    Private ReadOnly _colorPendiente As Color = Color.BlueViolet
    Private ReadOnly _colorError As Color = Color.Red

    ''' <summary>
    ''' Signature for reporting an outcome as a success flag plus message text.
    ''' </summary>
    Private Delegate Sub StatusCallback(correcto As Boolean, mensaje As String)
End Class
