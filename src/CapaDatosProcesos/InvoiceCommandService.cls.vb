' Turns a paid order into a fiscal sales document. InvoiceOrder runs a chain of checks (order
' type, customer fiscal id, payments against total, batches, terminal options, employee session,
' payment kinds, series, document type, delivery data, zero totals, VAT rates); the first that
' fails logs a message and returns an InvoiceResult with its code. It then chooses the destination
' series, validates fiscally, reserves a number, creates the DocumentoVenta and finishes with
' loyalty, cash, printing, sending, publishing and closing the table, order and kitchen order. The
' helpers in the second region carry out those steps. A number reserved by ReserveDocumentNumber
' is either confirmed through the document or handed back by ReleaseDocumentNumber.
Imports CapaDatos
Imports CapaDatos_Gestion

Imports CapaUtil
Imports CapaUtil.ModTiposTpv

Partial Public Class InvoiceCommandService

#Region "Atributos"

    ''' <summary>
    ''' Services the steps call: _priceCatalog closes the order, _catalogHolder publishes the
    ''' document, _catalogIndex gives the terminal options, _storeRegistry gives the terminal's
    ''' series catalog and _productCatalogState prints and sends the document.
    ''' </summary>
    Private _priceCatalog As PriceCatalog
    Private _catalogHolder As CatalogHolder
    Private _catalogIndex As CatalogIndex
    Private _storeRegistry As StoreRegistry
    Private _orderLineService As OrderLineService
    Private _productCatalogState As ProductCatalogState

    ''' <summary>
    ''' Receives every refusal and progress message; the number and finalize helpers are handed it
    ''' as a parameter, while CloseKitchenOrder writes to it directly.
    ''' </summary>
    Private _log As ILog

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Invoices a paid order on a terminal for an employee and returns either a refusal code or the
    ''' created document. The checks run in a fixed order and the first failing one returns. By then
    ''' the only change to the order can be the default delivery person written into it.
    ''' </summary>
    Private Function InvoiceOrder(ByVal order As Order2, ByVal terminal As Decimal, ByVal employee As Decimal,
                         ByVal email As String, ByVal printDocument As Boolean, ByVal passerbyCustomer As PassThroughClientDocument.DatosClienteDePaso) As InvoiceResult

        ' usesPendingSeries marks a pending series chosen for a public sale or weblink order; the
        ' ticketZero flags record which of these made the document a TicketCero; numberReserved
        ' says whether a number must be confirmed.
        Dim usesPendingSeries As Boolean
        Dim isWeblink As Boolean
        Dim ticketZeroWeblink As Boolean
        Dim ticketZeroPending As Boolean
        Dim isTicketZero As Boolean
        Dim numberReserved As Boolean

        _log.AnyadirMensaje("> FACTURAR COMANDA")

        ' Intermediate orders are refused before any other data is read.
        If order.Cabecera.Tipo = CByte(CapaUtil.ModTiposTpv.TiposComanda.Intermedia) Then
            _log.AnyadirMensaje("  Imposible facturar: Tipo de comanda intermedia.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Comanda_Intermedia)
        End If

        ' An empty or blank fiscal id counts as correct, so only a given id is checked; any other
        ' code is returned unchanged as the result.
        Dim customerStatus = Me.ValidateCustomerId(passerbyCustomer.CIF, CInt(passerbyCustomer.TipoDocumento), passerbyCustomer.PaisResidencia)
        If customerStatus <> InvoiceResult.ResultCode.Correcto Then
            _log.AnyadirMensaje("  Imposible facturar: Identificador cliente incorrecto (Id fiscal y país residencia).")
            Return New InvoiceResult(customerStatus)
        End If

        ' Compared with the total including tip: with a total of 20.00, payments of 19.99 are
        ' refused while 25.00 passes and leaves change.
        If order.PaidAmount < order.Cabecera.Total_Con_Propina Then
            _log.AnyadirMensaje("  Imposible facturar: Importe pagos inferior al total.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Importe_Pagos_Menor_Total)
        End If

        If order.HasBatches Then
            _log.AnyadirMensaje("  Imposible facturar: Comanda con lotes.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Lotes)
        End If

        ' The options object carries a status; only ProductOptionsKindZero lets invoicing go on,
        ' and any other status becomes the result itself.
        Dim terminalOptions = Me._catalogIndex.GetTerminalOptions(terminal)
        Dim terminalConfig As PosTerminalConfig

        Dim optionsStatus = terminalOptions.GetStatus()
        If optionsStatus <> ProductOptions.ProductOptionsKind.ProductOptionsKindZero Then
            _log.AnyadirMensaje(String.Format("  Imposible facturar: Error al obtener ParamTpv {0}", CInt(optionsStatus)))
            Return New InvoiceResult(optionsStatus)
        End If

        ' A non-zero session status means the terminal has no usable employee session; the
        ' session's work date and shift number date the document.
        Dim employeeSession = ServiceRegistry.Current().Sessions.GetSession(terminal)
        If employeeSession.GetStatus() <> 0 Then
            Return New InvoiceResult(InvoiceResult.ResultCode.Error_Obteniendo_Configuracion_Empleado)
        End If

        Dim workDate As Date = employeeSession.GetValue().WorkDate
        Dim shiftNumber As Integer = employeeSession.GetValue().ShiftNumber

        ' Read only after the status check, since the data is only meaningful on success.
        terminalConfig = terminalOptions.GetData()

        ' Every payment must be of no special kind (SinEspecificar) or on account (EntregaCuenta). The
        ' first payment of any other kind rejects the whole order.
        For Each payment As CapaDatos.DsComandas.Comandas_PagosRow In order.Lin(9).Select()
            ' Each payment's method code is mapped to its special kind through the terminal
            ' configuration.
            Select Case terminalConfig.ObtenerTipoFormaPagoEspecial(payment.Forma_Pago, True)
                Case ModTiposTpv.TiposFPEspeciales.SinEspecificar, ModTiposTpv.TiposFPEspeciales.EntregaCuenta
                    Continue For
            End Select
            _log.AnyadirMensaje("  Imposible facturar: Comanda con pagos con FP de tipo no válido.")
            Return New InvoiceResult(InvoiceResult.ResultCode.FormaPago_No_Valida)
        Next

        ' GetInvoiceSeries gives "" for a missing catalog, so a terminal without one is refused at
        ' the series check and the catalog is usable from there on.
        Dim seriesCatalog As TerminalSeriesCatalog = _storeRegistry.GetSeriesCatalog(terminal)

        Dim customerDocument = Me.GetCustomerDocument(order)
        Dim invoiceSeries = Me.GetInvoiceSeries(order.Cabecera, seriesCatalog)
        If invoiceSeries = "" Then
            _log.AnyadirMensaje("  Imposible facturar: Serie de facturación no definida.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Serie_No_Definida)
        End If

        ' The type series is kept both as the main series (DocumentNumber) and as the starting
        ' destination series; later steps compare the two.
        Dim targetSeries = invoiceSeries
        ' GetDocumentType answers Indistinto for every order type outside its list, and those are
        ' refused here.
        Dim documentType = Me.GetDocumentType(order.Cabecera)
        If documentType = ModTiposTpv.TiposDocumento.Indistinto Then
            _log.AnyadirMensaje("  Imposible facturar: Tipo de documento no válido.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Tipo_Documento_Pendiente_No_Permitido)
        End If

        ' Delivery orders need a customer (exempt or rectified), a delivery address and a delivery
        ' person. A Repartidor of 0 takes the terminal default; if that default is also 0 the
        ' order is refused.
        If order.Cabecera.Tipo = ModTiposTpv.TiposComanda.Domicilio Then
            If Not customerDocument.IsExempt AndAlso Not customerDocument.IsRectified Then
                _log.AnyadirMensaje("  Imposible facturar: Comanda de SD sin cliente.")
                Return New InvoiceResult(InvoiceResult.ResultCode.SD_Sin_Cliente)
            End If
            If customerDocument.TerminalId.Trim = "" Then
                _log.AnyadirMensaje("  Imposible facturar: Comanda de SD sin dirección de entrega.")
                Return New InvoiceResult(InvoiceResult.ResultCode.SD_Sin_Direccion)
            End If
            If order.Cabecera.Repartidor = 0 Then
                order.Cabecera.Repartidor = terminalConfig.TerminalSettings.Repartidor_PorDefecto
            End If
            If order.Cabecera.Repartidor = 0 Then
                _log.AnyadirMensaje("  Imposible facturar: Comanda de SD sin repartidor.")
                Return New InvoiceResult(InvoiceResult.ResultCode.SD_Sin_Repartidor)
            End If
        End If

        ' Checked only after all order data checks have passed.
        If Not Me.CheckDemoLimit() Then
            _log.AnyadirMensaje("  Imposible facturar: Límite demo superado.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Demo_Limite_Superado)
        End If

        ' With no line total: only a surcharge or only a discount above 0 is refused; both above 0
        ' is refused unless Total_Comanda is 0; neither passes. E.g. discount 5 and surcharge 0 is
        ' refused, while both 5 with total 0 passes.
        If order.Cabecera.Total_Lineas = 0 Then
            If (order.Cabecera.Recargo_Total > 0 Xor order.Cabecera.Dto_Total > 0) Or ((order.Cabecera.Recargo_Total > 0 AndAlso order.Cabecera.Dto_Total > 0) AndAlso order.Cabecera.Total_Comanda <> 0) Then
                _log.AnyadirMensaje("  Imposible facturar: Comanda con total cero, descuento y recargo.")
                Return New InvoiceResult(InvoiceResult.ResultCode.Comanda_Con_Total_Cero_y_Descuento)
            End If
        End If

        ' The refusal message names more than five VAT rates as the limit.
        If order.HasTooManyVatRates() Then
            _log.AnyadirMensaje("  Imposible facturar: Comanda con más de 5 IVAs.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Mas_De_Cinco_IVAs)
        End If

        Dim deliveredAmount = order.Cabecera.Importe_Entregado


        ' DocumentNumber holds the main series, not a number; the VAT comparison and the payment
        ' series check both use it as the reference.
        Dim header = New DocumentHeader
        header.DocumentNumber = invoiceSeries

        header.DocumentSeries = targetSeries
        header.DocumentType = documentType

        ' Subtotal is the order total including tip, the same figure the payments were checked
        ' against.
        header.SubtotalAmount = order.Cabecera.Total_Con_Propina

        ' IsSynced ends True only when the order has at least one payment row. Each row adds its
        ' resolved method and amount to the header lines.
        header.IsSynced = False
        For Each payment As CapaDatos.DsComandas.Comandas_PagosRow In order.Lin(9).Select()
            header.IsSynced = True
            header.Lines.Add(New PaymentMethodAmount With {._paymentMethod = terminalConfig.ObtenerFormaPago(payment.Forma_Pago, True), ._amount = payment.Importe})
        Next

        ' Email is sent only when the terminal has an email configuration and there is an explicit
        ' address or a customer that is both enabled and printed.
        header.SendByEmail = (terminalConfig.TerminalSettings.Codigo_Config_Email > 0 AndAlso (Not String.IsNullOrEmpty(email) OrElse ((customerDocument.IsEnabled AndAlso customerDocument.IsPrinted))))

        ' The print format chosen here later decides whether the document is printed.
        If printDocument Then
            header.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Cerrar
        Else
            header.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.CerrarSinImprimir
        End If

        ' The same test flag goes to both the fiscal validation and the document creation.
        Const isTest = False
        ' The destination is reset to the main series before the overrides. They apply in this
        ' order, each later one winning: series for the order type, payment or pending series,
        ' gift series, weblink series.
        header.DocumentSeries = header.DocumentNumber

        Dim alternativeSeries = ""
        If order.TieneSerieTipo Then
            alternativeSeries = seriesCatalog.ObtenerSerieTipo(CType(order.Cabecera.Tipo, TiposComanda))
        End If
        If alternativeSeries <> "" Then
            header.DocumentSeries = alternativeSeries
        End If


        ' The setting decides which of two series wins for a public sale. False: the payment
        ' method's series is set first and then replaced by the pending series. True: the pending
        ' series is set first and a payment series replaces it and clears usesPendingSeries. E.g.
        ' a public sale paid with a method of series X ends in the pending series in the first
        ' case and in X in the second.
        If AppConfig.Settings.PaymentSeriesPrevails = False Then

            Dim paymentSeries = seriesCatalog.GetPaymentMethodSeries(terminalConfig.GetPaymentMethodKey(header.PaymentMethodCode))
            If paymentSeries <> "" Then
                header.DocumentSeries = paymentSeries
            End If

            If order.EsVentaPublica Then
                header.DocumentSeries = seriesCatalog.GetPendingSeries(CType(order.Cabecera.Tipo, TiposComanda))
                usesPendingSeries = True
            End If
        Else
            If order.EsVentaPublica Then
                header.DocumentSeries = seriesCatalog.GetPendingSeries(CType(order.Cabecera.Tipo, TiposComanda))
                usesPendingSeries = True
            End If

            Dim paymentSeries = seriesCatalog.GetPaymentMethodSeries(terminalConfig.GetPaymentMethodKey(header.PaymentMethodCode))
            If paymentSeries <> "" Then
                header.DocumentSeries = paymentSeries
                usesPendingSeries = False
            End If
        End If

        ' The gift series replaces any earlier choice but leaves usesPendingSeries as it was.
        If order.Cabecera.Regalo Then
            header.DocumentSeries = seriesCatalog.ObtenerSerieRegalo(CType(order.Cabecera.Tipo, TiposComanda))
        End If

        ' Weblink comes last, so it overrides even the gift series, and it always counts as a
        ' pending series.
        If order.Cabecera.ComandaFacturada_Weblink Then
            header.DocumentSeries = seriesCatalog.ObtenerSerieWeblink(CType(order.Cabecera.Tipo, TiposComanda))
            usesPendingSeries = True
            isWeblink = True
        End If


        ' And binds tighter than OrElse: a pending series that is a ticket-zero series, or a
        ' weblink order whose series passes the weblink check, turns the document into a
        ' TicketCero.
        If usesPendingSeries AndAlso seriesCatalog.IsTicketZeroSeries(header.DocumentSeries) OrElse
           order.Cabecera.ComandaFacturada_Weblink AndAlso seriesCatalog.ComandasFacturadasWeblink_ComprobarSerieComanda(header.DocumentSeries) Then

            header.DocumentType = ModTiposTpv.TiposDocumento.TicketCero
            isTicketZero = True
            ticketZeroPending = usesPendingSeries
            ticketZeroWeblink = isWeblink
        End If

        ' When the destination differs from the main series, both must agree on VAT type and on
        ' whether VAT is included; otherwise amounts would be computed differently.
        If header.DocumentSeries <> header.DocumentNumber Then
            If seriesCatalog.GetVatType(header.DocumentNumber) <> seriesCatalog.GetVatType(header.DocumentSeries) OrElse
               seriesCatalog.GetVatIncluded(header.DocumentNumber) <> seriesCatalog.GetVatIncluded(header.DocumentSeries) Then
                _log.AnyadirMensaje("  Imposible facturar: La configuración del IVA de la serie principal no coincide con la serie de destino.")
                Return New InvoiceResult(InvoiceResult.ResultCode.Serie_Configuracion_IVAs_Diferente)
            End If
        End If

        ' The destination series must suit the final document type. Bar tickets and simplified
        ' invoices need a ticket series; a TicketCero needs a ticket-zero series or, for weblink,
        ' a weblink series. Any other type is refused.
        Select Case header.DocumentType
            Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.FacturaSimplificada
                If Not seriesCatalog.EsSerieTicket(header.DocumentSeries) Then
                    _log.AnyadirMensaje("  Imposible facturar: La serie destino no es de FS.")
                    Return New InvoiceResult(InvoiceResult.ResultCode.Serie_Destino_Erronea)
                End If
            Case ModTiposTpv.TiposDocumento.TicketCero
                If ticketZeroPending Then
                    If Not seriesCatalog.IsTicketZeroSeries(header.DocumentSeries) Then
                        _log.AnyadirMensaje("  Imposible facturar: La serie destino no es de ticket 0.")
                        Return New InvoiceResult(InvoiceResult.ResultCode.Serie_Destino_Erronea)
                    End If
                ElseIf ticketZeroWeblink Then
                    If Not seriesCatalog.ComandasFacturadasWeblink_ComprobarSerieComanda(header.DocumentSeries) Then
                        _log.AnyadirMensaje("  Imposible facturar: La serie destino no es de albaranes weblink.")
                        Return New InvoiceResult(InvoiceResult.ResultCode.Serie_Destino_Erronea)
                    End If

                Else
                    _log.AnyadirMensaje("  Imposible facturar: La serie destino no es de FS.")
                    Return New InvoiceResult(InvoiceResult.ResultCode.Serie_Destino_Erronea)
                End If
            Case Else
                _log.AnyadirMensaje("  Imposible facturar: La serie destino no es de FS.")
                Return New InvoiceResult(InvoiceResult.ResultCode.Serie_Destino_Erronea)
        End Select

        ' Only when the series was changed: any payment method that has its own series must point
        ' to the destination. E.g. payments with series A and B and destination A are refused;
        ' methods without a series pass.
        If header.DocumentSeries <> header.DocumentNumber Then
            For Each line In header.Lines
                Dim lineSeries = seriesCatalog.GetPaymentMethodSeries(terminalConfig.GetPaymentMethodKey(line._paymentMethod.Codigo))
                If lineSeries <> "" Then
                    If lineSeries <> header.DocumentSeries Then
                        _log.AnyadirMensaje("  Imposible facturar: Más de una serie de destino.")
                        Return New InvoiceResult(InvoiceResult.ResultCode.Mas_De_Una_Serie_Destino)
                    End If
                End If
            Next
        End If

        ' TipAmount is raised to the subtotal when it is 0, negative or smaller. E.g. 0 with a
        ' subtotal of 20 becomes 20; 25 stays 25.
        If header.TipAmount <= 0 OrElse header.TipAmount < header.SubtotalAmount Then
            header.TipAmount = header.SubtotalAmount
        End If

        ' Passer-by customer data replaces the order's customer after the delivery checks, so
        ' those checks used the order's own customer.
        If passerbyCustomer.HayClienteDePaso Then
            customerDocument = LoyaltyAccountFactory.CreateCustomerDocument(passerbyCustomer)
        End If

        Dim errorMessage As String

        ' Fiscal validation runs before any number is reserved, so a refusal here consumes no
        ' number; any non-empty message refuses.
        errorMessage = AppSettings.ValidarDocumento(header, order, terminal, workDate, shiftNumber, customerDocument, isTest, Nothing, employee)
        If errorMessage <> "" Then
            _log.AnyadirMensaje("  Imposible facturar: Error en validación inicial del control fiscal.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Configuracion_Fiscal_No_Valida)
        End If

        Dim documentNumber As Decimal
        Dim documentSeries = header.DocumentSeries

        ' From here a number is held. A creation failure gives it back; on success it is confirmed
        ' after the document is finalized.
        If Not ReserveDocumentNumber(documentSeries, workDate, documentNumber, numberReserved, _log) Then
            _log.AnyadirMensaje("  Imposible facturar: Error obteniendo el número de documento.")
            Return New InvoiceResult(InvoiceResult.ResultCode.Error_Obteniendo_Numero_Documento)
        End If

        ' Change is what TipAmount exceeds the subtotal by: with TipAmount 25 and subtotal 20, the
        ' change is 5.
        If header.TipAmount <> 0 Then
            header.ChangeAmount = header.TipAmount - header.SubtotalAmount
        End If

        ' Gift points are added before creation and subtracted again if creation fails, so a
        ' failed creation leaves the order's points as they were.
        order.Cabecera.Puntos_Regalo += header.DiscountAmount

        Dim document = New DocumentoVenta(True, True, True, True, True, True, True, True)
        errorMessage = document.CreateDocument(header, order, terminal, documentSeries, documentNumber, workDate, shiftNumber, customerDocument, isTest, Nothing, employee, 0D, 0D, 0D)
        If errorMessage <> "" Then
            _log.AnyadirMensaje(String.Format("  Imposible facturar: Error al crear el documento {0} ({1}).", documentNumber, errorMessage))
            order.Cabecera.Puntos_Regalo -= header.DiscountAmount
            ' If the number cannot be given back, the series is left with a gap at that number,
            ' and this code is returned instead of the creation error.
            If Not ReleaseDocumentNumber(documentSeries, documentNumber, _log) Then
                _log.AnyadirMensaje(String.Format("  Error retrocediendo el contador de documentos. Salto en {0}.", document.Cabecera.Numero))
                Return New InvoiceResult(InvoiceResult.ResultCode.Error_Retrocediendo_Contador)
            End If
            Return New InvoiceResult(InvoiceResult.ResultCode.Error_Creando_Documento)
        End If

        Dim loyaltyMessage As String

        ' Ticket-zero documents neither earn points nor record the balance. Points earned are net
        ' of gift points: 30 total with 10 gift adds 20. The balance is stored even when nothing
        ' was added.
        If header.DocumentType <> ModTiposTpv.TiposDocumento.TicketCero Then
            If terminalConfig.HasLoyalty Then
                If document.Cabecera.Total_Puntos <> 0 OrElse document.Cabecera.Total_Puntos_Regalo <> 0 Then
                    loyaltyMessage = ""
                    customerDocument.AcumularPuntos(document.Cabecera.Total_Puntos - document.Cabecera.Total_Puntos_Regalo, workDate, document.Cabecera.Terminal, loyaltyMessage)
                End If
            End If
            document.Cabecera.Puntos_Acumulados = customerDocument.ObtenerPuntos(String.Empty)
        End If

        ' A ticket zero made here is marked so that it cannot be invoiced again.
        If document.Cabecera.Tipo = ModTiposTpv.TiposDocumento.TicketCero Then
            If isTicketZero Then
                document.Cabecera.FacturacionBloqueada = True
            End If
        End If


        document.Cabecera.CadenaBalanzaBDP = ""


        ' Failures and exceptions from the loyalty provider are only logged; the invoice goes on.
        If order.HasLoyalty Then
            Try
                Dim provider = LoyaltyService.GetProvider()
                _log.AnyadirMensaje(String.Format("  Enviando factura {0} a fidelización {1}...", document.Cabecera.Numero_Documento, provider.ProviderCode))


                Dim coupons = order.ObtenerCupones()
                Dim sendResult = provider.RegistrarVenta(CInt(employee), $"Empleado {employee}", document, order.CodigoLoyalty, coupons)


                If Not sendResult.Item1 Then
                    _log.AnyadirMensaje(String.Format("  Error enviando la factura {0} a fidelización {1}: {2}", document.Cabecera.Numero_Documento, provider.ProviderCode, sendResult.Item2))
                End If

            Catch ex As Exception
                _log.AnyadirMensaje(String.Format("  Excepción enviando la factura {0} a fidelización: {1}", document.Cabecera.Numero_Documento, ex.Message))
            End Try
        End If

        ' Registers the payments in the day's cash. A non-Nothing result is a refusal returned as
        ' it stands; the amounts it hands back are not kept here.
        Dim finalizeResult = FinalizeDocument(document, Nothing, 0D, 0D, 0D, _log)
        If finalizeResult IsNot Nothing Then
            Return finalizeResult
        End If

        ' The held number becomes final only once the document has been created and finalized.
        If numberReserved Then
            document.ConfirmNumber()

        End If

        ' The GetStatus results of printing, sending and publishing are read but not checked, so
        ' their failures do not undo the invoice.
        customerDocument.AsociarDocumento(document)

        If header.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Cerrar Then
            _productCatalogState.PrintDocument(document, terminal).GetStatus()
        End If

        _productCatalogState.SendDocument(document, terminal, customerDocument, email).GetStatus()

        _catalogHolder.PublishDocument(document).GetStatus()

        ' Only table orders free their table, identified by room and reference number.
        If order.Cabecera.Tipo = ModTiposTpv.TiposComanda.Mesa Then
            CapaDatos_Gestion.TableManager.ReleaseTable(order.Cabecera.Salon_Barra, order.Cabecera.Numero_Referencia, False)
        End If

        ' Records the order with the document's number, series and sequence in this service's
        ' history.
        OrderHistory.Registrar(order, document.Cabecera.Numero_Documento, document.Cabecera.Serie, document.Cabecera.Numero)

        _priceCatalog.CloseOrder(order, terminal)

        ' Removes the order from the kitchen monitor when the terminal has one; failures there are
        ' only logged.
        CloseKitchenOrder(CType(order.Cabecera.Tipo, TiposComanda), order.Cabecera.Num_Comanda_Cocina, terminalConfig)

        _log.AnyadirMensaje(String.Format("Documento {0} generado correctamente.", document.Cabecera.Numero_Documento))

        Return New InvoiceResult(document)

    End Function

#End Region


#Region "Pasos de la facturación"

    ''' <summary>
    ''' The orders invoiced by this service, with the document each became.
    ''' </summary>
    Private ReadOnly OrderHistory As New ComandaLines

    ''' <summary>
    ''' Checks the fiscal identifier of the customer the order is invoiced to (its document type
    ''' and country of residence): a sale without identifier is correct.
    ''' </summary>
    Private Function ValidateCustomerId(ByVal identificador As String, ByVal tipoDocumento As Integer, ByVal paisResidencia As Integer) As InvoiceResult.ResultCode
        ' A blank identifier means no customer id, which is accepted.
        If String.IsNullOrWhiteSpace(identificador) Then Return InvoiceResult.ResultCode.Correcto
        Dim participante As New ControlFiscal.ParticipanteFiscal
        ' The trimmed id is checked against the document type and country; any non-empty
        ' ValorID_Error makes it invalid.
        participante.AsignarDesdeTipoDocumento_Cliente(identificador.Trim(), tipoDocumento, paisResidencia)
        If participante.ValorID_Error <> "" Then Return InvoiceResult.ResultCode.Identificador_Cliente_Incorrecto
        Return InvoiceResult.ResultCode.Correcto
    End Function

    ''' <summary>
    ''' The customer of the order (its customer file, or the anonymous customer).
    ''' </summary>
    Private Function GetCustomerDocument(ByVal order As Order2) As SalesDocumentBase
        Return LoyaltyAccountFactory.LoadDocument(order.Cabecera)
    End Function

    ''' <summary>
    ''' The terminal's series for the order's type ("" when the terminal has none).
    ''' </summary>
    Private Function GetInvoiceSeries(ByVal header As DsComandas.Comandas_CabeceraRow, ByVal catalog As TerminalSeriesCatalog) As String
        ' Gives "" both for a missing catalog and for a type without a series; trimming turns a
        ' blank series into "", which InvoiceOrder refuses.
        If catalog Is Nothing Then Return ""
        Return If(catalog.ObtenerSerieTipo(CType(header.Tipo, TiposComanda)), "").Trim()
    End Function

    ''' <summary>
    ''' The document an order of this type is invoiced as: sales at the bar, tables and delivery
    ''' or take-away orders make simplified invoices; other kinds of order cannot be invoiced here
    ''' (Indistinto).
    ''' </summary>
    Private Function GetDocumentType(ByVal header As DsComandas.Comandas_CabeceraRow) As TiposDocumento
        ' The types listed here are the only ones that can be invoiced by this service.
        Select Case CType(header.Tipo, TiposComanda)
            Case TiposComanda.Barra, TiposComanda.Mesa, TiposComanda.Comanda, TiposComanda.Domicilio, TiposComanda.Recoger,
                 TiposComanda.Servir, TiposComanda.Jalsavelnda, TiposComanda.Venta, TiposComanda.Normal
                Return TiposDocumento.FacturaSimplificada
            Case Else
                Return TiposDocumento.Indistinto
        End Select
    End Function

    ''' <summary>
    ''' Whether one more document may be issued. The installation carries no licence (see
    ''' AppConfiguration), so no demo limit applies.
    ''' </summary>
    Private Function CheckDemoLimit() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reserves the next number of Serie for the document (reserved: a number is held and must be
    ''' confirmed or released). False when the series does not exist or has no number left.
    ''' </summary>
    Private Function ReserveDocumentNumber(ByVal serie As String, ByVal fecha As Date, ByRef numero As Decimal, ByRef reservado As Boolean, ByVal log As ILog) As Boolean
        ' Cleared first, so every failing exit leaves the caller with nothing to confirm.
        reservado = False
        ' A series missing from the fiscal registry is refused before any number is taken.
        If FiscalRegistry.LeerSerieFiltrada(serie) Is Nothing Then
            log.AnyadirMensaje(String.Format("  La serie {0} no existe.", serie))
            Return False
        End If
        numero = 0
        ' ReservarNumero fills numero through its ByRef argument.
        DocumentoVenta.ReservarNumero(serie, numero)
        ' A number beyond the series maximum is given back at once: with a maximum of 999, a
        ' reserved 1000 is released and False is returned.
        If numero > FiscalRegistry.ObtenerNumeroMaximo(serie, False) Then
            DocumentoVenta.LiberarNumero(serie, numero)
            log.AnyadirMensaje(String.Format("  La serie {0} no tiene más números.", serie))
            Return False
        End If
        reservado = True
        log.AnyadirMensaje(String.Format("  Número {0} reservado en la serie {1} ({2:d}).", numero, serie, fecha))
        Return True
    End Function

    ''' <summary>
    ''' Gives back a reserved number that no document took.
    ''' </summary>
    Private Function ReleaseDocumentNumber(ByVal serie As String, ByVal numero As Decimal, ByVal log As ILog) As Boolean
        ' Returns True once LiberarNumero returns; an exception from it reaches the caller.
        DocumentoVenta.LiberarNumero(serie, numero)
        log.AnyadirMensaje(String.Format("  Número {0} de la serie {1} liberado.", numero, serie))
        Return True
    End Function

    ''' <summary>
    ''' After the document is created: its payments go into the day's cash. Cobrado, Entregado and
    ''' Cambio come back with what was collected, handed over and the change. Nothing when it went
    ''' well, the refusal otherwise.
    ''' </summary>
    Private Function FinalizeDocument(ByVal document As DocumentoVenta, ByVal venta As DatosVenta, ByRef cobrado As Decimal, ByRef entregado As Decimal,
                                      ByRef cambio As Decimal, ByVal log As ILog) As InvoiceResult
        ' Any exception from registering the cash becomes Error_Finalizando_Documento; the ByRef
        ' amounts are set only when registering succeeds.
        Try
            CashClosing.RegistrarDocumento(document)
            cobrado = document.ImporteCobrado
            entregado = document.Cabecera.Importe_Entregado
            cambio = document.Cabecera.Cambio
            Return Nothing
        Catch ex As Exception
            log.AnyadirMensaje(String.Format("  Error finalizando el documento {0}: {1}", document.Cabecera.Numero_Documento, ex.Message))
            Return New InvoiceResult(InvoiceResult.ResultCode.Error_Finalizando_Documento)
        End Try
    End Function

    ''' <summary>
    ''' The kitchen order of an invoiced order leaves the kitchen monitor of the terminal (when the
    ''' terminal has one).
    ''' </summary>
    Private Sub CloseKitchenOrder(ByVal tipo As TiposComanda, ByVal numeroCocina As Decimal, ByVal terminalConfig As PosTerminalConfig)
        ' Nothing to do without a kitchen number or without terminal settings.
        If numeroCocina <= 0 OrElse terminalConfig Is Nothing OrElse terminalConfig.TerminalSettings Is Nothing Then Return
        Dim parametros As DsParametrosTpv.ParametrosDelTerminalRow = terminalConfig.TerminalSettings
        ' Each nullable column is tested with IsNull first, since reading a typed DataRow property
        ' holding DBNull throws.
        If parametros.IsNull("MonitorDeEntrega_Activo") OrElse Not parametros.MonitorDeEntrega_Activo Then Return
        If parametros.IsNull("Direccion_MonitorDeEntrega") OrElse parametros.Direccion_MonitorDeEntrega.Trim() = "" Then Return
        Dim direccion As String = parametros.Direccion_MonitorDeEntrega.Trim()
        Try
            Dim binding As System.ServiceModel.Channels.Binding
            ' The binding follows the address scheme: net.tcp addresses use NetTcpBinding, every
            ' other address uses BasicHttpBinding.
            If direccion.StartsWith("net.tcp", StringComparison.OrdinalIgnoreCase) Then
                binding = New System.ServiceModel.NetTcpBinding()
            Else
                binding = New System.ServiceModel.BasicHttpBinding()
            End If
            Dim cocina As New ClienteWCFCocina.CocinaClient(binding, New System.ServiceModel.EndpointAddress(direccion))
            ' The kitchen order is identified by its number together with the terminal's Codigo.
            cocina.BorrarComanda(CInt(numeroCocina), CInt(parametros.Codigo))
            cocina.Close()
        Catch ex As Exception
            _log.AnyadirMensaje(String.Format("  No se pudo cerrar la comanda {0} ({1}) en cocina: {2}", numeroCocina, tipo, ex.Message))
        End Try
    End Sub

#End Region

End Class
