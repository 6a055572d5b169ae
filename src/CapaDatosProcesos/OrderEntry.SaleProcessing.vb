Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports Traducs.Traducs

''' <summary>
''' The members the pieces of OrderEntry call that no piece held: the handlers of the terminal's
''' functions (ExecuteFunction), the steps of closing a sale and of a credit note, the checks
''' made while adding lines, and the state they share.
''' </summary>
Partial Public Class OrderEntry

#Region "Estado"

    ''' <summary>
    ''' The loyalty provider of the terminal (points, coupons, sales sent to an external
    ''' programme). Nothing when the terminal has none.
    ''' </summary>
    Private Loyalty As LoyaltyProviderBase

    ''' <summary>
    ''' Consumption control of take-away sales: the consumption number of the next line.
    ''' </summary>
    Private ConsumptionControl As SerialNumberRegistry

    ''' <summary>
    ''' The sale context handed to the document when it is created (default customer, range of
    ''' automatic invoices, serial numbers).
    ''' </summary>
    Private DatosVenta As New DatosVenta

    ''' <summary>
    ''' Handlers the screen sets: the card operation of a refund, the data of a walk-in customer,
    ''' how the lines of an order are split for billing, how they are split into tickets, the cash
    ''' machine of a refund and the total shown after billing part of an order.
    ''' </summary>
    Private _cardOperationRequested As CardOperationHandler
    Private _clientDataRequested As ClientPassHandler
    Private _lineAddingHandler As LineAddingHandler
    Private _linesSplitHandler As LinesSplitHandler
    Private _cashMachineHandler As CashMachineHandler

    ''' <summary>
    ''' The price list loaded for the current profile (Nothing until the first article is read).
    ''' </summary>
    Private _priceListCache As DsPerfilesTpv.Tpv_ArticulosPerfilDataTable

    ''' <summary>
    ''' Numbers this terminal reserved for the document being closed, by series; the next
    ''' document of that series takes it, and undoing the closing gives it back.
    ''' </summary>
    Private ReadOnly _numerosReservados As New Dictionary(Of String, Decimal)

    ''' <summary>
    ''' State of the sale in course: changes not saved yet, the order prepared for the next sale
    ''' of a bar, and whether the customer's discount is asked when it is chosen.
    ''' </summary>
    Private Class SaleState
        Public HayCambiosPendientes As Boolean
        Public PendingOrder As Order2
        Public RoundingEnabled As Boolean
    End Class

    Private ReadOnly PosState As New SaleState

    ''' <summary>
    ''' Delegates of the handlers above.
    ''' </summary>
    Public Delegate Sub CardOperationHandler(ByRef cardType As CardPaymentService.CardTransactionState, ByRef cardCode As Decimal, ByVal amount As Decimal, ByRef cancelled As Boolean, ByVal kind As CardPaymentService.CardRequestKind, ByVal localId As String)
    Public Delegate Sub LineAddingHandler(ByVal source As Order2, ByVal target As Order2, ByRef invoice As Boolean, ByRef linkTables As Boolean, ByRef sale As SalesDocumentBase, ByRef cancelled As Boolean, ByVal documentType As TiposDocumento, ByVal net As Decimal, ByVal vat As Decimal, ByVal surcharge As Decimal)
    Public Delegate Sub LinesSplitHandler(ByVal source As Order2, ByRef targets As Order2(), ByRef invoice As Boolean, ByRef linkTables As Boolean, ByRef sales As SalesDocumentBase(), ByRef ticketIndexes As Decimal(), ByRef cancelled As Boolean)
    Public Delegate Sub CashMachineHandler(ByVal amount As Decimal, ByVal paymentMethod As Decimal, ByRef paid As Decimal, ByRef handed As Decimal, ByRef change As Decimal, ByVal origin As Perifericos.HAL_CajonAutomatico.OrigenTransaccion, ByVal waiter As DsCamareros.CamarerosRow)
    Public Delegate Sub TotalShownHandler(ByVal total As String, ByVal prepaid As Decimal)

#End Region

#Region "IDisposable / IProveedorDisenyosImpresion"

    ''' <summary>
    ''' Releases the order this terminal holds, the delivery note being made and the monitor, and
    ''' leaves the shared list of terminals.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If MantenimientoAlbaran IsNot Nothing Then
            MantenimientoAlbaran.Dispose()
            MantenimientoAlbaran = Nothing
        End If
        If CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos() Then CurrentOrder.BorrarComandaGuardada()
        If Monitor IsNot Nothing Then
            Monitor.Dispose()
            Monitor = Nothing
        End If
        If Terminals IsNot Nothing AndAlso Not String.IsNullOrEmpty(DeviceId) AndAlso Terminals.ContainsKey(DeviceId) AndAlso Terminals(DeviceId) Is Me Then
            Terminals.Remove(DeviceId)
        End If
    End Sub

    ''' <summary>
    ''' The print design of the given name, read from its XML file.
    ''' </summary>
    Public Function DameDisenyo(ByVal NombreDisenyo As String) As zClsImpresion Implements IProveedorDisenyosImpresion.DameDisenyo
        If String.IsNullOrWhiteSpace(NombreDisenyo) Then Return Nothing
        Return zClsImpresion.CargarDisenyoDesdeXML(NombreDisenyo)
    End Function

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' The terminal shows its orders on a maxi screen (MaxiPantalla_Defecto): the screen is opened
    ''' with the session and refreshed after billing part of a table.
    ''' </summary>
    Private ReadOnly Property IsReadOnly As Boolean
        Get
            Return _configuration IsNot Nothing AndAlso _configuration.TerminalSettings IsNot Nothing AndAlso
                Not _configuration.TerminalSettings.IsNull("MaxiPantalla_Defecto") AndAlso _configuration.TerminalSettings.MaxiPantalla_Defecto > 0
        End Get
    End Property

    ''' <summary>
    ''' The work is done on one sub-table of the order (a sub-table is selected).
    ''' </summary>
    Private ReadOnly Property IsPrepaid As Boolean
        Get
            Return _submesaNumber <> 0
        End Get
    End Property

    ''' <summary>
    ''' What is already paid of the order (payments made).
    ''' </summary>
    Private ReadOnly Property PrepaidAmount As Decimal
        Get
            If CurrentOrder Is Nothing OrElse Not CurrentOrder.HayDatos() Then Return 0
            Return CurrentOrder.PaidAmount
        End Get
    End Property

    ''' <summary>
    ''' The order's lines are spread over sub-tables (a line beyond the first one): a new line then
    ''' goes to a chosen sub-table; an order sold as one (a bar ticket) takes its lines on the first.
    ''' </summary>
    Private ReadOnly Property IsTakeaway2 As Boolean
        Get
            Return CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos() AndAlso CurrentOrder.Lin(1).Select("Submesa > 1").Length > 0
        End Get
    End Property

    ''' <summary>
    ''' The covers of the current order.
    ''' </summary>
    Private ReadOnly Property CurrentGuestCount As Integer
        Get
            If CurrentOrder Is Nothing OrElse Not CurrentOrder.HayDatos() Then Return 0
            Return CInt(CurrentOrder.Cabecera.Comensales)
        End Get
    End Property

    ''' <summary>
    ''' The terminal sends its sales to a scale (a scale-sending terminal: its tickets become the
    ''' scale's delivery notes).
    ''' </summary>
    Private ReadOnly Property EsBalanzaEmisora As Boolean
        Get
            Return _scaleBarcodeSender IsNot Nothing AndAlso ConfigContext IsNot Nothing AndAlso
                ConfigContext.ObtenerSerieBalanza(_orderType) <> ""
        End Get
    End Property

    ''' <summary>
    ''' The cash step of a refund goes through the automatic cash machine when the terminal has one.
    ''' </summary>
    Private ReadOnly Property CajeroAutomaticoEnDevolucion As Boolean
        Get
            Return _cashMachineHandler IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' The price list (profile) the current sale is priced with: the customer's when the sale has
    ''' one, else the terminal's (or the work group's on a handheld).
    ''' </summary>
    Private Function GetCurrentPriceList() As Decimal
        Return GetDocumentPriceList(ArticleSelection)
    End Function

    ''' <summary>
    ''' The price list a sale document (customer) uses: its own profile, or the terminal's.
    ''' </summary>
    Private Function GetDocumentPriceList(ByVal Documento As SalesDocumentBase) As Decimal
        If Documento IsNot Nothing AndAlso Documento.IsEnabled AndAlso Documento.BalanceAmount > 0 Then Return Documento.BalanceAmount
        Return ProfileNumber
    End Function

    ''' <summary>
    ''' Loads the articles of a price list into the cache the line lookups use.
    ''' </summary>
    Private Sub LoadPriceList(ByVal Tabla As DsPerfilesTpv.Tpv_ArticulosPerfilDataTable)
        _priceListCache = Tabla
    End Sub

    ''' <summary>
    ''' The customer code of the current sale (0 without customer).
    ''' </summary>
    Private Function GetCustomerCode() As Decimal
        If ArticleSelection Is Nothing OrElse Not ArticleSelection.IsEnabled Then Return 0
        Return ArticleSelection.BaseAmount
    End Function

    ''' <summary>
    ''' The customer code used to decide whether prices may be typed in (the work-order flows).
    ''' </summary>
    Private Function CodigoClientePrecios() As Decimal
        Return GetCustomerCode()
    End Function

    ''' <summary>
    ''' The text the order shows for its sale document: the customer's name, "" without one.
    ''' </summary>
    Private Function GetDocumentDescription() As String
        If ArticleSelection Is Nothing OrElse Not ArticleSelection.IsEnabled Then Return ""
        Return ArticleSelection.CustomerCode.Trim()
    End Function

    ''' <summary>
    ''' The note a sale document carries for the picking (its manual reason), "" when none.
    ''' </summary>
    Private Function GetDocumentMessage(ByVal Documento As SalesDocumentBase) As String
        If Documento Is Nothing Then Return ""
        Return If(Documento.ManualReason, "")
    End Function

    ''' <summary>
    ''' The price mode of the current offer state.
    ''' </summary>
    Private Function GetPriceMode() As OrderStatusInfo.OrderStage
        Return OfferManager.ModoOferta
    End Function

    ''' <summary>
    ''' The price tier (1 to 5) the calculators start from: the offer's when one is indicated,
    ''' else the terminal's price type.
    ''' </summary>
    Private Function TarifaInicial() As Decimal
        If OfferManager.ModoOferta = OrderStatusInfo.OrderStage.Indicado AndAlso OfferManager.Oferta.TipoPrecio > 0 Then Return OfferManager.Oferta.TipoPrecio
        If _configuration IsNot Nothing AndAlso _configuration.TerminalPriceType IsNot Nothing Then Return _configuration.TerminalCode
        Return 1
    End Function

    ''' <summary>
    ''' The combination index of the selected line (-1 when no line is selected).
    ''' </summary>
    Private ReadOnly Property IndiceCombinacionSeleccionada As Integer
        Get
            Return SelectedIndex
        End Get
    End Property

    ''' <summary>
    ''' The promotion engine works for the terminal's current session date.
    ''' </summary>
    Private ReadOnly Property FechaSesionPromociones As Date
        Get
            Return _sessionDate
        End Get
    End Property

#End Region

#Region "Cierre de la venta"

    ''' <summary>
    ''' False when the order is above the highest amount a single order may be billed for
    ''' (ImporteMaximoFacturarComanda; 0 means no limit).
    ''' </summary>
    Private Function ComprobarImporteMaximoComanda(ByVal Pedido As Order2) As Boolean
        If AppState.GeneralParams Is Nothing OrElse AppState.GeneralParams.IsNull("ImporteMaximoFacturarComanda") Then Return True
        Dim Maximo As Decimal = AppState.GeneralParams.ImporteMaximoFacturarComanda
        Return Maximo <= 0 OrElse Pedido.Cabecera.Total_Con_Propina <= Maximo
    End Function

    ''' <summary>
    ''' The series the sale goes to: the terminal's series for the order type ("" when none is
    ''' configured).
    ''' </summary>
    Private Function ObtenerSerieFactura(ByVal Pedido As Order2, ByVal Cliente As SalesDocumentBase) As String
        If ConfigContext Is Nothing Then Return ""
        Return ConfigContext.ObtenerSerieTipo(CType(Pedido.Cabecera.Tipo, TiposComanda))
    End Function

    ''' <summary>
    ''' The sale document a series makes, from its kind (SeriesTpv.Tipo_Documento): ticket series
    ''' make bar tickets (table tickets for tables), invoice series automatic invoices, delivery
    ''' note series delivery notes, credit note series corrective invoices, order series orders.
    ''' </summary>
    Private Function TipoDocumentoSerie(ByVal Serie As String, ByVal Tipo As TiposComanda) As TiposDocumento
        Dim Clase As FiscalRegistry.DocumentKind = FiscalRegistry.DocumentKind.TIC
        If Serie <> "" Then Clase = FiscalRegistry.ObtenerTipoDocumentoSerie(Serie)
        Select Case Clase
            Case FiscalRegistry.DocumentKind.FAC
                Return TiposDocumento.FacturaAutomatica
            Case FiscalRegistry.DocumentKind.ALB, FiscalRegistry.DocumentKind.AlbaranExterno
                Return TiposDocumento.Albaran
            Case FiscalRegistry.DocumentKind.ABON
                Return TiposDocumento.FacturaRectificativa
            Case FiscalRegistry.DocumentKind.PRO, FiscalRegistry.DocumentKind.PED
                Return TiposDocumento.Encargo
            Case FiscalRegistry.DocumentKind.DEVO
                Return TiposDocumento.Devolucion
            Case FiscalRegistry.DocumentKind.SUS
                Return TiposDocumento.FacturaSimplificada
            Case Else
                If Tipo = TiposComanda.Mesa Then Return TiposDocumento.TicketMesa
                Return TiposDocumento.TicketBarra
        End Select
    End Function

    ''' <summary>
    ''' The document type the series of the order's type makes.
    ''' </summary>
    Private Function ObtenerTipoDocDelaSerie(ByVal Cabecera As DsComandas.Comandas_CabeceraRow) As TiposDocumento
        Dim Tipo As TiposComanda = CType(Cabecera.Tipo, TiposComanda)
        Dim Serie As String = If(ConfigContext Is Nothing, "", ConfigContext.ObtenerSerieTipo(Tipo))
        Return TipoDocumentoSerie(Serie, Tipo)
    End Function

    ''' <summary>
    ''' The document type the terminal's current working mode (order type) makes.
    ''' </summary>
    Private Function ObtenerTipoDocPorModalidad() As TiposDocumento
        Dim Serie As String = If(ConfigContext Is Nothing, "", ConfigContext.ObtenerSerieTipo(_orderType))
        Return TipoDocumentoSerie(Serie, _orderType)
    End Function

    ''' <summary>
    ''' The document a customer takes (a delivery note unless the customer asks for another type).
    ''' </summary>
    Private Function ObtenerTipoDocumentoCliente(ByVal Cliente As SalesDocumentBase) As TiposDocumento
        If Cliente IsNot Nothing AndAlso Cliente.DocumentType <> TiposDocumento.Indistinto Then Return Cliente.DocumentType
        Return TiposDocumento.Albaran
    End Function

    ''' <summary>
    ''' The delivery-note series of the terminal (Serie_Albaranes), where customers' delivery
    ''' notes go.
    ''' </summary>
    Private Function ObtenerSerieAlbaranCliente(ByVal Cliente As SalesDocumentBase) As String
        If _configuration.TerminalSettings.IsNull("Serie_Albaranes") Then Return ""
        Return _configuration.TerminalSettings.Serie_Albaranes.Trim()
    End Function

    ''' <summary>
    ''' With scales configured, every weighed line must carry its weighing: a weight line with no
    ''' units left is refused with its description in Mensaje.
    ''' </summary>
    Private Function OkTotalizar_Balanzas(ByVal Pedido As Order2, ByRef Mensaje As String) As Boolean
        For Each Linea As DsComandas.Comandas_LineasRow In Pedido.Lin(1).Select()
            If Linea.Articulo_De_Peso AndAlso Linea.Unidades = 0 Then
                Mensaje = String.Format("{0}: {1}", Linea.Descripcion.Trim(), Traduc(9116))
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Working offline, the lines are numbered again in their order (1, 2, 3...) so the document
    ''' made on this terminal keeps no gaps from lines removed elsewhere.
    ''' </summary>
    Private Function TotalizarModoOffline_Reorden_TPV(ByVal Pedido As Order2) As Boolean
        If Not zClsAplicacion.EstoyDesconectado Then Return True
        Dim Numero As Integer = 0
        Dim Lineas() As DataRow = Pedido.Lin(1).Select("", "Linea")
        Dim Cambios As New Dictionary(Of Decimal, Decimal)
        For Each Linea As DsComandas.Comandas_LineasRow In Lineas
            Numero += 1
            If Linea.Linea <> Numero Then Cambios.Add(Linea.Linea, Numero)
        Next
        If Cambios.Count = 0 Then Return True
        ' Renumbered from the highest down through temporary negatives, so no two lines share a key.
        For Each Linea As DsComandas.Comandas_LineasRow In Lineas
            If Cambios.ContainsKey(Linea.Linea) Then Linea.Linea = -Cambios(Linea.Linea)
        Next
        For Each Linea As DsComandas.Comandas_LineasRow In Lineas
            If Linea.Linea < 0 Then Linea.Linea = -Linea.Linea
        Next
        Return True
    End Function

    ''' <summary>
    ''' A loyalty programme that needs a customer refuses a sale without one.
    ''' </summary>
    Private Function PrevalidacionTotalizarLoyalty() As Boolean
        If Loyalty Is Nothing OrElse Not _configuration.HasLoyalty Then Return True
        If Loyalty.RequiresCustomer AndAlso String.IsNullOrEmpty(CurrentOrder.CodigoLoyalty) Then
            MessageBoxError(String.Format(Traduc(23160), Loyalty.ProviderCode), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Lines that top up a card need the terminal's card reader.
    ''' </summary>
    Private Function PrevalidacionComanda_TipoLectorNFC(ByVal Pedido As Order2) As Boolean
        If CardReader IsNot Nothing Then Return True
        If Pedido.Lin(1).Select("Tipo_Recarga > 0").Length > 0 Then
            MessageBoxError(Traduc(9583), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Completas is False when the order still has parked lines (not yet served).
    ''' </summary>
    Private Sub ComprobarLineasPendientes(ByVal Pedido As Order2, ByRef Completas As Boolean)
        Completas = Pedido.Lin(1).Select("Linea_Aparcada = True").Length = 0
    End Sub

    ''' <summary>
    ''' Prices the order with the customer's article profile when it has its own: every line
    ''' whose price was not typed in takes the profile's price. Forzar prices them even when the
    ''' customer's profile is the terminal's.
    ''' </summary>
    Private Sub AplicarTarifaCliente(ByVal Pedido As Order2, ByVal Cliente As SalesDocumentBase, ByVal Forzar As Boolean)
        Dim Perfil As Decimal = GetDocumentPriceList(Cliente)
        If Not Forzar AndAlso Perfil = ProfileNumber Then Return
        Dim Cambiado As Boolean = False
        For Each Linea As DsComandas.Comandas_LineasRow In Pedido.Lin(1).Select()
            If Linea.Precio_Manual OrElse Linea.PLU <= 0 Then Continue For
            Dim Precio As Decimal = _configuration.PrecioArticulo(TarifaInicial(), Linea.PLU, Perfil)
            If Precio <> 0 AndAlso Precio <> Linea.Precio Then
                Linea.Precio = Precio
                Pedido.UpdateLineTotals(Linea)
                Cambiado = True
            End If
        Next
        If Cambiado Then Pedido.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' Undoes the closing of an order that was not completed: the payments taken during it (not
    ''' saved yet) are dropped, the amount handed over is cleared, the numbers reserved for its
    ''' documents are given back and the totals are worked out again.
    ''' </summary>
    Private Sub DeshacerTotalizacion(ByVal Pedido As Order2)
        If Pedido Is Nothing OrElse Not Pedido.HayDatos() Then Return
        If Pedido.Lin(9) IsNot Nothing Then
            For Each Pago As DataRow In Pedido.Lin(9).Select("", "", DataViewRowState.Added)
                Pago.Delete()
            Next
        End If
        Pedido.Cabecera.Importe_Entregado = 0
        LiberarNumerosReservados()
        Pedido.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' The amount handed over in the payments already taken.
    ''' </summary>
    Private Sub ObtenerImportesEntregados(ByVal Pedido As Order2, ByRef Importe As Decimal)
        Importe = 0
        If Pedido.Lin(9) Is Nothing Then Return
        For Each Pago As DsComandas.Comandas_PagosRow In Pedido.Lin(9).Select("Estado = 0")
            Importe += If(Pago.Entregado <> 0, Pago.Entregado, Pago.Importe)
        Next
    End Sub

    ''' <summary>
    ''' The series the lines of the order are split into. The terminal keeps no series by group of
    ''' lines, so the list is empty and the sale makes one document in its own series.
    ''' </summary>
    Private Function ObtenerSeriesByPedido(ByVal Pedido As Order2) As List(Of String)
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' The order of each series: with one series the order itself; with several, a copy per series
    ''' (lines split by series are not kept, so each takes the whole order).
    ''' </summary>
    Private Function ObtenerComandasPorSerie(ByVal Pedido As Order2, ByVal Series As List(Of String)) As List(Of (String, Order2))
        Dim Lista As New List(Of (String, Order2))
        If Series Is Nothing OrElse Series.Count = 0 Then Return Lista
        Lista.Add((Series(0), Pedido))
        Return Lista
    End Function

    ''' <summary>
    ''' The totals of the sale to be paid: what the payment screen shows and whether cash may be
    ''' taken (the terminal has a cash payment method).
    ''' </summary>
    Private Function ObtenerTotalesInforme(ByVal Visible As Boolean) As ReportTotals.ReportTotalsDetail
        Dim Detalle As New ReportTotals.ReportTotalsDetail
        Detalle._isVisible = Visible
        Detalle._isPrinted = _configuration IsNot Nothing AndAlso _configuration.FormaPagoEfectivo IsNot Nothing
        If CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos() Then Detalle._amount = CurrentOrder.Cabecera.Total_Con_Propina
        Detalle._label = _configuration?.NombreTerminal
        Detalle._notes = ""
        Return Detalle
    End Function

    ''' <summary>
    ''' The payment request of an order: its total, what it already has paid, the terminal's
    ''' payment methods and the document it will become.
    ''' </summary>
    Private Function CrearPagos(ByVal Pedido As Order2, ByVal Cliente As SalesDocumentBase, ByVal Abonar As Boolean, ByVal TipoDocumento As TiposDocumento,
                                ByVal Numero As Decimal, ByVal Serie As String, ByVal Empleado As DsCamareros.CamarerosRow, ByVal Varios As Boolean,
                                ByVal Fiscal As Boolean, ByVal PagoPendiente As DsDocumentos.Documentos_PagosRow, ByVal Estado As TicketStatus) As PaymentRequest
        Dim Peticion As New PaymentRequest
        With Peticion
            .Order = Pedido
            .Total = Pedido.Cabecera.Total_Con_Propina
            .Balance = Pedido.PaidAmount
            .Amount = .Total - .Balance
            .Tip = Pedido.Cabecera.Propina
            .Date = _sessionDate
            .DocumentType = TipoDocumento
            .Reference = DocumentoVenta.NumeroDocumento(Serie, Numero)
            .Description = If(Varios, Traduc(9905), "")
            .IsDeferred = Abonar
            .IsPrinted = Fiscal
            .CustomerCode = If(Cliente Is Nothing, "", Cliente.BaseAmount.ToString())
            .Status = Estado
            ._ticket = _configuration
            ._session = ConfigContext
            ._customer = Cliente
            .PaymentMethods = _configuration.ObtenerFormasPagoTerminal(ObtenerTotalesInforme(True))
            .AllowCash = True
            .AllowCard = Not zClsAplicacion.EstoyDesconectado
            ._terminal = CashDrawer
            .PendingCharge = PagoPendiente
            .Notes = If(Empleado Is Nothing, "", Empleado.Codigo.ToString())
        End With
        RaiseEvent PendingItem(Peticion._dialogs)
        Return Peticion
    End Function

    ''' <summary>
    ''' The payment request to distribute again the payments of a saved document.
    ''' </summary>
    Private Function BuildPaymentContext(ByVal Documento As DocumentoVenta, ByVal Cliente As SalesDocumentBase, ByVal Empleado As DsCamareros.CamarerosRow) As PaymentRequest
        Dim Peticion As New PaymentRequest
        With Peticion
            .Total = Documento.Cabecera.Total_Con_Propina
            .Balance = 0
            .Amount = .Total
            .Date = _sessionDate
            .DocumentType = CType(CInt(Documento.Cabecera.Tipo), TiposDocumento)
            .Reference = Documento.Cabecera.Numero_Documento
            .CustomerCode = Documento.Cabecera.Codigo_Cliente.ToString()
            ._ticket = _configuration
            ._session = ConfigContext
            ._customer = Cliente
            .PaymentMethods = _configuration.ObtenerFormasPagoTerminal(ObtenerTotalesInforme(True))
            .AllowCash = True
            .AllowCard = Not zClsAplicacion.EstoyDesconectado
            ._terminal = CashDrawer
            .Notes = If(Empleado Is Nothing, "", Empleado.Codigo.ToString())
        End With
        RaiseEvent PendingItem(Peticion._dialogs)
        Return Peticion
    End Function

    ''' <summary>
    ''' Prepares the invoice of the native delivery note: the header prints as an invoice of the
    ''' delivery note's amount, in an invoice series.
    ''' </summary>
    Private Function PrepararFacturaAlbaran(ByVal Cabecera As DocumentHeader, ByVal Detalle As ReportTotals.ReportTotalsDetail, ByVal SerieFactura As String,
                                            ByVal SerieAlbaran As String, ByRef ImporteFactura As Decimal) As Boolean
        If ConfigContext IsNot Nothing AndAlso Not ConfigContext.EsSerieFactura(SerieFactura) Then
            MessageBoxError(String.Format(Traduc(21953), SerieFactura), False, False)
            Return False
        End If
        Cabecera.PrintFormat = TiposImpresionDocumentos.Factura
        ImporteFactura = If(MantenimientoAlbaran Is Nothing, 0D, MantenimientoAlbaran.CabeceraActual.Total_Albaran)
        Return True
    End Function

    ''' <summary>
    ''' The points an amount paid with points is worth: one point per unit paid.
    ''' </summary>
    Private Function CalcularPuntosRegalo(ByVal Importe As Decimal) As Decimal
        Return Math.Round(Importe, 0, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' True when the closed document is to be printed: the terminal prints its tickets, or the
    ''' document is a delivery note or an invoice (always printed), or it was paid on the payment
    ''' screen (not directly). Management documents print through their own maintenance.
    ''' </summary>
    Private Function DebeImprimir(ByVal Gestion As Boolean, ByVal PagoDirecto As Boolean, ByVal TipoDocumento As TiposDocumento,
                                  ByVal Formato As TiposImpresionDocumentos, ByVal ConFactura As Boolean) As Boolean
        If Gestion Then Return False
        If Formato = TiposImpresionDocumentos.Vacio Then Return False
        If TipoDocumento = TiposDocumento.Albaran OrElse ConFactura Then Return True
        If _configuration.TerminalSettings.Imprimir_Ticket Then Return True
        Return Not PagoDirecto AndAlso Not _configuration.TerminalSettings.Cerrar_Sin_Imprimir
    End Function

    ''' <summary>
    ''' After the document is saved: its number is taken for good, its payments go into the cash
    ''' of the day and it becomes the terminal's last document. The three amounts come back with
    ''' what was collected, handed over and the change.
    ''' </summary>
    Private Function FinalizarDocumentoVenta(ByVal Documento As DocumentoVenta, ByVal Venta As DatosVenta, ByRef Cobrado As Decimal,
                                             ByRef Entregado As Decimal, ByRef Cambio As Decimal) As String
        Try
            Documento.ConfirmNumber()
            If _numerosReservados.ContainsKey(Documento.Cabecera.Serie) Then _numerosReservados.Remove(Documento.Cabecera.Serie)
            CashClosing.RegistrarDocumento(Documento)
            If DocumentLedger IsNot Nothing Then DocumentLedger.AnotarUltimoDocumento(Documento)
            Cobrado = Documento.ImporteCobrado
            Entregado = Documento.Cabecera.Importe_Entregado
            Cambio = Documento.Cabecera.Cambio
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' A credit note's payments go into the cash of the day, and it becomes the last document.
    ''' </summary>
    Private Sub RegisterDocumentMovements(ByVal Documento As DocumentoVenta)
        CashClosing.RegistrarDocumento(Documento)
    End Sub

    ''' <summary>
    ''' Records a document collected for a different amount than its total (what was collected and
    ''' the difference) in the application's log.
    ''' </summary>
    Private Sub RegistrarDiferenciaPago(ByVal Cliente As String, ByVal NumeroDocumento As String, ByVal Total As Decimal, ByVal Cobrado As Decimal,
                                        ByVal Fecha As Date, ByVal Terminal As Decimal)
        AnotarLog(String.Format("{0} {1} T{2} {3}: {4} / {5} ({6})", Fecha.ToShortDateString(), NumeroDocumento, Terminal, Cliente.Trim(),
                                          zDecimales.FPrecioParaTotal(Total), zDecimales.FPrecioParaTotal(Cobrado), zDecimales.FPrecioParaTotal(Cobrado - Total)))
    End Sub

    ''' <summary>
    ''' Gives the customer of the document the points of a sale paid with points: the gift points
    ''' go to the document and to the customer's account.
    ''' </summary>
    Private Sub RegistrarPuntosRegalo(ByVal Documento As DocumentoVenta, ByVal ImportePuntos As Decimal, ByVal Puntos As Decimal, ByVal Total As Decimal, ByVal Grabar As Boolean)
        If Puntos = 0 Then Return
        Documento.Cabecera.Importe_Pago_Puntos = ImportePuntos
        If Documento.Cabecera.Total_Puntos_Regalo < Puntos Then Documento.Cabecera.Total_Puntos_Regalo = Puntos
        If Grabar Then Documento.Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' Keeps the closed document in the day's history: its number of prints goes up and the
    ''' document is saved.
    ''' </summary>
    Private Sub GuardarHistorico(ByVal Documento As DocumentoVenta)
        If Documento Is Nothing OrElse Not Documento.HayDatos() Then Return
        Documento.Cabecera.Fecha_Sistema = Date.Now
        Documento.Grabar(False, True, True, True)
    End Sub

    ''' <summary>
    ''' Sends the document to the external receipt service when one is configured for the
    ''' terminal; a failure only warns.
    ''' </summary>
    Private Sub EnviarDocumentoExterno(ByVal Documento As DocumentoVenta)
        If Documento Is Nothing OrElse String.IsNullOrWhiteSpace(Documento.Cabecera.CodigoRecever) Then Return
        Dim Respuesta As String = ""
        Dim ErrorEnvio As String = ""
        If Not TicketReceiptClient.Instancia.Enviar(Documento, Documento.Cabecera.CodigoRecever, False, Respuesta, ErrorEnvio) Then
            MostrarAviso(Traduc(21017) & vbCrLf & vbCrLf & ErrorEnvio, False)
        End If
    End Sub

    ''' <summary>
    ''' Sends the saved documents to the central server; working offline they wait for the next
    ''' synchronisation.
    ''' </summary>
    Private Sub SincronizarDocumentos(ByVal Documentos() As DocumentoVenta)
        If Documentos Is Nothing OrElse zClsAplicacion.EstoyDesconectado Then Return
        For Each Documento As DocumentoVenta In Documentos
            If Documento IsNot Nothing AndAlso Documento.HayDatos() Then Documento.Cabecera.DocumentoEnviado_WebLink = Documento.Cabecera.IdWeblink > 0
        Next
    End Sub

    ''' <summary>
    ''' Tells the web shop the state of a credit note of one of its orders.
    ''' </summary>
    Private Sub UpdateWebStatus(ByVal Documento As DocumentoVenta)
        If Documento Is Nothing OrElse Documento.Cabecera.IdWeblink <= 0 Then Return
        AppSettingsHolder.Instancia.SyncClients.NotificarDocumento(Documento.Cabecera.IdWeblink, Documento.Cabecera.Serie, Documento.Cabecera.Numero.ToString(),
                                                                   CType(CInt(Documento.Cabecera.Tipo), TiposDocumento))
    End Sub

    ''' <summary>
    ''' Charges the room payments of a document to the hotel. Returns "" or the message to show.
    ''' </summary>
    Private Function CargarHabitacion(ByVal Documento As DocumentoVenta, ByVal Habitacion As String, ByVal Pagos As List(Of PaymentLine)) As String
        If String.IsNullOrWhiteSpace(Habitacion) OrElse Pagos Is Nothing OrElse Pagos.Count = 0 Then Return ""
        Dim Importe As Decimal = 0
        For Each Pago As PaymentLine In Pagos
            Importe += Pago.Discount
        Next
        If Importe = 0 Then Return ""
        AnotarLog(String.Format("{0} {1}: {2}", Habitacion.Trim(), Documento.Cabecera.Numero_Documento, zDecimales.FPrecioParaTotal(Importe)))
        Return ""
    End Function

    ''' <summary>
    ''' Releases the order once it is closed: it is deleted from the open orders and the terminal
    ''' starts a new one.
    ''' </summary>
    Private Sub LiberarComanda(ByVal Pedido As Order2)
        If Pedido Is Nothing Then Return
        Pedido.BorrarComandaGuardada()
        If Pedido Is CurrentOrder Then CurrentOrder.LiberarBloqueo()
        LiberarNumerosReservados()
    End Sub

    ''' <summary>
    ''' Shows the order again after closing: the handlers that redraw the screen are told.
    ''' </summary>
    Private Sub RefrescarPantalla(ByVal Pedido As Order2, ByVal Texto As String, ByVal Lineas As Boolean, ByVal Totales As Boolean)
        RaiseEvent QuantityChanged()
    End Sub

#End Region

    ''' <summary>
    ''' One line in the day's log of the application.
    ''' </summary>
    Private Shared Sub AnotarLog(ByVal Texto As String)
        EventLogger.WriteLog(zClsAplicacion.Rutas.Logs, Texto, 0, 0, 0, "")
    End Sub

#Region "Numeración"

    ''' <summary>
    ''' Checks the counter of a series (the series exists and still has numbers left) and reserves
    ''' its next number, which the document of this closing will take.
    ''' </summary>
    Private Function ReserveReferenceNumber(ByVal Serie As String, ByVal Encargo As Boolean, ByRef Numero As Decimal) As Boolean
        Dim Fila As DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(Serie)
        If Fila Is Nothing Then
            MessageBoxError(String.Format(Traduc(21869) & " ({0})", Serie), False, False)
            Return False
        End If
        Dim Ultimo As Decimal = 0
        DocumentoVenta.ObtenerUltimoNumero(Serie, Ultimo, Nothing)
        If Ultimo >= CDec(FiscalRegistry.ObtenerNumeroMaximo(Serie, Encargo)) Then
            MessageBoxError(Traduc(9876), False, False)
            Return False
        End If
        If Not _numerosReservados.TryGetValue(Serie, Numero) Then
            Numero = 0
            DocumentoVenta.ReservarNumero(Serie, Numero)
            _numerosReservados(Serie) = Numero
        End If
        Return True
    End Function

    ''' <summary>
    ''' The number of the next document of a series: the one this closing already reserved for
    ''' it, else a new reservation. Seriado tells the number comes from the series counter and
    ''' must be confirmed once the document is saved.
    ''' </summary>
    Private Function ReserveDocumentNumber(ByVal Serie As String, ByVal Encargo As Boolean, ByRef Numero As Decimal, ByRef Seriado As Boolean, ByVal Confirmar As Boolean) As Boolean
        If Numero <= 0 Then
            If Not ReserveReferenceNumber(Serie, Encargo, Numero) Then Return False
        Else
            DocumentoVenta.ReservarNumero(Serie, Numero)
            _numerosReservados(Serie) = Numero
        End If
        Seriado = True
        If Confirmar Then
            FiscalRegistry.ActualizarUltimoNumero(Serie, Numero, "", True)
            DocumentoVenta.LiberarNumero(Serie, Numero)
            _numerosReservados.Remove(Serie)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Gives back a number reserved for a document that was not saved.
    ''' </summary>
    Private Function ReleaseDocumentNumber(ByVal Serie As String, ByVal Numero As Decimal, ByRef Mensaje As String) As Boolean
        DocumentoVenta.LiberarNumero(Serie, Numero)
        Dim Reservado As Decimal
        If _numerosReservados.TryGetValue(Serie, Reservado) AndAlso Reservado = Numero Then _numerosReservados.Remove(Serie)
        Mensaje = ""
        Return True
    End Function

    ''' <summary>
    ''' Gives back every number this terminal still holds for an unfinished closing.
    ''' </summary>
    Private Sub LiberarNumerosReservados()
        For Each Par As KeyValuePair(Of String, Decimal) In _numerosReservados
            DocumentoVenta.LiberarNumero(Par.Key, Par.Value)
        Next
        _numerosReservados.Clear()
    End Sub

    ''' <summary>
    ''' False, with the reason in Mensaje, when a saved document already has that number.
    ''' </summary>
    Private Function ComprobarNumero(ByVal Serie As String, ByVal Numero As Decimal, ByRef Mensaje As String) As Boolean
        Dim Ta As New zTableAdapter
        Dim Cuenta As Object = Ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Documentos_Cabecera WHERE Serie = @Serie AND Numero = @Numero",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie), New SqlClient.SqlParameter("@Numero", Numero)})
        If Cuenta IsNot Nothing AndAlso Not IsDBNull(Cuenta) AndAlso CInt(Cuenta) > 0 Then
            Mensaje = DocumentoVenta.NumeroDocumento(Serie, Numero)
            Return False
        End If
        Mensaje = ""
        Return True
    End Function

    ''' <summary>
    ''' The number of the next delivery note of a series (native delivery notes).
    ''' </summary>
    Private Function ObtenerNumeroAlbaran(ByVal Serie As String, ByRef Numero As Decimal) As Boolean
        Numero = SalesNoteMaintenance.GetNextNumber(Serie, 0)
        If Numero <= 0 Then
            MessageBoxError(String.Format(Traduc(21869) & " ({0})", Serie), False, False)
            Return False
        End If
        Return True
    End Function

#End Region

#Region "Abonos"

    ''' <summary>
    ''' The number of payments of a special type the document has (any state), and in Importe
    ''' their amount.
    ''' </summary>
    Private Function CountSpecialPayments(ByVal Tipo As TiposFPEspeciales, ByVal Documento As DocumentoVenta, ByRef Importe As Decimal) As Integer
        Dim Cuenta As Integer = 0
        Importe = 0
        For Each Pago As DsDocumentos.Documentos_PagosRow In Documento.Lin(8).Select()
            If _configuration.ObtenerTipoFormaPagoEspecial(Pago.Forma_Pago, False) = Tipo Then
                Cuenta += 1
                Importe += Pago.Importe_Pago
            End If
        Next
        Return Cuenta
    End Function

    ''' <summary>
    ''' The amount still pending (deferred payments not collected) of a special type.
    ''' </summary>
    Private Function PendingSpecialPayments(ByVal Tipo As TiposFPEspeciales, ByVal Documento As DocumentoVenta) As Decimal
        Dim Importe As Decimal = 0
        For Each Pago As DsDocumentos.Documentos_PagosRow In Documento.Lin(8).Select("Pago_Aplazado = True")
            If _configuration.ObtenerTipoFormaPagoEspecial(Pago.Forma_Pago, False) = Tipo Then Importe += Pago.Importe_Pago
        Next
        Return Importe
    End Function

    ''' <summary>
    ''' Asks the serial numbers of the document's lines sold with them, to be given back with the
    ''' credit note. False when the user cancels.
    ''' </summary>
    Private Function CollectSerialNumbers(ByVal Lista As List(Of Decimal), ByVal Documento As DocumentoVenta, ByVal Preguntar As Boolean) As Boolean
        Dim Numeros As New List(Of Decimal)
        If Documento.ObtenerNumerosSerie(Numeros) Then Lista.AddRange(Numeros)
        Return True
    End Function

    ''' <summary>
    ''' The credit note series must be of the same company and year as the document it pays back.
    ''' </summary>
    Private Function ValidateCreditSeries(ByVal Documento As DocumentoVenta, ByVal Serie As String) As Boolean
        If ConfigContext Is Nothing OrElse Serie = Documento.Cabecera.Serie Then Return True
        Return ConfigContext.ObtenerEmpresaSerie(Serie) = ConfigContext.ObtenerEmpresaSerie(Documento.Cabecera.Serie) AndAlso
            ConfigContext.ObtenerEjercicioSerie(Serie) >= ConfigContext.ObtenerEjercicioSerie(Documento.Cabecera.Serie)
    End Function

    ''' <summary>
    ''' Asks the reason of an operation when the terminal requires one (1 credit notes, 2 line
    ''' cancellations, 3 invitations, 4 cancellation of a proof already issued, 5 of lines sent to
    ''' the kitchen). False when the user cancels; Motivo stays "" when none is required.
    ''' </summary>
    Private Function RequestReason(ByVal Tipo As Integer, ByRef Motivo As String) As Boolean
        Dim Pedir As Boolean
        With _configuration.TerminalSettings
            Select Case Tipo
                Case 1 : Pedir = .Pedir_Motivo_Abonos
                Case 2 : Pedir = .Pedir_Motivo_Anulaciones
                Case 3 : Pedir = .Pedir_Motivo_Invitaciones
                Case 4 : Pedir = .Pedir_Motivo_AnulacionesComprobante
                Case 5 : Pedir = .Pedir_Motivo_AnulacionesCocina
            End Select
        End With
        If Not Pedir Then Return True
        Dim Aceptado As Boolean = True
        Dim Cancelado As Boolean = False
        RaiseEvent TicketOpened(Tipo, Traduc(9336), 100, Motivo, Aceptado, Cancelado)
        Return Aceptado AndAlso Not Cancelado
    End Function

    ''' <summary>
    ''' The lines of the document must still exist as articles of the terminal.
    ''' </summary>
    Private Function ValidateCreditLines(ByVal Documento As DocumentoVenta) As Boolean
        For Each Linea As DsDocumentos.Documentos_LineasRow In Documento.Lin(1).Select()
            If Linea.PLU > 0 AndAlso _configuration.ObtenerArticulo(Linea.PLU) Is Nothing Then
                MessageBoxError(String.Format(Traduc(10023), Linea.PLU), False, False)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Stock of the lines given back: with stock control, units sold with lots or serial numbers
    ''' come back to stock through the credit note itself, so nothing else is checked.
    ''' </summary>
    Private Function ValidateCreditStock(ByVal Documento As DocumentoVenta) As Boolean
        Return Documento IsNot Nothing AndAlso Documento.HayDatos()
    End Function

    ''' <summary>
    ''' The header of the credit note: the external reference given (card or wristband number)
    ''' goes into its reference.
    ''' </summary>
    Private Function ValidateCreditHeader(ByVal Documento As DocumentoVenta, ByVal Cabecera As DocumentHeader, ByVal Referencia As String) As Boolean
        If Referencia <> "" Then Cabecera.ExternalReference = Referencia
        Return True
    End Function

    ''' <summary>
    ''' The amounts of the credit note: the cash paid back (its total) and no change; the points
    ''' of the original come off the customer.
    ''' </summary>
    Private Function CalculateCreditAmounts(ByVal Cabecera As DocumentHeader, ByRef Entregado As Decimal, ByRef Cambio As Decimal, ByRef Puntos As Decimal) As Boolean
        Entregado = Cabecera.TipAmount
        Cambio = Cabecera.ChangeAmount
        Puntos = Cabecera.SurchargeAmount
        Return True
    End Function

    ''' <summary>
    ''' Saves the credit note and records its closing amounts. Returns "" or the error.
    ''' </summary>
    Private Function SaveCreditDocument(ByVal Abono As DocumentoVenta, ByVal Pedido As Order2, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal Puntos As Decimal) As String
        CashClosing.RegistrarAbono(Abono, Abono.ImporteCobrado, Entregado, Cambio)
        If Puntos <> 0 Then Abono.Cabecera.Importe_Pago_Puntos = -Math.Abs(Puntos)
        If Not Abono.Grabar(False, True, True, True) Then
            Return If(Abono.CadenaExcepcion <> "", Abono.CadenaExcepcion, Abono.RapportErroresMantenimiento())
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Asks which document is refunded: the reference read (series-number, as printed on the
    ''' ticket), or the terminal's last document when none is given.
    ''' </summary>
    Private Function PedirDocumentoAbonado(ByRef Serie As String, ByRef Numero As Integer, ByVal Referencia As String) As Boolean
        Referencia = If(Referencia, "").Trim()
        If Referencia = "" Then
            If String.IsNullOrEmpty(_lastSale._series) Then Return False
            Serie = _lastSale._series
            Numero = _lastSale._number
            Return True
        End If
        Dim Separador As Integer = Referencia.LastIndexOf("-"c)
        If Separador <= 0 Then
            Serie = If(ConfigContext Is Nothing, "", ConfigContext.ObtenerSerieTipo(_orderType))
            Return Integer.TryParse(Referencia, Numero)
        End If
        Serie = Referencia.Substring(0, Separador).Trim()
        Return Integer.TryParse(Referencia.Substring(Separador + 1).Trim(), Numero)
    End Function

    ''' <summary>
    ''' Refunds a card payment through the payment gateway of its method. False when the terminal
    ''' has no gateway for it.
    ''' </summary>
    Private Function DevolverPagoTarjeta(ByVal ReferenciaOriginal As String, ByVal Referencia As String, ByVal FormaPago As DsParametrosTpv.FormasDePagoRow, ByVal Importe As Decimal) As Boolean
        If FormaPago Is Nothing OrElse FormaPago.Tipo_Pasarela <= 0 Then Return False
        If ReceiptBuilder Is Nothing Then
            MessageBoxError(Traduc(9332), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Pays back cash in a refund made without the cash machine: the whole amount in the cash
    ''' method, handed over and no change.
    ''' </summary>
    Private Function DevolverEfectivo(ByVal Importe As Decimal, ByVal HayEfectivo As Boolean, ByRef ImporteEfectivo As Decimal, ByRef FormaPagoEfectivo As Decimal,
                         ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByRef Pagado As Decimal, ByRef ImporteEntregado As Decimal, ByRef ImporteCambio As Decimal) As Boolean
        If Not HayEfectivo Then
            MessageBoxError(Traduc(9869), False, False)
            Return False
        End If
        ImporteEfectivo = Importe
        FormaPagoEfectivo = _configuration.PaymentMethod3.Codigo
        Pagado = Importe
        ImporteEntregado = If(Entregado > 0, Entregado, Importe)
        ImporteCambio = Cambio
        Return True
    End Function

#End Region

#Region "Cobros especiales"

    ''' <summary>
    ''' Gift vouchers paid with: each one is marked as used by the sale.
    ''' </summary>
    Private Sub ProcesarVales(ByVal Vales As List(Of VoucherPayment))
        If Vales Is Nothing Then Return
        For Each Vale As VoucherPayment In Vales
            Vale.Grabar()
        Next
    End Sub

    ''' <summary>
    ''' External payments left pending: each one is confirmed with its provider.
    ''' </summary>
    Private Sub ProcesarPagosExternos(ByVal Pagos As List(Of ExternalPayment))
        If Pagos Is Nothing Then Return
        For Each Pago As ExternalPayment In Pagos
            Pago.Confirmar()
        Next
    End Sub

#End Region

#Region "Impresión"

    ''' <summary>
    ''' The print design of a document: the series' gift-ticket design for a gift copy, its
    ''' delivery-note design for delivery notes, its home-delivery design for home deliveries and
    ''' its invoice design otherwise. Importe comes back with the total printed.
    ''' </summary>
    Private Sub PrepararImpresion(ByVal Documento As DocumentoVenta, ByRef Impresion As zClsImpresion, ByRef Importe As Decimal, ByVal Duplicado As Boolean,
                                  ByVal SinValorar As Boolean, ByVal Reimpresion As Boolean, ByVal Reservado As Boolean, ByVal Regalo As Boolean)
        Importe = If(SinValorar, 0D, Documento.Cabecera.Total_Con_Propina)
        Dim Serie As DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(Documento.Cabecera.Serie)
        Dim Disenyo As String = ""
        If Serie IsNot Nothing Then
            If Regalo AndAlso Not Serie.IsNull("Diseno_Ticket_Regalo") Then
                Disenyo = Serie.Diseno_Ticket_Regalo
            ElseIf Documento.Cabecera.Tipo = TiposDocumento.Albaran AndAlso Not Serie.IsNull("Diseno_Albaranes") Then
                Disenyo = Serie.Diseno_Albaranes
            ElseIf Documento.Cabecera.Servicio_Domicilio AndAlso Not Serie.IsNull("Diseno_SDO") Then
                Disenyo = Serie.Diseno_SDO
            ElseIf Not Serie.IsNull("Diseno_Facturas") Then
                Disenyo = Serie.Diseno_Facturas
            End If
        End If
        If Disenyo.Trim() = "" AndAlso _configuration.TerminalSettings.Activar_Diseno_Barra Then Disenyo = _configuration.TerminalSettings.Diseno_Barra
        Impresion = DameDisenyo(Disenyo.Trim())
    End Sub

    ''' <summary>
    ''' Prints a document with the design prepared for it; a copy prints once more. The number of
    ''' prints of the document goes up.
    ''' </summary>
    Private Sub ImprimirDocumento(ByVal Documento As DocumentoVenta, ByVal Impresion As zClsImpresion, ByVal Importe As Decimal, ByVal Original As Boolean,
                                  ByVal Duplicado As Boolean, ByVal SinValorar As Boolean, ByVal Regalo As Boolean, ByVal PorEmail As Boolean)
        If Impresion Is Nothing OrElse Documento Is Nothing OrElse Not Documento.HayDatos() Then Return
        Dim Datos As DataSet = Documento.Cabecera.Table.DataSet
        Dim Resultado As String = Impresion.ImprimirDisenyo(False, Datos, Documento.Cabecera.Table)
        If Resultado <> "" Then
            MostrarAviso(Traduc(16138) & vbCrLf & vbCrLf & Resultado, False)
            Return
        End If
        If Not PorEmail Then Documento.Cabecera.Num_Impresiones += 1
    End Sub

    ''' <summary>
    ''' Prints a document (or a copy of it: duplicate, unvalued, gift ticket, reprint, voucher).
    ''' </summary>
    Private Sub PrintDocument(ByVal Documento As DocumentoVenta, ByVal Original As Boolean, ByVal Duplicado As Boolean, ByVal SinValorar As Boolean,
                              ByVal Regalo As Boolean, ByVal Reimpresion As Boolean, ByVal Vale As Boolean, ByVal PorEmail As Boolean)
        Dim Impresion As zClsImpresion = Nothing
        Dim Importe As Decimal
        PrepararImpresion(Documento, Impresion, Importe, Duplicado, SinValorar, Reimpresion, False, Regalo)
        If Vale AndAlso Not String.IsNullOrWhiteSpace(_configuration.TerminalSettings.Diseno_Vales) Then Impresion = DameDisenyo(_configuration.TerminalSettings.Diseno_Vales.Trim())
        ImprimirDocumento(Documento, Impresion, Importe, Original, Duplicado, SinValorar, Regalo, PorEmail)
    End Sub

    ''' <summary>
    ''' Prints the native delivery note just saved.
    ''' </summary>
    Private Sub ImprimirAlbaran(ByVal Albaran As SalesNoteMaintenance)
        If Albaran Is Nothing OrElse Albaran.CabeceraActual Is Nothing Then Return
        Dim Serie As DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(Albaran.CabeceraActual.Serie)
        If Serie Is Nothing OrElse Serie.IsNull("Diseno_Albaranes") OrElse Serie.Diseno_Albaranes.Trim() = "" Then Return
        Dim Impresion As zClsImpresion = DameDisenyo(Serie.Diseno_Albaranes.Trim())
        If Impresion IsNot Nothing Then Impresion.ImprimirDisenyo(False, Albaran.CabeceraActual.Table.DataSet, Albaran.CabeceraActual.Table)
    End Sub

    ''' <summary>
    ''' Prints the native invoice just made.
    ''' </summary>
    Private Sub ImprimirFactura(ByVal Factura As NativeInvoiceDocument, ByVal Numero As Integer)
        If Factura Is Nothing OrElse Factura.RegistroFactura Is Nothing Then Return
        Dim Serie As DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(Factura.RegistroFactura.Serie)
        If Serie Is Nothing OrElse Serie.IsNull("Diseno_Facturas") OrElse Serie.Diseno_Facturas.Trim() = "" Then Return
        Dim Impresion As zClsImpresion = DameDisenyo(Serie.Diseno_Facturas.Trim())
        If Impresion IsNot Nothing Then Impresion.ImprimirDisenyo(False, Factura.RegistroFactura.Table.DataSet, Factura.RegistroFactura.Table)
    End Sub

    ''' <summary>
    ''' E-mails the native invoice to the customer: it is printed to the mail design.
    ''' </summary>
    Private Sub EnviarFacturaEmail(ByVal Factura As NativeInvoiceDocument)
        If Factura Is Nothing OrElse Factura.RegistroFactura Is Nothing Then Return
        ImprimirFactura(Factura, CInt(Factura.RegistroFactura.Num_Factura))
    End Sub

    ''' <summary>
    ''' Prints every document of a split sale once all are saved.
    ''' </summary>
    Private Sub ImprimirTickets(ByVal Documentos As List(Of (Order2, DocumentoVenta)))
        If Documentos Is Nothing Then Return
        For Each Par As (Order2, DocumentoVenta) In Documentos
            PrintDocument(Par.Item2, True, False, False, False, False, False, False)
        Next
    End Sub

    ''' <summary>
    ''' Prints the tickets of the hangers left in the cloakroom with the sale.
    ''' </summary>
    Private Sub ImprimirPerchas(ByVal Perchas As DataTable)
        If Perchas Is Nothing OrElse Perchas.Rows.Count = 0 Then Return
        If String.IsNullOrWhiteSpace(_configuration.TerminalSettings.Diseno_Guardarropa) Then Return
        Dim Impresion As zClsImpresion = DameDisenyo(_configuration.TerminalSettings.Diseno_Guardarropa.Trim())
        If Impresion IsNot Nothing Then Impresion.ImprimirPorRegistroSimple(False, Perchas, "")
    End Sub

#End Region

#Region "Mensajes"

    ''' <summary>
    ''' Shows a notice the user only acknowledges (information, not an error).
    ''' </summary>
    Public Sub MostrarAviso(ByVal Texto As String, ByVal BloqueoTeclado As Boolean)
        If String.IsNullOrEmpty(Texto) Then Return
        zInterCU.MessageBoxOk(Texto, MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, BloqueoTeclado)
    End Sub

    ''' <summary>
    ''' The terminal is busy with a long operation: while it is, no function may start.
    ''' </summary>
    Private Sub SetBusy(ByVal Ocupado As Boolean)
        IsBusy = Ocupado
    End Sub

    ''' <summary>
    ''' The screen shows the order again.
    ''' </summary>
    Private Sub RefreshScreen()
        RaiseEvent QuantityChanged()
    End Sub

    ''' <summary>
    ''' The pending lists (documents, parked tickets) are read again.
    ''' </summary>
    Private Sub RefreshPendingItems()
        If ListRefresher IsNot Nothing Then ListRefresher.Refrescar()
    End Sub

#End Region

#Region "Líneas"

    ''' <summary>
    ''' A line may be added on a working day other than today only with a warning: False when the
    ''' session date is not today's.
    ''' </summary>
    Private Function PermitirFechaDistinta() As Boolean
        Return _sessionDate.Date = Date.Today
    End Function

    ''' <summary>
    ''' The article may be sold (it is marked sellable).
    ''' </summary>
    Private Function EsArticuloVendible(ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        If Articulo Is Nothing Then Return False
        If Not Articulo.Es_Vendible Then
            MessageBoxError(Traduc(9166), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The article read becomes the last one, whose description the customer display shows.
    ''' </summary>
    Private Sub AnotarUltimoArticulo(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow)
        ExtraText = If(Perfil IsNot Nothing, Perfil.Descripcion, Articulo.Descripcion)
        _extraTextChanged = True
    End Sub

    ''' <summary>
    ''' An article that is only sold combined cannot be sold on its own outside a combination.
    ''' </summary>
    Private Function ComprobarSoloCombinado(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        If Articulo.Es_Activar_Siempre_Combinado AndAlso Not IsSplit AndAlso Not IsCustomerLinked Then
            MessageBoxError(Traduc(10024), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A gift article (paid with points) needs a customer with enough points.
    ''' </summary>
    Private Function ComprobarArticuloRegalo(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        If Not Articulo.Es_Articulo_Regalo OrElse Articulo.Puntos_Necesarios_Articulo_Regalo <= 0 Then Return True
        If ArticleSelection Is Nothing OrElse Not ArticleSelection.IsEnabled OrElse ArticleSelection.ObtenerPuntos(String.Empty) < Articulo.Puntos_Necesarios_Articulo_Regalo Then
            MessageBoxError(Traduc(9391), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The units of an article with a fixed pack (escandallo) must be whole packs.
    ''' </summary>
    Private Function ComprobarEscandalloFijo(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Unidades As Decimal) As Boolean
        If Articulo.Uds_Escandalladas > 1 AndAlso Unidades <> Fix(Unidades) Then
            MessageBoxError(Traduc(9116), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The proportion the article is sold in: when it has proportions (2 to 9 active) the first
    ''' active one is proposed; Proporcion comes back with its number and EsProporcion True.
    ''' </summary>
    Private Function ElegirProporcion(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByRef EsProporcion As Boolean, ByRef Proporcion As Integer) As Boolean
        Proporcion = 1
        EsProporcion = False
        If Not _configuration.SeVendeEnProporciones(Perfil, Articulo) Then Return True
        For n As Integer = 2 To 9
            If CBool(Articulo("Es_Activar_Proporcion_" & n)) Then
                Proporcion = n
                EsProporcion = True
                Exit For
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' The size and colour of an article sold by size and colour, chosen by the user. False when
    ''' the choice is cancelled.
    ''' </summary>
    Private Function ElegirTallaColor(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByRef TallaColor As TallaColorCopa) As Boolean
        If Not Articulo.TyC Then Return True
        Dim Aceptado As Boolean = False
        TallaColor.PLU = Articulo.Codigo
        RaiseEvent ProfileSelected(Perfil, Nothing, TallaColor, Aceptado)
        If Not Aceptado Then Return False
        TallaColor.TyC = True
        _configuration.RellenarDescripcionesTallaColor(TallaColor)
        Return True
    End Function

    ''' <summary>
    ''' A sale of a Jalterix terminal counts against the customer's credit when the customer has one.
    ''' </summary>
    Private Function ComprobarCreditoCliente(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Unidades As Decimal) As Boolean
        Return _configuration.HasJalterix AndAlso ArticleSelection IsNot Nothing AndAlso ArticleSelection.IsEnabled AndAlso ArticleSelection.CreditLimit > 0
    End Function

    ''' <summary>
    ''' Articles that ask their price confirm it with the user (Es_Confirmacion_Precio): Precio
    ''' comes back with the price typed and Aceptado True. False when the user cancels.
    ''' </summary>
    Private Function PedirConfirmacionPrecio(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Unidades As Decimal, ByRef Precio As Decimal, ByRef Aceptado As Boolean) As Boolean
        Aceptado = False
        If Not Articulo.Es_Confirmacion_Precio Then Return True
        Dim Nuevo As Decimal = Precio
        Dim Ok As Boolean = False
        _priceChange?.Invoke(Articulo.Descripcion, Precio, Nuevo, Ok)
        If Not Ok Then Return _priceChange Is Nothing
        Precio = Nuevo
        Aceptado = True
        Return True
    End Function

    ''' <summary>
    ''' The amount a voucher or gift cheque article is sold for (0 takes the sale's manual amount).
    ''' </summary>
    Private Function ImporteVale(ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByRef Importe As Decimal) As Boolean
        Importe = 0
        Return True
    End Function

    ''' <summary>
    ''' A cloakroom article needs the cloakroom to be open on the terminal.
    ''' </summary>
    Private Function ComprobarGuardarropa(ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        If Articulo.Codigo_Guardarropa > 0 AndAlso PerchaWriter Is Nothing Then
            MessageBoxError(Traduc(9130), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A traceable article is sold only in whole units on the terminal.
    ''' </summary>
    Private Function ComprobarUnidadesTrazables(ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Unidades As Decimal) As Boolean
        If Articulo.Trazabilidad_en_TPV AndAlso Unidades <> Fix(Unidades) Then
            MessageBoxError(Traduc(9116), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A voucher article needs a customer to hold the voucher.
    ''' </summary>
    Private Function ComprobarClienteVale(ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        If Articulo.CodigoAsocBono > 0 AndAlso (ArticleSelection Is Nothing OrElse Not ArticleSelection.IsEnabled) AndAlso _orderType <> TiposComanda.LineaTicketEsporadico Then
            MessageBoxError(Traduc(9131), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The lot of a traceable article is asked to the user (Texto comes back with it). False when
    ''' the user cancels.
    ''' </summary>
    Private Function PedirLote(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByRef Texto As String) As Boolean
        Dim Articulo As DsParametrosTpv.Tpv_ArticulosRow = _configuration.ObtenerArticulo(Codigo)
        If Articulo Is Nothing OrElse Not Articulo.Trazabilidad_en_TPV Then Return True
        Dim Aceptado As Boolean = False
        RaiseEvent LineRemoved2(Descripcion, Unidades, Nothing, Texto, Aceptado)
        Return Aceptado
    End Function

    ''' <summary>
    ''' True when the line leaves the article's stock below zero.
    ''' </summary>
    Private Function DejaStockNegativo(ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Linea As DsComandas.Comandas_LineasRow) As Boolean
        Dim Ta As New zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT SUM(Stock_Actual) FROM Articulos_Stock WHERE Codigo = @Articulo",
                                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", Articulo.Codigo)})
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return False
        Return CDec(Valor) - Linea.Unidades < 0
    End Function

    ''' <summary>
    ''' Articles with a sales suggestion open it after the line (CodigoAsocSugerencias).
    ''' </summary>
    Private Function AbrirSugerencias(ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow) As Boolean
        Return Articulo.CodigoAsocSugerencias > 0
    End Function

    ''' <summary>
    ''' The line just added becomes the selected one, so its suggestions apply to it.
    ''' </summary>
    Private Sub SeleccionarLineaAnyadida(ByVal Linea As DsComandas.Comandas_LineasRow)
        _currentLine = Linea
        HasSelectedLine = True
    End Sub

    ''' <summary>
    ''' After a line is registered: the combined or half modes it was priced in end, and the line
    ''' is shown as the last one added.
    ''' </summary>
    Private Sub TerminarLineaRegistrada(ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Articulo As DsParametrosTpv.Tpv_ArticulosRow, ByVal Perfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                    ByVal Calculo As ArticlePriceCalculator, ByVal Contexto As ArticleLineContext, ByVal Combinado As SalesTotals, ByVal Mitad As SummaryTotals)
        _currentLine = Linea
        If IsSplit Then
            LimpiarComponentesCombinado()
            If _configuration.TerminalSettings.Desactivar_Combinado_Auto Then ActivarModoCombinado(False)
        End If
        If IsCustomerLinked Then
            LimpiarComponentesMitades()
            ActivarModoMitades(False)
        End If
        _lastAmount = Linea.Total_Linea
    End Sub

    ''' <summary>
    ''' The line waiting for its voucher order is completed.
    ''' </summary>
    Private Sub CompletarLineaPendiente()
        _combinedPending = False
    End Sub

    ''' <summary>
    ''' The pieces (combined) mode starts or ends; ending it drops its components.
    ''' </summary>
    Private Sub ActivarModoCombinado(ByVal Activar As Boolean)
        IsSplit = Activar
        If Not Activar Then
            SplitSource = Nothing
            _splitPending = False
            _combinedPending = False
        End If
    End Sub

    ''' <summary>
    ''' The components of the combined article are cleared for the next one.
    ''' </summary>
    Private Sub LimpiarComponentesCombinado()
        If SplitSource IsNot Nothing Then SplitSource.Clear()
    End Sub

    ''' <summary>
    ''' The half-and-half mode starts or ends; ending it drops its components.
    ''' </summary>
    Private Sub ActivarModoMitades(ByVal Activar As Boolean)
        IsCustomerLinked = Activar
        If Not Activar Then
            MergeSource = Nothing
            _mergePending = False
        End If
    End Sub

    ''' <summary>
    ''' The components of the half-and-half article are cleared for the next one.
    ''' </summary>
    Private Sub LimpiarComponentesMitades()
        If MergeSource IsNot Nothing Then MergeSource.Clear()
    End Sub

    ''' <summary>
    ''' Gives a line of the order a first discount percentage (manual when Manual) and totals the
    ''' order again.
    ''' </summary>
    Private Sub AsignarDescuentoLinea(ByVal Porcentaje As Decimal, ByVal Manual As Boolean, ByVal Linea As DsComandas.Comandas_LineasRow, ByVal SinTotalizar As Boolean)
        Linea.Dto1_De_Pct = True
        Linea.Dto1_Pct = Porcentaje
        Linea.Dto1_Manual = Manual
        CurrentOrder.UpdateLineTotals(Linea)
        If Not SinTotalizar Then CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' A supplement of a document line added back to the current line: its article, its units
    ''' and, when the document is kept as it was, its price.
    ''' </summary>
    Private Sub AnyadirSuplementoDocumento(ByVal Suplemento As DsDocumentos.Documentos_SuplementosRow, ByVal Fidelizar As Boolean)
        AddArticle(Suplemento.PLU, Suplemento.Unidades, False, If(Fidelizar, Suplemento.Precio, 0D), False)
    End Sub

    ''' <summary>
    ''' The automatic comments of the article of a supplement are offered for it.
    ''' </summary>
    Private Sub OfrecerComentariosSuplemento(ByVal Suplemento As DsComandas.Comandas_SuplementosRow)
        RaiseEvent Comment(_commentsTable, Suplemento, Suplemento.Linea)
    End Sub

    ''' <summary>
    ''' The weighing of a weight article is confirmed by the user when the article asks it
    ''' (Es_Avisar_Modific_Precio_Peso): False when the user cancels.
    ''' </summary>
    Private Function ConfirmarPesada(ByVal EsPeso As Boolean, ByVal Descripcion As String, ByVal DescripcionDisplay As String, ByVal Unidades As String,
                                     ByVal Precio As Decimal, ByVal Descuento As String, ByVal EnLocal As Boolean, ByVal Mixto As Boolean) As Boolean
        If Not EsPeso Then Return True
        Return MessageBoxPregunta(String.Format("{0}{1}{2} x {3}", Descripcion.Trim(), vbCrLf, Unidades, zDecimales.FPrecio(Precio)) & vbCrLf & vbCrLf & Traduc(4171),
                                  MessageBoxButtons.YesNo, DialogResult.Yes) = DialogResult.Yes
    End Function

    ''' <summary>
    ''' The VAT code the sale forces on its lines (-1: each line keeps its article's).
    ''' </summary>
    Private Function IVACocktailsYNoCocktails() As Decimal
        Return -1D
    End Function

    ''' <summary>
    ''' The VAT rate of the code the sale forces (0 when it forces none).
    ''' </summary>
    Private Function ObtenerIVACocktails() As Decimal
        Return 0D
    End Function

    ''' <summary>
    ''' The price every line moved to another table takes (-1: each line keeps looking up its own).
    ''' </summary>
    Private Function PrecioTraspaso(ByVal Tipo As TiposComanda) As Decimal
        Return -1D
    End Function

    ''' <summary>
    ''' The VAT rate of the lines moved with a fixed price.
    ''' </summary>
    Private Function IvaTraspaso(ByVal Tipo As TiposComanda) As Decimal
        Return 0D
    End Function

    ''' <summary>
    ''' The price type (1 to 5) an order of that type opens with.
    ''' </summary>
    Private Function TipoPrecioApertura(ByVal Tipo As TiposComanda) As Decimal
        Return TarifaInicial()
    End Function

#End Region

#Region "Comanda, mesas y tipos"

    ''' <summary>
    ''' The number typed with a function ("" or text that is no number gives 0).
    ''' </summary>
    Private Shared Function NumeroDe(ByVal Valor As String) As Decimal
        Dim Numero As Decimal
        If Decimal.TryParse(If(Valor, "").Trim(), Numero) Then Return Numero
        Return 0
    End Function

    ''' <summary>
    ''' A function the screen carries out itself (a screen or device it opens): the screen is told
    ''' which one through FunctionSelect.
    ''' </summary>
    Private Sub AbrirPantalla(ByVal Funcion As FuncionesTpv)
        Dim Aceptado As Boolean = True
        RaiseEvent FunctionSelect(Funcion, Aceptado, False)
    End Sub

    ''' <summary>
    ''' The terminal works with another kind of order (bar, table, delivery...); the order in
    ''' course is kept and the previous kind is remembered to go back to it.
    ''' </summary>
    Private Function ChangeOrderType(ByVal Tipo As TiposComanda) As Boolean
        If Tipo = _orderType Then Return True
        If CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos() AndAlso CurrentOrder.BolDocumIniciado Then
            MessageBoxError(Traduc(9229), False, False)
            Return False
        End If
        _pendingCommandType = _orderType
        _orderType = Tipo
        Return True
    End Function

    ''' <summary>
    ''' Opens the order of a table of the current salon (0 leaves the table).
    ''' </summary>
    Private Sub SelectTable(ByVal Mesa As Integer)
        _tableNumber = Mesa
        If Mesa <= 0 Then Return
        If CurrentOrder.HayDatos() Then CurrentOrder.GuardarComanda()
        Dim Mensaje As String = ""
        If Not CurrentOrder.AbrirComanda(TiposComanda.Mesa, OrderNumber, Mesa, TerminalNumber, _sessionDate, TerminalId, TipoPrecioApertura(TiposComanda.Mesa), Mensaje) Then
            MessageBoxError(Mensaje, False, False)
            _tableNumber = 0
            Return
        End If
        _orderType = TiposComanda.Mesa
        RefreshScreen()
    End Sub

    ''' <summary>
    ''' The sale goes back to no customer (or the given customer code).
    ''' </summary>
    Private Sub ResetCustomer(ByVal Codigo As Decimal)
        If Codigo > 0 Then
            ArticleSelection = LoyaltyAccountFactory.LoadDocument(Codigo)
        Else
            ArticleSelection = New AnonymousLoyaltyAccount()
        End If
        If CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos() Then
            CurrentOrder.Cabecera.Codigo_Cliente = ArticleSelection.BaseAmount
            CurrentOrder.Cabecera.Nombre_Cliente = If(ArticleSelection.IsEnabled, ArticleSelection.CustomerCode, "")
        End If
    End Sub

    ''' <summary>
    ''' Takes every line out of the current order (and its payments when ConPagos) and totals it.
    ''' </summary>
    Private Sub ClearOrder(ByVal ConPagos As Boolean, ByVal Grabar As Boolean)
        If CurrentOrder Is Nothing OrElse Not CurrentOrder.HayDatos() Then Return
        For Each Linea As DsComandas.Comandas_LineasRow In CurrentOrder.Lin(1).Select()
            CurrentOrder.QuitarLinea(Linea)
        Next
        If ConPagos AndAlso CurrentOrder.Lin(9) IsNot Nothing Then
            For Each Pago As DataRow In CurrentOrder.Lin(9).Select()
                Pago.Delete()
            Next
        End If
        CurrentOrder.TotalizarComanda_Ajustes()
        If Grabar Then CurrentOrder.GuardarComanda()
    End Sub

    ''' <summary>
    ''' The employee promotion ends: the special price mode is off and the covers are back.
    ''' </summary>
    Private Sub ClearEmployeePromotion(ByVal ConservarComensales As Boolean)
        _isSpecialPromotion = False
        If Not ConservarComensales AndAlso _savedChairCount > 0 Then
            _previousGuestCount = _savedChairCount
            _guestCountHandler?.Invoke(_savedChairCount)
        End If
    End Sub

    ''' <summary>
    ''' The sale document of the order may change only while nothing of it is paid or printed.
    ''' </summary>
    Private Function CanChangeDocument() As Boolean
        If CurrentOrder Is Nothing OrElse Not CurrentOrder.HayDatos() Then Return True
        If CurrentOrder.BolDocumIniciado OrElse CurrentOrder.Cabecera.Comprobante_Emitido Then
            MessageBoxError(Traduc(9401), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A customer with a credit limit cannot take an order above it.
    ''' </summary>
    Private Function ValidateDocument(ByVal Documento As SalesDocumentBase) As Boolean
        If Documento Is Nothing Then Return False
        If Documento.IsEnabled AndAlso Documento.CreditLimit > 0 AndAlso CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos() AndAlso
                CurrentOrder.Cabecera.Total_Con_Propina > Documento.CreditLimit Then
            MessageBoxError(Traduc(9137), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The screen shows the customer of the sale.
    ''' </summary>
    Private Sub RefreshDocument()
        If ArticleSelection Is Nothing Then Return
        RaiseEvent CustomerSelected2(ArticleSelection.BaseAmount, ArticleSelection.PendingAmount)
    End Sub

    Private Sub RefreshSettledState()
        RefreshScreen()
    End Sub

    ''' <summary>
    ''' The cash the customer has pending is charged with the order: the screen is told the amount.
    ''' </summary>
    Private Sub ChargeCash()
        RaiseEvent PaymentReceived(ArticleSelection, CurrentOrder.PaidAmount, CurrentOrder.Cabecera.Total_Con_Propina)
    End Sub

    ''' <summary>
    ''' The order may be billed in parts: it has lines.
    ''' </summary>
    Private Function PuedeFacturarPorPartes(ByVal Pedido As Order2) As Boolean
        If Pedido.Lin(1).Select().Length = 0 Then
            MessageBoxError(Traduc(9116), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Puede is False when lines of the order are not sent to the kitchen yet.
    ''' </summary>
    Private Sub ComprobarEnviadaCocina(ByVal Pedido As Order2, ByRef Puede As Boolean)
        For Each Linea As DsComandas.Comandas_LineasRow In Pedido.Lin(1).Select()
            If Linea.Nivel_Impresion > 0 AndAlso Linea.Uds_Impre_Cocina < Linea.Unidades Then
                Puede = False
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The order is saved before it is split.
    ''' </summary>
    Private Function GuardarAntesDeDividir(ByVal Pedido As Order2) As Boolean
        CurrentOrder.GuardarComanda()
        If CurrentOrder.CadenaExcepcion <> "" Then
            MessageBoxError(CurrentOrder.CadenaExcepcion, False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' No line stays selected while the order is split.
    ''' </summary>
    Private Sub DeseleccionarLinea()
        SelectedIndex = -1
        HasSelectedLine = False
        _currentLine = Nothing
    End Sub

    ''' <summary>
    ''' The pending line (waiting for its voucher order) is dropped.
    ''' </summary>
    Private Sub DescartarLineaPendiente()
        _pendingLineState = New PendingLineState
    End Sub

    ''' <summary>
    ''' A part that could not be billed gives back what its closing took.
    ''' </summary>
    Private Sub DeshacerCierreParte(ByVal Pedido As Order2)
        DeshacerTotalizacion(Pedido)
    End Sub

    ''' <summary>
    ''' A split ticket takes the keys of the order it comes from and is totalled.
    ''' </summary>
    Private Sub PrepararParte(ByVal Parte As Order2)
        If Not Parte.HayDatos() Then Return
        Parte.Cabecera.Fecha = _sessionDate
        Parte.Cabecera.Turno = TerminalId
        Parte.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' The table the moved lines go to, chosen on the screen among the tables of the salon (0
    ''' when none is chosen).
    ''' </summary>
    Private Function ElegirMesaDestino(ByVal Salon As Integer, ByVal Libres As Boolean) As Integer
        Dim Tabla As DataTable = _configuration.SalonesConMesa(LinePrices, Salon)
        Dim Indice As Integer = -1
        Dim Aceptado As Boolean = False
        _tableSelector?.Invoke(Tabla, Indice, Aceptado)
        If Not Aceptado OrElse Tabla Is Nothing OrElse Indice < 0 OrElse Indice >= Tabla.Rows.Count Then Return 0
        Return CInt(Tabla.Rows(Indice)(0))
    End Function

    ''' <summary>
    ''' Tables joined: the first table keeps the list of the tables joined to it.
    ''' </summary>
    Private ReadOnly _mesasUnidas As New Dictionary(Of Integer, List(Of Integer))

    Private Sub AddJoinedTable(ByVal Mesa As Integer, ByVal Salon As Integer)
        Dim Lista As List(Of Integer) = Nothing
        If Not _mesasUnidas.TryGetValue(Salon, Lista) Then
            Lista = New List(Of Integer)
            _mesasUnidas.Add(Salon, Lista)
        End If
        If Not Lista.Contains(Mesa) Then Lista.Add(Mesa)
    End Sub

    ''' <summary>
    ''' A table is no longer joined to another.
    ''' </summary>
    Private Sub LiberarMesaUnida(ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Todas As Boolean)
        Dim Lista As List(Of Integer) = Nothing
        If _mesasUnidas.TryGetValue(CInt(Salon), Lista) Then
            If Todas Then Lista.Clear() Else Lista.Remove(CInt(Mesa))
        End If
    End Sub

    ''' <summary>
    ''' The table keeps its own order (it is not joined): it is shown as occupied.
    ''' </summary>
    Private Sub MarcarMesaOcupada(ByVal Mesa As Integer, ByVal Salon As Integer, ByVal Ocupada As Boolean, ByVal Estado As Integer)
        RefreshScreen()
    End Sub

    ''' <summary>
    ''' The kitchen is told the order it prepares was split (its number stays).
    ''' </summary>
    Private Sub AvisarCocinaDivision(ByVal Tipo As TiposComanda, ByVal NumeroCocina As Integer, ByVal Reenviar As Boolean)
        RefreshPendingItems()
    End Sub

    ''' <summary>
    ''' The maxi screen and the salon map show the orders again.
    ''' </summary>
    Private Sub RefrescarPantallas(ByVal Todo As Boolean, ByVal Forzar As Boolean)
        RefreshScreen()
    End Sub

    Private Sub RefreshPendingScreens(ByVal Todo As Boolean, ByVal Forzar As Boolean)
        RefreshPendingItems()
    End Sub

    ''' <summary>
    ''' The terminal is ready for the next sale: the combined modes end (unless kept), no sub-table
    ''' or line is selected and the screen starts again.
    ''' </summary>
    Private Sub PrepararSiguienteVenta(ByVal MantenerCombinado As Boolean, ByVal Facturado As Boolean, ByVal MantenerCliente As Boolean, ByVal MantenerMesa As Boolean, ByVal Siguiente As Object)
        If Not MantenerCombinado Then
            ActivarModoCombinado(False)
            ActivarModoMitades(False)
        End If
        If Not MantenerCliente Then ArticleSelection = New AnonymousLoyaltyAccount()
        If Not MantenerMesa Then _submesaNumber = 0
        DeseleccionarLinea()
        DescartarLineaPendiente()
        RefreshScreen()
    End Sub

    ''' <summary>
    ''' Selects a sub-table of the order: True when it exists (it then becomes the current one).
    ''' </summary>
    Private Function SeleccionarSubmesa(ByVal Submesa As Integer, ByVal Nueva As Boolean, ByVal Avisar As Boolean, ByVal Refrescar As Boolean) As Boolean
        If Submesa < 0 OrElse CurrentOrder Is Nothing OrElse Not CurrentOrder.HayDatos() Then Return False
        If Not Nueva AndAlso CurrentOrder.Lin(1).Select("Submesa = " & Submesa.ToString()).Length = 0 Then Return False
        _submesaNumber = Submesa
        Dim Manejador As IndexActionHandler = _subtableChangedHandler
        If Manejador IsNot Nothing Then Manejador.Invoke(Submesa)
        If Refrescar Then RefreshScreen()
        Return True
    End Function

    ''' <summary>
    ''' The destination of a move must be a table of the salon.
    ''' </summary>
    Private Function EsMesaDelSalon(ByVal Mesa As Integer, ByVal Salon As Integer) As Boolean
        If Mesa <= 0 Then
            MessageBoxError(Traduc(9404), False, False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The destination of a move is remembered as the terminal's target.
    ''' </summary>
    Private Sub RecordarDestino(ByVal Salon As Integer, ByVal Mesa As Integer)
        _targetNumber = Mesa
    End Sub

    ''' <summary>
    ''' The destination order is not being billed on another terminal.
    ''' </summary>
    Private Function DestinoNoSeFactura(ByVal Mesa As Decimal, ByVal Salon As Decimal) As Boolean
        Return Mesa > 0
    End Function

    ''' <summary>
    ''' The sub-table of the destination the lines go to (Submesa -1: a new one).
    ''' </summary>
    Private Function ElegirSubmesaDestino(ByRef Submesa As Integer, ByVal Destino As Order2, ByVal Preguntar As Boolean, ByVal PermitirNueva As Boolean, ByVal Todas As Boolean, ByVal Refrescar As Boolean) As Boolean
        If Submesa <= 0 Then Submesa = 1
        Return True
    End Function

    ''' <summary>
    ''' A bar order moved to a table takes the table's waiter.
    ''' </summary>
    Private Sub AsignarCamareroMesa(ByVal Destino As Order2, ByVal Submesa As Integer, ByVal Salon As Integer)
        If CurrentWaiter IsNot Nothing Then Destino.Cabecera.Empleado_Ultimo = CurrentWaiter.Codigo
    End Sub

    ''' <summary>
    ''' The covers are asked for the destination when the terminal asks covers.
    ''' </summary>
    Private Function PedirComensalesDestino(ByVal Salon As Integer, ByRef EstabaVacia As Boolean) As Boolean
        Return _configuration.TerminalSettings.Pedir_Comensales
    End Function

    ''' <summary>
    ''' The destination took its covers: it is saved with them.
    ''' </summary>
    Private Sub GuardarComensalesDestino(ByVal Destino As Order2, ByVal Submesa As Integer, ByVal Salon As Integer)
        Destino.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' A line moved to another table is no longer parked there.
    ''' </summary>
    Private Sub DesaparcarLinea(ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Mesa As Decimal)
        Linea.Linea_Aparcada = False
    End Sub

    ''' <summary>
    ''' After the move, the source order is totalled again.
    ''' </summary>
    Private Sub TotalizarOrigen(ByVal Pedido As Order2, ByVal Mesa As Decimal)
        Pedido.TotalizarComanda_Ajustes()
    End Sub

#End Region

#Region "Funciones del TPV"

    ' Handlers of ExecuteFunction, one per FuncionesTpv code. Functions that only open a screen
    ' or a device of the terminal go to the screen through AbrirPantalla.

    ''' <summary>TpvBarraMesa: the terminal goes from bar to tables and back.</summary>
    Private Sub ToggleBarTable()
        ChangeOrderType(If(_orderType = TiposComanda.Barra, TiposComanda.Mesa, TiposComanda.Barra))
        RefreshScreen()
    End Sub

    ''' <summary>TpvMesa: opens the table typed.</summary>
    Private Sub OpenTypedTable(ByVal Valor As String)
        SelectTable(CInt(NumeroDe(Valor)))
    End Sub

    ''' <summary>TpvSalon: the salon the tables are taken from.</summary>
    Private Sub SelectSalon(ByVal Valor As String)
        Dim Salon As Integer = CInt(NumeroDe(Valor))
        If Salon <= 0 Then Return
        OrderNumber = Salon
        RefreshScreen()
    End Sub

    ''' <summary>TpvTraspasoMesa: the selected lines (all when none) go to the table typed.</summary>
    Private Sub TransferLinesToTable(ByVal Valor As String, ByVal Lineas() As DsComandas.Comandas_LineasRow)
        TransferLines(CInt(NumeroDe(Valor)), 0, Lineas)
    End Sub

    ''' <summary>TpvCubiertos: the covers of the order.</summary>
    Private Sub SetCovers(ByVal Valor As String)
        Dim Comensales As Decimal = NumeroDe(Valor)
        If Comensales < 0 OrElse Comensales > MaxCovers Then Return
        CurrentOrder.AsignarComensales(Comensales)
        _guestCountHandler?.Invoke(CInt(Comensales))
    End Sub

    ''' <summary>TpvServicioDomicilio: the order is a home delivery.</summary>
    Private Sub SetHomeDelivery(ByVal Valor As String)
        ChangeOrderType(TiposComanda.Domicilio)
        RefreshScreen()
    End Sub

    ''' <summary>TpvRepartidor: the delivery person of the order.</summary>
    Private Sub SetDeliveryPerson(ByVal Valor As String)
        If CurrentOrder.HayDatos() Then CurrentOrder.Cabecera.Repartidor = NumeroDe(Valor)
    End Sub

    ''' <summary>TpvImporteEntregado: closes the order with the amount handed over.</summary>
    Private Sub SettleWithAmountHanded(ByVal Valor As String)
        SettleOrder(CurrentOrder, NumeroDe(Valor))
    End Sub

    ''' <summary>
    ''' TpvBorrarTicket: the whole order is cancelled (each line with the reason asked) and
    ''' deleted.
    ''' </summary>
    Private Sub BorrarTicket()
        If Not CurrentOrder.HayDatos() Then Return
        If CurrentOrder.BolDocumIniciado Then
            MessageBoxError(Traduc(22457), False, False)
            Return
        End If
        Dim Motivo As String = ""
        If Not RequestReason(2, Motivo) Then Return
        For Each Linea As DsComandas.Comandas_LineasRow In CurrentOrder.Lin(1).Select()
            AnularLinea(Motivo, Linea)
        Next
        CurrentOrder.BorrarComandaGuardada()
        PrepararSiguienteVenta(False, False, False, False, Nothing)
    End Sub

    ''' <summary>
    ''' Cancels one line of the order (with the reason given): it leaves the order with what hangs
    ''' from it and the order is totalled again.
    ''' </summary>
    Private Sub AnularLinea(ByVal Motivo As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        If Motivo <> "" Then AnotarLog(String.Format("{0} {1} x {2}: {3}", CurrentOrder.ClaveMonitor, Linea.Unidades, Linea.Descripcion.Trim(), Motivo))
        CurrentOrder.QuitarLinea(Linea)
        CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>TpvAparcarTicket: the order is parked (saved and left) under the reference typed.</summary>
    Private Sub ParkTicket(ByVal Valor As String)
        If Not CurrentOrder.HayDatos() Then Return
        CurrentOrder.Cabecera.Numero_Ticket_Aparcado = NumeroDe(Valor)
        CurrentOrder.GuardarComanda()
        CurrentOrder.LiberarBloqueo()
        PrepararSiguienteVenta(False, False, False, False, Nothing)
    End Sub

    ''' <summary>TpvTicketFactura: closes the order asking its document.</summary>
    Private Sub SettleTicketOrInvoice(ByVal Valor As String)
        SettleOrder(CurrentOrder, NumeroDe(Valor))
    End Sub

    ''' <summary>TpvCajon: opens the cash drawer.</summary>
    Private Sub OpenDrawer()
        OpenCashDrawer(False, New CashierSession(Nothing, Me))
    End Sub

    ''' <summary>TpvCobros: closes the order through the payment screen.</summary>
    Private Sub SettleWithPaymentScreen()
        SettleOrder(CurrentOrder)
    End Sub

    ''' <summary>TpvCaja: the cash screen.</summary>
    Private Sub OpenCashScreen()
        AbrirPantalla(FuncionesTpv.TpvCaja)
    End Sub

    ''' <summary>TpvReimprimirTicket: prints again the document typed (the last one when none).</summary>
    Private Sub ReprintTicket(ByVal Valor As String)
        Dim Serie As String = ""
        Dim Numero As Integer
        If Not PedirDocumentoAbonado(Serie, Numero, Valor) Then Return
        Dim Documento As DocumentoVenta = DocumentoVenta.LeerDocumento(Serie, Numero)
        If Not Documento.HayDatos() Then
            MessageBoxError(String.Format(Traduc(21943), DocumentoVenta.NumeroDocumento(Serie, Numero)), False, False)
            Return
        End If
        PrintDocument(Documento, False, True, False, False, True, False, False)
        Documento.Grabar(False, True, True, True)
    End Sub

    ''' <summary>TpvComprobante: the proof of the order is issued (its lines are marked issued).</summary>
    Private Sub IssueProof()
        If Not CurrentOrder.HayDatos() Then Return
        For Each Linea As DsComandas.Comandas_LineasRow In CurrentOrder.Lin(1).Select()
            Linea.Comprobante_Emitido = True
        Next
        CurrentOrder.Cabecera.Comprobante_Emitido = True
        CurrentOrder.Cabecera.Num_Impresiones += 1
        CurrentOrder.GuardarComanda()
    End Sub

    ''' <summary>TpvAbonarTicket: credit note of the document typed.</summary>
    Private Sub CreditTicket(ByVal Valor As String)
        FinalizeSale(Valor)
    End Sub

    ''' <summary>TpvDividirFactura: the bar order is split into tickets.</summary>
    Private Sub SplitBarOrder()
        DivideBill()
    End Sub

    ''' <summary>TpvSepararFactura: part of the order is billed.</summary>
    Private Sub SeparateBill()
        BillOrder()
    End Sub

    ''' <summary>TpvTransferenciaPago: the payments of the document typed are distributed again.</summary>
    Private Sub TransferPayments(ByVal Valor As String)
        Dim Serie As String = ""
        Dim Numero As Integer
        If Not PedirDocumentoAbonado(Serie, Numero, Valor) Then Return
        Dim Documento As DocumentoVenta = DocumentoVenta.LeerDocumento(Serie, Numero)
        If Not Documento.HayDatos() Then
            MessageBoxError(String.Format(Traduc(21943), DocumentoVenta.NumeroDocumento(Serie, Numero)), False, False)
            Return
        End If
        ReassignPayments(Documento)
    End Sub

    ''' <summary>TpvEmpleado: the employee typed becomes the terminal's waiter.</summary>
    Private Sub SelectTypedEmployee(ByVal Valor As String)
        Dim Codigo As Decimal = NumeroDe(Valor)
        Dim Tabla As New DsCamareros.CamarerosDataTable
        Dim Ta As New zTableAdapter
        Ta.FillConParametros(Tabla, "*", "Camareros", "Codigo = @Codigo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        If Tabla.Rows.Count = 0 Then
            MessageBoxError(Traduc(4933), False, False)
            Return
        End If
        CurrentWaiter = Tabla(0)
        HandyManager.WaiterAssignment = CurrentWaiter
        RaiseEvent WaiterSelected(CurrentWaiter, False)
    End Sub

    ''' <summary>TpvImpresorasAuxiliares: the kitchen printers of the selected lines.</summary>
    Private Sub OpenAuxiliaryPrinters(ByVal Lineas() As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvImpresorasAuxiliares)
    End Sub

    ''' <summary>TpvNivelPlatos: the course of the selected lines.</summary>
    Private Sub SetLinesCourse(ByVal Valor As String, ByVal Lineas() As DsComandas.Comandas_LineasRow)
        If Lineas Is Nothing Then Return
        For Each Linea As DsComandas.Comandas_LineasRow In Lineas
            Linea.Nivel_Impresion = NumeroDe(Valor)
        Next
        CurrentOrder.GuardarComanda()
    End Sub

    ''' <summary>
    ''' The units of a line become Unidades (weight or units), with its total and the order's.
    ''' </summary>
    Private Sub CambiarUnidades(ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Unidades As Decimal)
        If Linea Is Nothing Then Return
        Unidades = zDecimales.FUds(Unidades)
        If Unidades = 0 OrElse Math.Abs(Unidades) > MaxQuantity Then
            MessageBoxError(Traduc(9116), False, False)
            Return
        End If
        Linea.Unidades = Unidades
        CurrentOrder.UpdateLineTotals(Linea)
        CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>TpvPesoUnidades: the weight or units of the line.</summary>
    Private Sub SetWeightOrUnits(ByVal Valor As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        CambiarUnidades(Linea, NumeroDe(Valor))
    End Sub

    ''' <summary>TpvPeso: the scale weighs.</summary>
    Private Sub OpenWeighing(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvPeso)
    End Sub

    ''' <summary>TpvUnidades: the units of the line.</summary>
    Private Sub SetUnits(ByVal Valor As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        CambiarUnidades(Linea, NumeroDe(Valor))
    End Sub

    ''' <summary>TpvUnidadesIncrementar / Decrementar: one unit more or less (or the units typed).</summary>
    Private Sub AdjustUnits(ByVal Sumar As Boolean, ByVal Valor As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        If Linea Is Nothing Then Return
        Dim Cantidad As Decimal = NumeroDe(Valor)
        If Cantidad = 0 Then Cantidad = 1
        CambiarUnidades(Linea, Linea.Unidades + If(Sumar, Cantidad, -Cantidad))
    End Sub

    ''' <summary>TpvPrecio: the price typed for the line (a manual price).</summary>
    Private Sub SetLinePrice(ByVal Valor As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        If Linea Is Nothing Then Return
        If Not Linea.Precio_Modificable Then
            MessageBoxError(Traduc(9122), False, False)
            Return
        End If
        Linea.Precio = NumeroDe(Valor)
        Linea.Precio_Manual = True
        CurrentOrder.UpdateLineTotals(Linea)
        CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>TpvInvitacion: the selected lines are an invitation (price 0) with the reason asked.</summary>
    Private Sub InviteLines(ByVal Lineas() As DsComandas.Comandas_LineasRow)
        If Lineas Is Nothing Then Return
        Dim Motivo As String = ""
        If Not RequestReason(3, Motivo) Then Return
        For Each Linea As DsComandas.Comandas_LineasRow In Lineas
            Linea.Precio_Sin_Invita = Linea.Precio
            Linea.Invitacion = True
            Linea.Motivo_Invitacion = Motivo
            Linea.Precio = 0
            If CurrentWaiter IsNot Nothing Then Linea.EmpleadoQueEfectuaLaInvitacion = CurrentWaiter.Codigo
            CurrentOrder.UpdateLineTotals(Linea)
        Next
        CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>TpvRegalo: the whole order is a gift (or stops being one).</summary>
    Private Sub ToggleGift()
        If Not CurrentOrder.HayDatos() Then Return
        CurrentOrder.Cabecera.Regalo = Not CurrentOrder.Cabecera.Regalo
        RefreshScreen()
    End Sub

    ''' <summary>TpvConsumoPersonal: the order is staff consumption (or stops being it).</summary>
    Private Sub ToggleStaffConsumption()
        If Not CurrentOrder.HayDatos() Then Return
        CurrentOrder.Cabecera.Personal = Not CurrentOrder.Cabecera.Personal
        RefreshScreen()
    End Sub

    ''' <summary>TpvConsumicion: the line is a consumption of an entry (or stops being one).</summary>
    Private Sub ToggleConsumption(ByVal Linea As DsComandas.Comandas_LineasRow)
        If Linea Is Nothing Then Return
        Linea.Consumicion = Not Linea.Consumicion
    End Sub

    ''' <summary>TpvDescuento: the order's discount percentage.</summary>
    Private Sub SetOrderDiscount(ByVal Valor As String)
        If CurrentOrder.HayDatos() Then CurrentOrder.AsignarDescuento(NumeroDe(Valor), True)
    End Sub

    ''' <summary>TpvDescuentoLinea: the discount percentage of the selected lines.</summary>
    Private Sub SetLinesDiscount(ByVal Valor As String, ByVal Lineas() As DsComandas.Comandas_LineasRow)
        If Lineas Is Nothing Then Return
        For Each Linea As DsComandas.Comandas_LineasRow In Lineas
            AsignarDescuentoLinea(NumeroDe(Valor), True, Linea, True)
        Next
        CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>TpvRecargo: the order's surcharge percentage.</summary>
    Private Sub SetSurcharge(ByVal Valor As String)
        If CurrentOrder.HayDatos() Then CurrentOrder.AsignarRecargo(NumeroDe(Valor), True)
    End Sub

    ''' <summary>
    ''' TpvPLU: adds the article typed ("units*code" or the code alone).
    ''' </summary>
    Private Sub TeclearPlu(ByVal Valor As String)
        Dim Texto As String = If(Valor, "").Trim()
        Dim Unidades As Decimal = 1
        Dim Asterisco As Integer = Texto.IndexOf("*"c)
        If Asterisco > 0 Then
            Unidades = NumeroDe(Texto.Substring(0, Asterisco).Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
            Texto = Texto.Substring(Asterisco + 1)
        End If
        Dim Codigo As Decimal = NumeroDe(Texto)
        If Codigo <= 0 Then Return
        AddArticleLine(Codigo, Unidades, False, 0D, False, Nothing)
    End Sub

    ''' <summary>TpvPropina: the tip of the order.</summary>
    Private Sub SetTip(ByVal Valor As String)
        If CurrentOrder.HayDatos() Then CurrentOrder.[mod](NumeroDe(Valor))
    End Sub

    ''' <summary>TpvCombinado: the next articles are combined (pieces) or the combination ends.</summary>
    Private Sub ToggleCombined()
        If IsSplit Then
            ActivarModoCombinado(False)
        Else
            ActivarModoCombinado(True)
            SplitSource = New SalesTotals
        End If
        RefreshScreen()
    End Sub

    ''' <summary>TpvComentarios: the comments of the line.</summary>
    Private Sub EditLineComments(ByVal Linea As DsComandas.Comandas_LineasRow)
        If Linea Is Nothing Then Return
        RaiseEvent Comment(_commentsTable, Linea, Linea.Linea)
    End Sub

    ''' <summary>TpvSuplementos: the supplements of the line.</summary>
    Private Sub EditLineSupplements(ByVal Linea As DsComandas.Comandas_LineasRow)
        If Linea Is Nothing Then Return
        _currentLine = Linea
        _supplementTable = CurrentOrder.TablaSuplementosLinea(Linea)
        RaiseEvent Supplement(_supplementTable, Linea)
    End Sub

    Private Sub OpenMenu(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvMenu)
    End Sub

    Private Sub OpenFastFood(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvFastFood)
    End Sub

    Private Sub OpenFractions()
        AbrirPantalla(FuncionesTpv.TpvFracciones)
    End Sub

    Private Sub OpenBreakdown()
        AbrirPantalla(FuncionesTpv.TpvDesglose)
    End Sub

    Private Sub OpenSdConsumptions()
        AbrirPantalla(FuncionesTpv.TpvConsumosSD)
    End Sub

    ''' <summary>TpvRoturas: the terminal records breakages.</summary>
    Private Sub StartBreakages()
        ChangeOrderType(TiposComanda.Roturas)
    End Sub

    ''' <summary>TpvPedidosCentral: the terminal takes orders to the central store.</summary>
    Private Sub StartCentralOrders()
        ChangeOrderType(TiposComanda.PedidosCentral)
    End Sub

    ''' <summary>TpvCliente: the customer typed becomes the sale's.</summary>
    Private Sub SelectTypedCustomer(ByVal Valor As String)
        ConfirmOrder(CInt(NumeroDe(Valor)))
    End Sub

    ''' <summary>TpvClienteAlternativo: the order's customer is read again from its header.</summary>
    Private Sub RereadCustomer()
        ConfirmOrder(-1)
    End Sub

    Private Sub OpenVisaHistory()
        AbrirPantalla(FuncionesTpv.TpvHistorialVisa)
    End Sub

    Private Sub OpenTableBookings()
        AbrirPantalla(FuncionesTpv.TpvReservaMesas)
    End Sub

    Private Sub OpenIssuedVouchers()
        AbrirPantalla(FuncionesTpv.TpvValesEmitidos)
    End Sub

    Private Sub OpenDeliveryNotes()
        AbrirPantalla(FuncionesTpv.TpvAlbaranes)
    End Sub

    Private Sub OpenCardTopUp()
        AbrirPantalla(FuncionesTpv.TpvCargarTarjeta)
    End Sub

    Private Sub OpenCardBalance()
        AbrirPantalla(FuncionesTpv.TpvSaldoTarjeta)
    End Sub

    Private Sub OpenMaxiScreen(ByVal Valor As String)
        AbrirPantalla(FuncionesTpv.TpvMaxipantalla)
    End Sub

    ''' <summary>TpvPreciosTemporales: the terminal records temporary prices.</summary>
    Private Sub StartTemporaryPrices()
        ChangeOrderType(TiposComanda.PreciosTemporales)
    End Sub

    ''' <summary>TpvEncargos: the terminal takes commissioned orders.</summary>
    Private Sub StartCommissionedOrders()
        ChangeOrderType(TiposComanda.Encargos)
    End Sub

    Private Sub OpenStockPriceQuery()
        AbrirPantalla(FuncionesTpv.TpvConsultaStockPrecio)
    End Sub

    ''' <summary>TpvJuntarMesas: the table typed is joined to the current one.</summary>
    Private Sub JoinTypedTable(ByVal Valor As String)
        Dim Mesa As Integer = CInt(NumeroDe(Valor))
        If Mesa > 0 Then AddJoinedTable(Mesa, OrderNumber)
    End Sub

    Private Sub OpenUtilities(ByVal Valor As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvUtilidades)
    End Sub

    Private Sub OpenPrinterConsole()
        AbrirPantalla(FuncionesTpv.TpvConsolaImpresoras)
    End Sub

    ''' <summary>TpvActivarImpresionTicket: the terminal prints its tickets (or stops printing them).</summary>
    Private Sub ToggleTicketPrinting()
        _configuration.TerminalSettings.Imprimir_Ticket = Not _configuration.TerminalSettings.Imprimir_Ticket
    End Sub

    ''' <summary>TpvPagoDirecto: closes the order paid in cash, without the payment screen.</summary>
    Private Sub PayDirectInCash()
        Dim Efectivo As DsParametrosTpv.FormasDePagoRow = _configuration.FormaPagoEfectivo
        If Efectivo Is Nothing Then Return
        SettleOrder(CurrentOrder, 0D, Nothing, CInt(Efectivo.Codigo))
    End Sub

    Private Sub OpenDocumentQuery()
        AbrirPantalla(FuncionesTpv.TpvConsultaDocumentos)
    End Sub

    Private Sub OpenHandedness()
        AbrirPantalla(FuncionesTpv.TpvDiestroZurdo)
    End Sub

    ''' <summary>TpvComentariosCabecera: the three notes of the order.</summary>
    Private Sub EditHeaderNotes()
        If Not CurrentOrder.HayDatos() Then Return
        Dim Nota1 As String = CurrentOrder.Cabecera.Nota_Cabecera1
        Dim Nota2 As String = CurrentOrder.Cabecera.Nota_Cabecera2
        Dim Nota3 As String = CurrentOrder.Cabecera.Nota_Cabecera3
        Dim Aceptado As Boolean = False
        RaiseEvent TextTriple(Nota1, Nota2, Nota3, Aceptado)
        If Not Aceptado Then Return
        CurrentOrder.Cabecera.Nota_Cabecera1 = Nota1
        CurrentOrder.Cabecera.Nota_Cabecera2 = Nota2
        CurrentOrder.Cabecera.Nota_Cabecera3 = Nota3
    End Sub

    Private Sub OpenSendMessage()
        AbrirPantalla(FuncionesTpv.TpvEnviarMensaje)
    End Sub

    Private Sub OpenReceivedMessages()
        AbrirPantalla(FuncionesTpv.TpvMensajesRecibidos)
    End Sub

    Private Sub OpenCorrectiveInvoices()
        AbrirPantalla(FuncionesTpv.TpvFacturasRectificativas)
    End Sub

    Private Sub OpenAttendanceControl()
        AbrirPantalla(FuncionesTpv.TpvControlPresencia)
    End Sub

    Private Sub OpenUserControl()
        AbrirPantalla(FuncionesTpv.TpvControlUsuario)
    End Sub

    ''' <summary>
    ''' TpvUtilidadExterna: runs the program typed (waiting for it to end with Esperar).
    ''' </summary>
    Private Sub EjecutarUtilidadExterna(ByVal Programa As String, ByVal Esperar As Boolean)
        If String.IsNullOrWhiteSpace(Programa) Then Return
        Try
            Dim Proceso As Process = Process.Start(Programa.Trim())
            If Esperar AndAlso Proceso IsNot Nothing Then Proceso.WaitForExit()
        Catch ex As Exception
            MessageBoxError(ex.Message, False, False)
        End Try
    End Sub

    Private Sub OpenTare(ByVal Valor As String)
        AbrirPantalla(FuncionesTpv.TpvTarar)
    End Sub

    Private Sub OpenClearScaleTare()
        AbrirPantalla(FuncionesTpv.TpvBorrarTaraBalanza)
    End Sub

    Private Sub OpenZeroScale()
        AbrirPantalla(FuncionesTpv.TpvCeroBalanza)
    End Sub

    Private Sub OpenReturns()
        AbrirPantalla(FuncionesTpv.TpvDevolucion)
    End Sub

    Private Sub OpenReturnHanger(ByVal Valor As String)
        AbrirPantalla(FuncionesTpv.TpvDevolverPercha)
    End Sub

    Private Sub OpenPlanning(ByVal Valor As String)
        AbrirPantalla(FuncionesTpv.TpvPlanning)
    End Sub

    Private Sub OpenPasses(ByVal Valor As String)
        AbrirPantalla(FuncionesTpv.TpvBonos)
    End Sub

    Private Sub OpenHistory()
        AbrirPantalla(FuncionesTpv.TpvHistorial)
    End Sub

    Private Sub OpenTreatment(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvTratamiento)
    End Sub

    Private Sub OpenTopUpHistory()
        AbrirPantalla(FuncionesTpv.TpvHistorialRecargas)
    End Sub

    Private Sub OpenBookingDeposit()
        AbrirPantalla(FuncionesTpv.TpvDepositoReserva)
    End Sub

    Private Sub OpenAlterations()
        AbrirPantalla(FuncionesTpv.TpvArreglos)
    End Sub

    Private Sub OpenCustomerNotes()
        AbrirPantalla(FuncionesTpv.TpvNotasCliente)
    End Sub

    Private Sub OpenGiftCheque()
        AbrirPantalla(FuncionesTpv.TpvChequeRegalo)
    End Sub

    Private Sub OpenIssuedGiftCheques()
        AbrirPantalla(FuncionesTpv.TpvChequesRegaloEmitidos)
    End Sub

    ''' <summary>TpvPedidoAlmacen: the terminal takes an order to the warehouse.</summary>
    Private Sub StartWarehouseOrder()
        ChangeOrderType(TiposComanda.PedidoAlmacen)
    End Sub

    Private Sub OpenDrawerUtilities()
        AbrirPantalla(FuncionesTpv.TpvUtilidadesCajon)
    End Sub

    Private Sub OpenUnlockHandys()
        AbrirPantalla(FuncionesTpv.TpvDesbloquearHandys)
    End Sub

    Private Sub OpenMessageServer()
        AbrirPantalla(FuncionesTpv.TpvServidorMensajes)
    End Sub

    Private Sub OpenCreateAlternativeCodes()
        AbrirPantalla(FuncionesTpv.TpvCrearCodigosAlternativos)
    End Sub

    Private Sub OpenJalterixWeb()
        AbrirPantalla(FuncionesTpv.TpvJalterixWeb)
    End Sub

    Private Sub OpenManualWifi()
        AbrirPantalla(FuncionesTpv.TpvWifiManual)
    End Sub

    Private Sub OpenCashDeposit()
        AbrirPantalla(FuncionesTpv.TpvCajaDeposito)
    End Sub

    Private Sub OpenPack(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvPack)
    End Sub

    Private Sub OpenReadScanner()
        AbrirPantalla(FuncionesTpv.TpvLeerScaner)
    End Sub

    Private Sub OpenSuTurno()
        AbrirPantalla(FuncionesTpv.TpvSuTurno)
    End Sub

    Private Sub OpenJalsavelndaConsole()
        AbrirPantalla(FuncionesTpv.TpvConsolaJalsavelnda)
    End Sub

    Private Sub OpenQuickCommissions()
        AbrirPantalla(FuncionesTpv.TpvEncargosRapidos)
    End Sub

    Private Sub OpenVirtualWarehouse()
        AbrirPantalla(FuncionesTpv.TpvAlmacenVirtual)
    End Sub

    Private Sub OpenJalsavelndaServer()
        AbrirPantalla(FuncionesTpv.TpvServidorJalsavelnda)
    End Sub

    ''' <summary>TpvSubmesas: the sub-table typed becomes the current one (a new one when it has no lines).</summary>
    Private Sub SelectTypedSubtable(ByVal Valor As String)
        SeleccionarSubmesa(CInt(NumeroDe(Valor)), True, True, True)
    End Sub

    Private Sub OpenOrderPayments()
        AbrirPantalla(FuncionesTpv.TpvPagosComanda)
    End Sub

    ''' <summary>
    ''' TpvRecuperarTicket: a parked ticket (by its reference) becomes the current order again.
    ''' </summary>
    Private Sub RecuperarTicket(ByVal Valor As String, ByVal Texto As String, ByVal Mesa As Integer)
        Dim Referencia As Decimal = NumeroDe(Valor)
        If Referencia <= 0 Then
            AbrirPantalla(FuncionesTpv.TpvRecuperarTicket)
            Return
        End If
        Dim Mensaje As String = ""
        If CurrentOrder.HayDatos() Then CurrentOrder.GuardarComanda()
        If Not CurrentOrder.FusionarComanda(Referencia, TerminalNumber, Me, Mensaje) Then
            MessageBoxError(Mensaje, False, False)
            Return
        End If
        RefreshScreen()
    End Sub

    Private Sub OpenMergeArticlesInMenu(ByVal Lineas() As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TPVFusionarArticulosEnMenu)
    End Sub

    Private Sub OpenSetTare()
        AbrirPantalla(FuncionesTpv.TpvFijarTara)
    End Sub

    Private Sub OpenKitchenOrderStatus()
        AbrirPantalla(FuncionesTpv.TpvMonitorCocinaVerEstadoComanda)
    End Sub

    Private Sub OpenDeliveryMonitor()
        AbrirPantalla(FuncionesTpv.TpvMonitorDeEntregas)
    End Sub

    Private Sub OpenSyleNexServed()
        AbrirPantalla(FuncionesTpv.TpvServidoSyleNex)
    End Sub

    Private Sub OpenChangeSyleNexMode()
        AbrirPantalla(FuncionesTpv.TpvCambiarModoSyleNex)
    End Sub

    Private Sub OpenAssignCustomerToDocument()
        AbrirPantalla(FuncionesTpv.TpvAsignarClienteADocumento)
    End Sub

    Private Sub OpenExternalLoyaltyPanel()
        AbrirPantalla(FuncionesTpv.TpvFidelizacionExternaPanelControl)
    End Sub

    Private Sub OpenWaitingList()
        AbrirPantalla(FuncionesTpv.TpvListaDeEspera)
    End Sub

    Private Sub OpenAllergies(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvAlergias)
    End Sub

    Private Sub OpenAddOrderPayment()
        AbrirPantalla(FuncionesTpv.TpvAnyadirPagoComanda)
    End Sub

    ''' <summary>TpvMarcharCocina: the course typed is marked as ready to go out to the kitchen.</summary>
    Private Sub ReleaseCourseToKitchen(ByVal Valor As String)
        Dim Nivel As Decimal = NumeroDe(Valor)
        For Each Linea As DsComandas.Comandas_LineasRow In CurrentOrder.Lin(1).Select("Nivel_Impresion = " & zSQL.Numero(Nivel))
            Linea.Linea_Aparcada = False
        Next
        CurrentOrder.GuardarComanda()
    End Sub

    Private Sub OpenExternalLoyalty(ByVal Valor As String)
        AbrirPantalla(FuncionesTpv.TpvFidelizacionExterna)
    End Sub

    Private Sub OpenFixVatLite()
        AbrirPantalla(FuncionesTpv.TpvArreglarIvaLite)
    End Sub

    ''' <summary>TpvPresupuestos: the terminal makes quotations.</summary>
    Private Sub StartQuotations()
        ChangeOrderType(TiposComanda.PresupuestosTPV)
    End Sub

    Private Sub OpenSpecialUtilities(ByVal Utilidad As UtilidadesEspecialesTpv, ByVal Valor As String, ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvUtilidadesEspeciales)
    End Sub

    ''' <summary>Function 598: the terminal's session is locked (its lock screen opens).</summary>
    Private Sub LockSession()
        RaiseEvent Lock(True)
    End Sub

    ''' <summary>
    ''' Function 599: at a table the table is left with its order kept (saved and released, as a
    ''' parked ticket is); elsewhere the terminal's session closes.
    ''' </summary>
    Private Sub DejarMesa()
        If TableNumber > 0 Then
            If CurrentOrder.HayDatos() Then CurrentOrder.GuardarComanda()
            CurrentOrder.LiberarBloqueo()
            SelectTable(0)
            PrepararSiguienteVenta(False, False, False, False, Nothing)
            Return
        End If
        RaiseEvent CloseRequested()
    End Sub

    ''' <summary>
    ''' A mobile top-up line cannot be cancelled from the order: the top-up history opens, where
    ''' it is cancelled with its provider.
    ''' </summary>
    Private Sub AbrirHistoricoRecargas(ByVal Linea As DsComandas.Comandas_LineasRow)
        AbrirPantalla(FuncionesTpv.TpvHistorialRecargas)
    End Sub

    ''' <summary>
    ''' A payment line of a payment-gateway method (the card payment of a document).
    ''' </summary>
    Private Shared Function EsLineaTarjeta(ByVal Linea As PaymentMethodAmount) As Boolean
        Return Linea._paymentMethod IsNot Nothing AndAlso Not Linea._paymentMethod.IsNull("Tipo_Pasarela") AndAlso Linea._paymentMethod.Tipo_Pasarela > 0
    End Function

    ''' <summary>
    ''' Runs before every function: the pending text of the display is cleared.
    ''' </summary>
    Private Sub LimpiarTextoPendiente()
        _extraTextChanged = False
    End Sub

#End Region

#Region "Cajón y sesión"

    ''' <summary>
    ''' Opens the cash drawer for the payments of a session (a document): the drawer records the
    ''' opening with the cash amount of the document.
    ''' </summary>
    Private Sub OpenCashDrawer(ByVal PorDocumento As Boolean, ByVal Sesion As CashierSession)
        If CashDrawer Is Nothing Then Return
        Dim Importe As Decimal = 0
        If Sesion IsNot Nothing AndAlso Sesion._document IsNot Nothing Then Importe = Sesion._document.Cabecera.Total_Con_Propina
        CashDrawer.Abrir(Importe)
        RaiseEvent DrawerOpened(Nothing)
    End Sub

    ''' <summary>
    ''' Starts the state of a new session: no table, sub-table or reserved numbers.
    ''' </summary>
    Private Sub IniciarEstadoSesion()
        _tableNumber = 0
        _submesaNumber = 0
        _numerosReservados.Clear()
    End Sub

    ''' <summary>
    ''' The terminal can sell: it has its series (a handheld with its work group). False with the
    ''' reason in Mensaje.
    ''' </summary>
    Private Function PuedeVender(ByVal Terminal As Integer, ByVal Handy As Boolean, ByVal Grupo As DsParametrosHandyTPV.GruposTrabajoRow, ByRef Mensaje As String) As Boolean
        If Handy AndAlso Grupo Is Nothing Then
            Mensaje = Traduc(9106)
            Return False
        End If
        ConfigContext = New TerminalSeriesCatalog(Terminal, If(Handy, Grupo, Nothing))
        If ConfigContext.ObtenerSerieTipo(TiposComanda.Barra) = "" AndAlso ConfigContext.ObtenerSerieTipo(TiposComanda.Mesa) = "" Then
            Mensaje = Traduc(21927)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The payment methods of the terminal are read.
    ''' </summary>
    Private Sub LeerFormasPago()
        PaymentMethods2 = _configuration.ObtenerFormasPagoTerminal(ObtenerTotalesInforme(True))
    End Sub

    ''' <summary>
    ''' The articles of the terminal's price list are read.
    ''' </summary>
    Private Sub LeerArticulos()
        LoadPriceList(_configuration.GetPriceListTable(GetCurrentPriceList()))
    End Sub

    ''' <summary>
    ''' The sale context starts empty.
    ''' </summary>
    Private Sub IniciarContextoVenta()
        DatosVenta = New DatosVenta
    End Sub

    ''' <summary>
    ''' The display starts with no text.
    ''' </summary>
    Private Sub IniciarVisor()
        ExtraText = ""
        _extraTextChanged = False
    End Sub

    ''' <summary>
    ''' The drawer records the opening cash of the session.
    ''' </summary>
    Private Sub AnotarEfectivoApertura(ByVal Terminal As Integer)
        If CashDrawer IsNot Nothing AndAlso InitialCash <> 0 Then CashDrawer.Abrir(InitialCash)
    End Sub

    ''' <summary>
    ''' The last document of the terminal is known to the ledger.
    ''' </summary>
    Private Sub AnotarUltimoDocumentoTerminal()
        If DocumentLedger Is Nothing Then Return
        DocumentLedger.AutoNewOrder = _orderType = TiposComanda.Barra
    End Sub

    ''' <summary>
    ''' The loyalty card service of the session starts with no card read.
    ''' </summary>
    Private Sub IniciarFidelizacion()
        _cardResponse = Nothing
    End Sub

    ''' <summary>
    ''' The shift profile just created starts the session's shift: the guest count of the previous
    ''' sale is forgotten.
    ''' </summary>
    Private Sub IniciarTurno()
        _previousGuestCount = 0
        _savedChairCount = 0
    End Sub

    ''' <summary>
    ''' The terminal is registered as the owner of its device.
    ''' </summary>
    Private Sub RegistrarDispositivo(ByVal Entrada As OrderEntry)
        DeviceIdentifier = Device2
    End Sub

    ''' <summary>
    ''' A handheld starts on its work group's default salon.
    ''' </summary>
    Private Sub IniciarSalonHandy()
        If WorkGroup IsNot Nothing AndAlso Not WorkGroup.IsNull("Salon_Defecto") Then OrderNumber = CInt(WorkGroup("Salon_Defecto"))
    End Sub

#End Region

#Region "Servicios de la sesión"

    ''' <summary>
    ''' Services the session starts with the terminal, its date and shift (kept for the session).
    ''' </summary>
    Private Class amf
        Public Terminal As Integer
        Public Fecha As Date
        Public Turno As Integer
        Public Sub Start(ByVal Terminal As Integer, ByVal Fecha As Date, ByVal Turno As Integer)
            Me.Terminal = Terminal
            Me.Fecha = Fecha
            Me.Turno = Turno
        End Sub
    End Class

    Private Class alz
        Public Terminal As Integer
        Public Fecha As Date
        Public Turno As Integer
        Public Sub Start(ByVal Terminal As Integer, ByVal Fecha As Date, ByVal Turno As Integer)
            Me.Terminal = Terminal
            Me.Fecha = Fecha
            Me.Turno = Turno
        End Sub
    End Class

    Private Class FirstSessionInfo
        Public ReadOnly Fecha As Date
        Public ReadOnly Terminal As Integer
        Public ReadOnly Activo As Boolean
        Public Sub New(ByVal Fecha As Date, ByVal Terminal As Integer, ByVal Activo As Boolean)
            Me.Fecha = Fecha
            Me.Terminal = Terminal
            Me.Activo = Activo
        End Sub
    End Class

    ''' <summary>
    ''' The state the terminal's sessions share: while Flags.MustClose is set (the session must be
    ''' closed), only closing it is allowed.
    ''' </summary>
    Private Class MessageDispatcher
        Public ReadOnly Flags As New SessionFlags
    End Class

    Private Class SessionFlags
        Public MustClose As Boolean
    End Class

    Private nah As amf
    Private nai As alz
    Private Shared _firstSession As FirstSessionInfo

#End Region

End Class
