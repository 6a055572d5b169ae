''' <summary>
''' Contract for each payment gateway ixverention: its type, refund requests, receipt print types,
''' logger, activation data and printer info values.
''' </summary>
Public Interface IPaymentGateway
  ReadOnly Property PaymentType() As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid
  ''' <summary>
  ''' The refunded amount and the receipt's full amount are separate arguments, so a refund can be
  ''' smaller than the receipt.
  ''' </summary>
  Function BuildRefundRequest(ByVal ImporteDevuelto As Decimal, ByVal CodigoTrabajadorPedirDevolucion As String, ByVal NumRecibo As String, ByVal ImporteRecibo As Decimal) As Handys.ProtoGetTransaccionDevolucionPasarelaEnAndroid
  ReadOnly Property ReceiptPrintType() As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta
  ReadOnly Property SaleReceiptPrintType() As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta
  ReadOnly Property Logger() As CapaUtil.ILog
  ReadOnly Property ActivationInfo() As Handys.ProtoInfoActivacionPasarelaEnAndroid
  ReadOnly Property PrinterInfoValues() As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String)
  ''' <summary>The request of the sale (or refund) of the amount the handheld's gateway is to make.</summary>
  Function GetPeticionTransaccionEnAndroid(ByVal Importe As Decimal, ByVal Operacion As CapaDatosProcesos.PaymentGatewayManager.Operacion, ByVal Referencia As String) As Handys.ProtoGetTransaccionVentaPasarelaEnAndroid
  ''' <summary>The operation the handheld's gateway made, read from its answer (Nothing when unreadable).</summary>
  Function bCreateTransaccionDeRespuestaFromPasarelaEnAndroid(ByVal Respuesta As String) As CapaDatosProcesos.PaymentGatewayManager.PaymentData
End Interface
