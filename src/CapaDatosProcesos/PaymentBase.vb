''' <summary>
''' Contract for a disposable payment-gateway driver. It is set up from a gateway configuration row,
''' a printer row and a message emitter, and then charges, voids, refunds, cancels and prints
''' receipts. It also exposes its IPaymentGateway and its gateway type.
''' </summary>
Public Interface PaymentBase
  Inherits IDisposable

  Sub Inicializar(ByVal configuracion As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow, ByVal impresora As CapaDatos.DsImpresoras.ImpresorasRow, ByVal emisor As CapaUtil.IEmisorMensajes)
  Property Pasarela As IPaymentGateway
  ReadOnly Property Tipo As PaymentGatewayManager.TipoPasarela
  Function Cobrar(ByVal ticket As Decimal, ByVal fecha As Date, ByVal importe As Decimal, ByVal propina As Decimal, ByVal referencia As String, ByVal imprimir As Boolean) As Boolean
  Sub Anular(ByVal ticket As Decimal, ByVal fecha As Date, ByVal importe As Decimal)
  Function Devolver(ByVal fecha As Date, ByVal importe As Decimal, ByVal historico As CapaDatos.DsVisaHistorico.Visa_HistoricoRow) As Boolean
  Sub Cancelar()
  Sub ImprimirComprobante(ByVal historico As CapaDatos.DsVisaHistorico.Visa_HistoricoRow)

End Interface
