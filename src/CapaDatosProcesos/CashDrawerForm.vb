' Holds the per-operation state of a cash drawer form: the amounts, id and request time of a
' payment or refund, the operation kind, the payment data and reference, the establishment,
' provider and printer settings, the status text colours, and the signature of a status callback.
Imports CapaDatos
Imports CapaDatosProcesos.Honei
Imports CapaDatosProcesos.PasarelasPago.Impresion
Imports CapaUtil
Imports CapaDatosProcesos.PaymentGatewayManager
Imports Newtonsoft.Json
Imports Perifericos.CajonAutomatico.Prosegur
Imports System.Net.Http

Public Class CashDrawerForm
    Private idHoneiPagos As Integer
    Private AmountPagoHonei As Decimal
    Private FechaHoraSolicitudPagos As DateTime
    Private KmPago As Operacion
    Private KmApiRefPago As PaymentGatewayManager.PaymentData
    Private StrRefTransaccionBdpAndroid As String
    Private EstablecimientoId As String
    Private sProveedor As String
    Private DsImpresorasRowPagos As DsImpresoras.ImpresorasRow
    Private TipoImpresionAnt As TipoImpresionUnReciboEnVenta
    Private TipoImpresionNueva As TipoImpresionUnReciboEnVenta

    Private AmountDevolucionHonei As Decimal

    ''' <summary>
    ''' Status text colours: dark red for errors, dark green for success, blue for intermediate
    ''' steps and black for the initial state.
    ''' </summary>
    Readonly ColorTextoError As Color = Color.DarkRed
    Readonly ColorTextoOK As Color = Color.DarkGreen
    Readonly ColorTextoIntermedio As Color = Color.Blue
    Readonly ColorTextoInicial As Color = Color.Black

    Private Delegate Sub StatusChangedHandler(success As Boolean, message As String)
End Class
