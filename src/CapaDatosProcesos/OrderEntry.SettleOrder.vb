' Settles an order: it validates the order and the customer account, chooses series and document
' type, reserves numbers, and collects payment either directly or through the payment screen. It
' then splits the order by series and creates one document per part. That happens through
' DocumentoVenta, or, for native-engine delivery notes and table invoices, through
' MantenimientoAlbaran and the native invoice. The header object pVariablesAuxiliaresCalendar
' carries print format, amounts and flags from payment into validation, creation and printing.
' Every part passes ValidarDocumento before the loop that numbers and writes them, and many
' earlier failures call DeshacerTotalizacion before returning False.
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil

Partial Public Class OrderEntry

    ''' <summary>
    ''' Returns True only after every per-series document has been created and post-processed. purd
    ''' is ByRef and is changed along the way: surcharge, discount, notes, delivery person and
    ''' points. A pImporteEntregado of zero or less means the tendered amount is taken from the
    ''' order. pMensajesAuxiliaresCruzado is the customer account; it is defaulted when Nothing and
    ''' may be replaced for customer code 999999. A pIdWeb of zero or more selects a payment method
    ''' by code for direct payment. pMostrarMensajes only gates the final release and screen
    ''' refresh; message boxes appear regardless of it.
    ''' </summary>
    Private Function SettleOrder(ByRef purd As Order2,
                                 Optional ByVal pImporteEntregado As Decimal = 0,
                                 Optional ByRef pMensajesAuxiliaresCruzado As SalesDocumentBase = Nothing,
                                 Optional ByVal pIdWeb As Integer = -1,
                                 Optional ByVal pMostrarMensajes As Boolean = True) As Boolean

        ' Some of these locals are passed down rather than computed here: pNumeroDocumento goes to
        ' ReserveReferenceNumber, pNuevaSerie to ReserveDocumentNumber, and pImporteFactura to
        ' PrepararFacturaAlbaran and Facturar. The pSerie* flags record which rule last replaced
        ' the ticket series.
        Dim pImporteFactura As Decimal
        Dim pNumeroDocumento As Decimal
        Dim pPuntosRegalo As Decimal
        Dim pSeriePagos As Boolean
        Dim pSeriePublica As Boolean
        Dim pSerieWeblink As Boolean
        Dim pSerieBalanza As Boolean
        Dim pNuevaSerie As Boolean
        Dim pTotalVenta As Decimal

        ' An order without data is rejected silently, before any message or side effect.
        If Not purd.HayDatos Then
            Return False
        End If

        ' The maximum-amount check runs before anything else is touched; the error text is
        ' formatted with the configured limit ImporteMaximoFacturarComanda.
        If Not ComprobarImporteMaximoComanda(purd) Then
            MessageBoxError(String.Format(Traducs.Traducs.Traduc(9905) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(22691),
                                          CapaUtil.zDecimales.bDecPrecioParaTotal(AppState.GeneralParams.ImporteMaximoFacturarComanda)), False, False)
            Return False
        End If

        ' The waiter check applies only when all four hold: ComprobarCamarero is configured,
        ' IsReadOnly is set, a printer object exists, and the current waiter lacks the Opc_Cobros
        ' permission. Without a current waiter the printer is asked about code 0. Any non-empty
        ' answer is shown and stops the settlement.
        If AppConfig.PrinterSettings.ComprobarCamarero AndAlso IsReadOnly AndAlso
                PrinterHolder._printer IsNot Nothing AndAlso
                Not WaiterPermissions.Obtener(False).Opc_Cobros Then
            Dim pAvisoCamarero As String = PrinterHolder._printer.ComprobarCamarero(CInt(If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D)))
            If pAvisoCamarero <> "" Then
                MessageBoxError(pAvisoCamarero, False, False)
                Return False
            End If
        End If

        ' Defaulting to an anonymous account lets the many later reads of IsExempt, IsGift,
        ' IsEnabled and similar members run without Nothing checks. Because the parameter is
        ' ByRef, a caller passing a variable gets this account back.
        If pMensajesAuxiliaresCruzado Is Nothing Then
            pMensajesAuxiliaresCruzado = New AnonymousLoyaltyAccount
        End If

        ' A maintenance object left from an earlier settlement is disposed and cleared, so this
        ' run never reuses it; the native delivery-note path assigns a fresh one.
        If MantenimientoAlbaran IsNot Nothing Then
            MantenimientoAlbaran.Dispose()
            MantenimientoAlbaran = Nothing
        End If

        ' Filled by MantenimientoAlbaran.Facturar in the native document path; later read for the
        ' number notification, totals, printing and email.
        Dim pFacturaNativa As NativeInvoiceDocument = Nothing

        'Prepara las variables de entorno
        Dim pSerieFactura As String
        ' ObtenerSerieFactura chooses the base series from the order and the account. An empty
        ' result stops the settlement before any number is reserved. The value is kept below as
        ' pSerieFactura2, the reference for company and exercise comparisons.
        pSerieFactura = ObtenerSerieFactura(purd, pMensajesAuxiliaresCruzado)

        If pSerieFactura = "" Then
            MessageBoxError(Traducs.Traducs.Traduc(21927), False, False)
            Return False
        End If

        Dim eTipoDocumentoSerie As ModTiposTpv.TiposDocumento
        ' eTipoDocumentoSerie is the type implied by the series. eTipoDocumento starts from it and
        ' can later switch to Albaran. On a handheld, the series type has to equal the type given
        ' by ObtenerTipoDocPorModalidad.
        eTipoDocumentoSerie = ObtenerTipoDocDelaSerie(purd.Cabecera)

        If IsHandy AndAlso eTipoDocumentoSerie <> ObtenerTipoDocPorModalidad() Then
            MessageBoxError(Traducs.Traducs.Traduc(9824), False, False)
            Return False
        End If

        ' Orders whose header Tipo is 2 need an account that is exempt or rectified and has a
        ' non-blank TerminalId, plus a delivery person. A zero Repartidor is first replaced by the
        ' terminal default; the settlement stops only if that default is also 0. Tipo 2 also
        ' forces esAbonar further down.
        If purd.Cabecera.Tipo = 2 Then
            If Not pMensajesAuxiliaresCruzado.IsExempt AndAlso
                    Not pMensajesAuxiliaresCruzado.IsRectified Then
                MessageBoxError(Traducs.Traducs.Traduc(9830), False, False)
                Return False
            End If

            If pMensajesAuxiliaresCruzado.TerminalId.Trim() = "" Then
                MessageBoxError(Traducs.Traducs.Traduc(9831), False, False)
                Return False
            End If

            If purd.Cabecera.Repartidor = 0 Then
                purd.Cabecera.Repartidor = _configuration.TerminalSettings.Repartidor_PorDefecto
            End If
            If purd.Cabecera.Repartidor = 0 Then
                MessageBoxError(Traducs.Traducs.Traduc(4397), False, False)
                Return False
            End If
        End If

        ' With scales configured, OkTotalizar_Balanzas fills pMensajeBalanza with the reason
        ' whenever it refuses.
        If AppConfiguration.HayConfigBalanzas() Then
            Dim pMensajeBalanza As String = ""
            If Not OkTotalizar_Balanzas(purd, pMensajeBalanza) Then
                MessageBoxError(pMensajeBalanza, False, False)
                Return False
            End If
        End If

        ' Each prevalidation returns False to stop the settlement; this method adds no message of
        ' its own for them.
        If Not TotalizarModoOffline_Reorden_TPV(purd) Then
            Return False
        End If

        If Not PrevalidacionTotalizarLoyalty() Then
            Return False
        End If

        ' The NFC reader prevalidation is skipped on kiosk devices.
        If Device2.Tipo <> Perifericos.IdenticadorDispositivo.TipoDispositivo.Kiosko AndAlso
                Not PrevalidacionComanda_TipoLectorNFC(purd) Then
            Return False
        End If

        ' pLineasCompletas starts True and ComprobarLineasPendientes may clear it. Only handheld,
        ' non-kiosk terminals are asked about incomplete lines, with No as the default, and No
        ' stops the settlement. On other terminals incomplete lines pass unchecked.
        Dim pLineasCompletas As Boolean = True
        ComprobarLineasPendientes(purd, pLineasCompletas)
        If Not pLineasCompletas AndAlso IsHandy AndAlso
                Device2.Tipo <> Perifericos.IdenticadorDispositivo.TipoDispositivo.Kiosko AndAlso
                MessageBoxPregunta(Traducs.Traducs.Traduc(14843), MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.No Then
            Return False
        End If

        ' The customer's rate is applied unless the order is internal, the series produces an
        ' automatic invoice, or the order already has a fixed rate (TarifaFijada).
        If _orderType <> ModTiposTpv.TiposComanda.Interna AndAlso
                eTipoDocumentoSerie <> ModTiposTpv.TiposDocumento.FacturaAutomatica AndAlso
                Not purd.TarifaFijada Then
            AplicarTarifaCliente(purd, pMensajesAuxiliaresCruzado, False)
        End If

        If purd.Cabecera.Total_Lineas = 0 Then
            Dim pAvisos As Integer = 0
            If purd.Cabecera.Recargo_Total > 0 Then
                pAvisos += 1
            End If
            If purd.Cabecera.Dto_Total > 0 Then
                pAvisos += 2
            End If
            ' When both adjustments exist but Total_Comanda is zero, the flags are dropped and no
            ' question is asked.
            If pAvisos = 3 AndAlso purd.Cabecera.Total_Comanda = 0 Then
                pAvisos = 0
            End If
            If pAvisos > 0 Then
                Dim pPregunta As String = ""
                ' The question text depends on the flag value and on the series type. Types are
                ' grouped as tickets, simplified/table/automatic invoices, delivery notes, and the
                ' rest. A second line, also chosen by the flag value, is appended.
                Select Case pAvisos
                    Case 1
                        Select Case eTipoDocumentoSerie
                            Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.TicketRegalo
                                pPregunta = Traducs.Traducs.Traduc(9837)
                            Case ModTiposTpv.TiposDocumento.FacturaSimplificada, ModTiposTpv.TiposDocumento.FacturaMesa, ModTiposTpv.TiposDocumento.FacturaAutomatica
                                pPregunta = Traducs.Traducs.Traduc(9838)
                            Case ModTiposTpv.TiposDocumento.Albaran
                                pPregunta = Traducs.Traducs.Traduc(9839)
                            Case Else
                                pPregunta = Traducs.Traducs.Traduc(9836)
                        End Select
                        pPregunta = pPregunta & vbCrLf & Traducs.Traducs.Traduc(9840)
                    Case 2
                        Select Case eTipoDocumentoSerie
                            Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.TicketRegalo
                                pPregunta = Traducs.Traducs.Traduc(9843)
                            Case ModTiposTpv.TiposDocumento.FacturaSimplificada, ModTiposTpv.TiposDocumento.FacturaMesa, ModTiposTpv.TiposDocumento.FacturaAutomatica
                                pPregunta = Traducs.Traducs.Traduc(9844)
                            Case ModTiposTpv.TiposDocumento.Albaran
                                pPregunta = Traducs.Traducs.Traduc(9845)
                            Case Else
                                pPregunta = Traducs.Traducs.Traduc(9841)
                        End Select
                        pPregunta = pPregunta & vbCrLf & Traducs.Traducs.Traduc(9846)
                    Case 3
                        Select Case eTipoDocumentoSerie
                            Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.TicketRegalo
                                pPregunta = Traducs.Traducs.Traduc(9849)
                            Case ModTiposTpv.TiposDocumento.FacturaSimplificada, ModTiposTpv.TiposDocumento.FacturaMesa, ModTiposTpv.TiposDocumento.FacturaAutomatica
                                pPregunta = Traducs.Traducs.Traduc(9851)
                            Case ModTiposTpv.TiposDocumento.Albaran
                                pPregunta = Traducs.Traducs.Traduc(9853)
                            Case Else
                                pPregunta = Traducs.Traducs.Traduc(9847)
                        End Select
                        pPregunta = pPregunta & vbCrLf & Traducs.Traducs.Traduc(9854)
                End Select
                ' The default answer is No. Yes removes exactly the flagged adjustments: 1 clears
                ' only the surcharge, 2 only the discount, 3 both. No undoes the totalization and
                ' stops.
                If MessageBoxPregunta(pPregunta, MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.Yes Then
                    If pAvisos <> 2 Then
                        purd.AsignarRecargo(0, False)
                    End If
                    If pAvisos <> 1 Then
                        purd.AsignarDescuento(0, False)
                    End If
                Else
                    DeshacerTotalizacion(purd)
                    Return False
                End If
            End If
        End If

        ' A scale-emitter terminal may not keep discounts or surcharges; the operator can remove
        ' them or stop. It also refuses a customer code above zero and a gift order. Each refusal
        ' undoes the totalization.
        If EsBalanzaEmisora Then
            If purd.Cabecera.Dto_Total <> 0 OrElse purd.Cabecera.Recargo_Total <> 0 Then
                Dim pPreguntaBalanza As String = Traducs.Traducs.Traduc(14087)
                pPreguntaBalanza = pPreguntaBalanza & vbCrLf & Traducs.Traducs.Traduc(9846)
                If MessageBoxPregunta(pPreguntaBalanza, MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.Yes Then
                    If purd.Cabecera.Dto_Total <> 0 Then
                        purd.AsignarDescuento(0, False)
                    End If
                    If purd.Cabecera.Recargo_Total <> 0 Then
                        purd.AsignarRecargo(0, False)
                    End If
                Else
                    DeshacerTotalizacion(purd)
                    Return False
                End If
            End If
            If purd.Cabecera.Codigo_Cliente > 0 Then
                MessageBoxError(Traducs.Traducs.Traduc(14088), False, False)
                DeshacerTotalizacion(purd)
                Return False
            End If
            If purd.Cabecera.Regalo Then
                MessageBoxError(Traducs.Traducs.Traduc(14089), False, False)
                DeshacerTotalizacion(purd)
                Return False
            End If
        End If

        ' On TpvNet devices, a surcharge of 30 percent or more needs confirmation, with Yes as the
        ' default. Below 99.99, for example 45, the message shows the formatted percentage; from
        ' 99.99 up a fixed message is used instead.
        If Device2.Tipo = Perifericos.IdenticadorDispositivo.TipoDispositivo.TpvNet AndAlso purd.Cabecera.Recargo_Pct >= 30 Then
            Dim pAvisoRecargo As String
            If purd.Cabecera.Recargo_Pct < 99.99D Then
                pAvisoRecargo = String.Format(Traducs.Traducs.Traduc(9860), CapaUtil.zDecimales.FPorcentaje(purd.Cabecera.Recargo_Pct))
            Else
                pAvisoRecargo = Traducs.Traducs.Traduc(9861)
            End If
            If MessageBoxPregunta(pAvisoRecargo & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(4171), MessageBoxButtons.YesNo, DialogResult.Yes) <> DialogResult.Yes Then
                DeshacerTotalizacion(purd)
                Return False
            End If
        End If

        ' The line-limit message names the terminal; exceeding the limit undoes the totalization.
        If purd.ExcedeLimiteLineas() Then
            MessageBoxError(String.Format(Traducs.Traducs.Traduc(9862), _configuration.NombreTerminal), False, False)
            DeshacerTotalizacion(purd)
            Return False
        End If

        ' The tendered amount falls back step by step: first the argument, then the order's
        ' Importe_Entregado, then whatever ObtenerImportesEntregados yields. Each step runs only
        ' while the value is still zero or negative.
        If pImporteEntregado <= 0 Then
            pImporteEntregado = purd.Cabecera.Importe_Entregado
        End If
        If pImporteEntregado <= 0 Then
            ObtenerImportesEntregados(purd, pImporteEntregado)
        End If

        ' The tendered amount is capped at 999999999.99, so 1500000000 becomes 999999999.99;
        ' smaller values pass on as they are.
        pImporteEntregado = CDec(Math.Min(CDbl(pImporteEntregado), 999999999.99))

        ' ObtenerSeriesByPedido lists the series the order's parts need. More than one (pVarios)
        ' means several documents will be created, one per series.
        Dim pListaSeriesPDI As List(Of String) = ObtenerSeriesByPedido(purd)
        Dim pVarios As Boolean = pListaSeriesPDI.Count > 1

        ' With several series, an absolute discount is switched to percentage form and the
        ' adjustments are recomputed before the order is split.
        If pVarios AndAlso purd.Cabecera.Dto_Total <> 0 AndAlso Not purd.Cabecera.Dto_De_Pct Then
            purd.Cabecera.Dto_De_Pct = True
            purd.TotalizarComanda_Ajustes()
        End If

        ' This header object travels through the rest of the method. The payment screen reads it,
        ' ValidarDocumento and CreateDocument receive it, and its PrintFormat steers the document
        ' type and printing. IsSent defaults to True; for bar orders with an exempt account it
        ' follows ConCliente_FS.
        Dim pVariablesAuxiliaresCalendar As New DocumentHeader
        With pVariablesAuxiliaresCalendar
            .IsSent = True
            If _orderType = ModTiposTpv.TiposComanda.Barra AndAlso pMensajesAuxiliaresCruzado.IsExempt Then
                .IsSent = _configuration.TerminalSettings.ConCliente_FS
            End If

            ' Without the native engine, IsLocked and IsVoided both require a bar order, a gift
            ' account and the auxiliary permission, each with its own terminal switch. IsVoided
            ' additionally needs the invoice-group permission. When IsSent is False, these two
            ' decide between delivery-note and invoice printing below.
            If Not AppConfiguration.MotorPOSMenu_Activo() Then
                .IsLocked = (_orderType = ModTiposTpv.TiposComanda.Barra AndAlso
                     pMensajesAuxiliaresCruzado.IsGift AndAlso
                     _configuration.TerminalSettings.ConCliente_AL AndAlso ConfigContext.TienePermisoAuxiliarActivo)

                .IsVoided = (_orderType = ModTiposTpv.TiposComanda.Barra AndAlso
                     pMensajesAuxiliaresCruzado.IsGift AndAlso
                     _configuration.TerminalSettings.ConCliente_FA AndAlso
                     ConfigContext.TienePermisoAuxiliarActivo AndAlso
                     ConfigContext.TienePermisoFacturasGrupo)
            Else
                .IsLocked = False
            End If
            .PrintFooterText = ""
            .PrintNote = ""
            .ExternalReference = ""
            .IsExported = False
            .IsFiscal = False
            ' Email sending needs three things: the email option visible, an email configuration
            ' code above zero, and the account's IsPrinted flag.
            .SendByEmail = _configuration.TerminalSettings.VisualizarOpcion_EnviosEmail AndAlso
                _configuration.TerminalSettings.Codigo_Config_Email > 0 AndAlso
                pMensajesAuxiliaresCruzado.IsPrinted
            ' TipAmount is seeded with the tendered amount here and later overwritten with the
            ' distributor's ImporteEntregado.
            .TipAmount = pImporteEntregado
        End With

        Dim eTipoDocumento As ModTiposTpv.TiposDocumento
        eTipoDocumento = eTipoDocumentoSerie

        ' pSerieFactura2 keeps the base series fixed while pListaSeries(0) may be replaced. The
        ' list becomes the per-part series list whenever that list is non-empty; in that case both
        ' names refer to the same list.
        Dim pSerieFactura2 As String = pSerieFactura
        Dim pListaSeries As New List(Of String) From {pSerieFactura2}
        If pListaSeriesPDI.Count > 0 Then
            pListaSeries = pListaSeriesPDI
        End If
        ' Several series mark the header IsFiscal, and that flag is also passed to CrearPagos.
        If pVarios Then
            pVariablesAuxiliaresCalendar.IsFiscal = True
        End If

        ' esAbonar goes to CrearPagos. Tipo 2 sets it outright; otherwise it needs a positive
        ' total together with a gift account (under AbonarPorRegalo) or an exempt account. Three
        ' checks then force it back to False: SinAbonar, a Weblink-invoiced order whose Weblink
        ' series passes the check, and a scale emitter using a scale series.
        Dim esAbonar As Boolean
        If purd.Cabecera.Tipo = 2 Then
            esAbonar = True
        ElseIf AppConfiguration.AbonarPorRegalo() Then
            esAbonar = pMensajesAuxiliaresCruzado.IsGift AndAlso purd.Cabecera.Total_Con_Propina > 0
        Else
            esAbonar = pMensajesAuxiliaresCruzado.IsExempt AndAlso purd.Cabecera.Total_Con_Propina > 0
        End If
        If AppConfig.ParallelSettings.SinAbonar Then
            esAbonar = False
        End If
        ' esPedidoFacturado is used again in the home-delivery direct-payment decision.
        Dim esPedidoFacturado As Boolean = purd.Cabecera.ComandaFacturada_Weblink AndAlso
            ConfigContext.ComandasFacturadasWeblink_ComprobarSerieComanda(ConfigContext.ObtenerSerieWeblink(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda)))
        If esPedidoFacturado Then
            esAbonar = False
        End If
        If EsBalanzaEmisora AndAlso ConfigContext.EsSerieBalanza(ConfigContext.ObtenerSerieBalanza(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))) Then
            esAbonar = False
        End If
        ' Payments are numbered against the first series. The exception is the active external
        ' table whose id equals pIdWeb, which uses its own configured series.
        Dim pSerieFacturaAPagos As String = pListaSeries(0)

        If AppConfig.ExternalTableSettings.Activo AndAlso
            pIdWeb > 0 AndAlso
            _configuration.MesaExternaId = pIdWeb Then
            pSerieFacturaAPagos = _configuration.MesaExternaSerieAAsignarPagos
        End If

        ' A reference number is reserved unless the native engine is on and the series type is
        ' Albaran. A failed reservation undoes the totalization. ReservarNumero then runs in every
        ' case with whatever pNumeroDocumento holds.
        If Not AppConfiguration.MotorPOSMenu_Activo() OrElse eTipoDocumentoSerie <> ModTiposTpv.TiposDocumento.Albaran Then
            If Not ReserveReferenceNumber(pSerieFacturaAPagos, eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran, pNumeroDocumento) Then
                DeshacerTotalizacion(purd)
                Return False
            End If
        End If
        DocumentoVenta.ReservarNumero(pSerieFacturaAPagos, pNumeroDocumento)

        ' The distributor wraps the payment lines built by CrearPagos. Its ImporteTotal,
        ' ImportePagado and ImportePendiente drive the direct-payment and completion decisions
        ' below.
        Dim pDistribuidorPagos As New PaymentDistributor(CrearPagos(purd, pMensajesAuxiliaresCruzado, esAbonar, eTipoDocumentoSerie, pNumeroDocumento,
                                                                   pSerieFacturaAPagos, CurrentWaiter, pVarios, pVariablesAuxiliaresCalendar.IsFiscal,
                                                                   Nothing, TicketStatus.Open))
        ' The report totals detail is read for _isPrinted in the direct-payment check and is also
        ' passed to PrepararFacturaAlbaran.
        Dim pDetalleTotales As ReportTotals.ReportTotalsDetail = ObtenerTotalesInforme(True)
        Dim pImporteAux1 As Decimal = 0
        Dim pImporteAux2 As Decimal = 0
        Dim pImporteAux3 As Decimal = 0
        ' pAbrirCajon starts from the terminal setting and is forced True when an already started
        ' document ends fully paid.
        Dim pAbrirCajon As Boolean = _configuration.TerminalSettings.AbrirCajonDespuesDeCerrar
        Dim pPagoDirecto As Boolean = False
        Dim pFormaPago As DsParametrosTpv.FormasDePagoRow = _configuration.FormaPagoPorDefecto
        Dim pTipoImpresion As ModTiposTpv.TiposImpresionDocumentos = ModTiposTpv.TiposImpresionDocumentos.Vacio

        ' Internal orders never use pIdWeb, so they fall through to the other direct-payment
        ' rules.
        If _orderType = ModTiposTpv.TiposComanda.Interna Then
            pIdWeb = -1
        End If

        ' Direct payment is decided by the first rule that matches, in this order: a pIdWeb
        ' payment method, a gift order not delivered home, personal consumption, header Tipo 4,
        ' home delivery, and finally an unstarted bar ticket governed by ModoPagosDirectos.
        ' pTipoImpresion records the print format the direct payment will use.
        If pIdWeb >= 0 Then
            ' An unknown pIdWeb method leaves payment to the screen, but the IsSent check below
            ' still runs.
            If _configuration.ExisteFormaPago(pIdWeb, True) Then
                pPagoDirecto = True
                pFormaPago = _configuration.ObtenerFormaPago(pIdWeb, True)
                pTipoImpresion = ModTiposTpv.TiposImpresionDocumentos.Cerrar
            Else
                pPagoDirecto = False
            End If
            ' When IsSent is False, exactly one of IsLocked and IsVoided must be set: IsLocked
            ' prints a delivery note, IsVoided an invoice. If both or neither are set, a warning
            ' is shown and direct payment is cancelled.
            If Not pVariablesAuxiliaresCalendar.IsSent Then
                If pVariablesAuxiliaresCalendar.IsLocked <> pVariablesAuxiliaresCalendar.IsVoided Then
                    pTipoImpresion = If(pVariablesAuxiliaresCalendar.IsLocked,
                                        ModTiposTpv.TiposImpresionDocumentos.Albaran,
                                        ModTiposTpv.TiposImpresionDocumentos.Factura)
                Else
                    MostrarAviso(Traducs.Traducs.Traduc(22066), False)
                    pPagoDirecto = False
                End If
            End If
        ElseIf purd.Cabecera.Regalo AndAlso _orderType <> ModTiposTpv.TiposComanda.Domicilio Then
            pPagoDirecto = True
            pFormaPago = _configuration.FormaPagoEfectivo
            pTipoImpresion = ModTiposTpv.TiposImpresionDocumentos.Cerrar
        ElseIf purd.Cabecera.Personal Then
            If _configuration.TerminalSettings.DesactivarPagoDirectoConsumoPersonal Then
                pPagoDirecto = False
            Else
                pPagoDirecto = True
                pFormaPago = _configuration.FormaPagoEfectivo
                pTipoImpresion = ModTiposTpv.TiposImpresionDocumentos.Cerrar
            End If
        ElseIf purd.Cabecera.Tipo = 4 Then
            ' Tipo 4 pays directly and forces delivery-note printing on the header.
            pPagoDirecto = True
            pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Albaran
            pTipoImpresion = ModTiposTpv.TiposImpresionDocumentos.Albaran
        ElseIf _orderType = ModTiposTpv.TiposComanda.Domicilio Then
            If Not esPedidoFacturado OrElse pDistribuidorPagos.ImporteTotal() <= pDistribuidorPagos.ImportePagado() Then
                pPagoDirecto = True
                pTipoImpresion = ModTiposTpv.TiposImpresionDocumentos.Cerrar
            End If
        ElseIf eTipoDocumentoSerie = ModTiposTpv.TiposDocumento.TicketBarra AndAlso Not purd.BolDocumIniciado Then
            ' Activado pays in cash. ActivadoSoloSinCliente pays in cash only when the account is
            ' not enabled. ActivadoSoloConCliente pays with the configured card method, but only
            ' for an exempt account and a method code above zero. Any other mode uses the payment
            ' screen.
            Select Case _configuration.ModoPagosDirectos
                Case ModTiposTpv.PagosDirectos.Activado
                    pPagoDirecto = True
                    pFormaPago = _configuration.FormaPagoEfectivo
                Case ModTiposTpv.PagosDirectos.Desactivado
                    pPagoDirecto = False
                Case ModTiposTpv.PagosDirectos.ActivadoSoloSinCliente
                    pPagoDirecto = Not pMensajesAuxiliaresCruzado.IsEnabled
                    If pPagoDirecto Then
                        pFormaPago = _configuration.FormaPagoEfectivo
                    End If
                Case ModTiposTpv.PagosDirectos.ActivadoSoloConCliente
                    pPagoDirecto = pMensajesAuxiliaresCruzado.IsExempt AndAlso _configuration.TerminalSettings.Forma_Pago_Directo_Tarjeta > 0
                    If pPagoDirecto Then
                        pFormaPago = _configuration.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago_Directo_Tarjeta, True)
                    End If
                Case Else
                    pPagoDirecto = False
            End Select
            ' A scale emitter always pays directly in cash, whatever the mode.
            If EsBalanzaEmisora Then
                pPagoDirecto = True
                pFormaPago = _configuration.FormaPagoEfectivo
            End If
            If pPagoDirecto Then
                pTipoImpresion = ModTiposTpv.TiposImpresionDocumentos.Cerrar
            End If
        End If

        ' Direct payment with method code 1 is refused while the report totals are not printed; a
        ' warning is shown and the payment screen takes over.
        If pPagoDirecto AndAlso Not pDetalleTotales._isPrinted AndAlso pFormaPago.Codigo = 1 Then
            pPagoDirecto = False
            MostrarAviso(Traducs.Traducs.Traduc(9866), False)
        End If

        ' On a PC scale, the customer display shows the total and the change. Change is tendered
        ' minus total only when tendered exceeds the total, otherwise 0; for example, 20 tendered
        ' on 12.50 shows 7.50.
        If Perifericos.HAL_Balanza.SoyBalanzaPC() Then
            TicketPrinter.MostrarTotal(CDec(eTipoDocumentoSerie), purd.Cabecera.Total_Con_Propina,
                                       If(pImporteEntregado > 0 AndAlso pImporteEntregado > purd.Cabecera.Total_Con_Propina,
                                          pImporteEntregado - purd.Cabecera.Total_Con_Propina, 0D))
        End If

        ' There are three outcomes. An already started document that is now fully paid, on Tipo 2
        ' or a handheld, simply closes and opens the drawer. Direct payment charges automatically.
        ' Anything else goes through the payment screen.
        If purd.BolDocumIniciado AndAlso pDistribuidorPagos.ImporteTotal() = pDistribuidorPagos.ImportePagado() AndAlso
                (purd.Cabecera.Tipo = 2 OrElse IsHandy) Then
            pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Cerrar
            pAbrirCajon = True
        ElseIf pPagoDirecto Then
            Dim pImporteCobro As Decimal
            Dim pPendiente As Decimal = pDistribuidorPagos.ImportePendiente()
            ' The charged amount is the tendered amount when it covers the pending one, so change
            ' can arise: pending 30 with 50 tendered charges 50. With nothing tendered, the
            ' pending amount is charged silently. A short amount, say 20, asks whether to charge
            ' the full 30, and No stops the settlement.
            If pImporteEntregado >= pPendiente Then
                pImporteCobro = pImporteEntregado
            ElseIf pImporteEntregado = 0 OrElse
                    MessageBoxPregunta(String.Format(Traducs.Traducs.Traduc(9436), CapaUtil.zDecimales.FPrecioParaTotal(pImporteEntregado), CapaUtil.zDecimales.FPrecioParaTotal(pPendiente)),
                                       MessageBoxButtons.YesNo, DialogResult.Yes) = DialogResult.Yes Then
                pImporteCobro = pPendiente
            Else
                DeshacerTotalizacion(purd)
                Return False
            End If
            pVariablesAuxiliaresCalendar.PrintFormat = pTipoImpresion
            ' Native-engine delivery notes skip payment calculation. If the first calculated line
            ' is unpaid and carries a Code, that code is shown as the message, but settlement
            ' continues.
            If Not (pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Albaran And AppConfiguration.MotorPOSMenu_Activo()) Then
                Dim pLineasPago As List(Of PaymentLine) = pDistribuidorPagos.CalculatePayments(pFormaPago.Codigo, pImporteCobro)
                If pLineasPago IsNot Nothing AndAlso pLineasPago.Count > 0 AndAlso Not pLineasPago(0).IsPaid AndAlso Not String.IsNullOrEmpty(pLineasPago(0).Code) Then
                    MessageBoxError(pLineasPago(0).Code, False, False)
                End If
            End If
        Else
            ' A handheld with no payment methods in the distributor context stops here instead of
            ' opening the payment screen. A True return from MostrarPantallaCobro is treated as
            ' cancellation and undoes the totalization.
            If Not pPagoDirecto AndAlso IsHandy AndAlso pDistribuidorPagos.Context.PaymentMethods.Select().Length = 0 Then
                MessageBoxError(Traducs.Traducs.Traduc(9869), False, False)
                DeshacerTotalizacion(purd)
                Return False
            End If
            If pDistribuidorPagos.MostrarPantallaCobro(pVariablesAuxiliaresCalendar) Then
                DeshacerTotalizacion(purd)
                Return False
            End If
        End If

        ' Payments are confirmed for every outcome except a native-engine delivery note; a refusal
        ' undoes the totalization.
        If Not (pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Albaran And AppConfiguration.MotorPOSMenu_Activo()) AndAlso
                Not pDistribuidorPagos.ConfirmarPagos() Then
            DeshacerTotalizacion(purd)
            Return False
        End If

        ' If an amount was tendered but the distributor recorded none, the distributor takes the
        ' larger of that amount and the total, then derives change. For example, 50 on a total of
        ' 42 gives 50 and change 8, while 30 on 42 gives 42 and no change.
        If pVariablesAuxiliaresCalendar.TipAmount <> 0 AndAlso pDistribuidorPagos.ImporteEntregado = 0 Then
            pDistribuidorPagos.ImporteEntregado = Math.Max(pVariablesAuxiliaresCalendar.TipAmount, pDistribuidorPagos.ImporteTotal())
            pDistribuidorPagos.DueAmount = If(pDistribuidorPagos.ImporteEntregado > pDistribuidorPagos.ImporteTotal(),
                                              pDistribuidorPagos.ImporteEntregado - pDistribuidorPagos.ImporteTotal(), 0D)
        End If
        ' The distributor's final figures are copied onto the header fields named here.
        ' SurchargeAmount, taken from ChangeDue, later drives the gift points.
        pVariablesAuxiliaresCalendar.TipAmount = pDistribuidorPagos.ImporteEntregado
        pVariablesAuxiliaresCalendar.ChangeAmount = pDistribuidorPagos.DueAmount
        pVariablesAuxiliaresCalendar.ServiceCharge = pDistribuidorPagos.MinimumAmount
        pVariablesAuxiliaresCalendar.RoundingAmount = pDistribuidorPagos.MaximumAmount
        pVariablesAuxiliaresCalendar.SurchargeAmount = pDistribuidorPagos.ChangeDue

        ' pCabeceraFactura keeps PrintFormat Vacio unless an invoice of delivery notes is to
        ' follow. Its Factura format is the marker tested throughout the rest of the method.
        Dim pCabeceraFactura As New DocumentHeader With {.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Vacio}
        Dim pTipoDocumentoFactura As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.Indistinto
        Dim pSerieFacturaOriginal As String = ""
        Dim pSerieFacturaFinal As String = ""
        Dim pPagosPendientes As New DsComandas.Comandas_PagosDataTable

        ' Without the native engine, a Factura print choice becomes a delivery note that is
        ' invoiced after closing. The header is cloned for the invoice, and pending payments
        ' (Estado 0) are copied from Lin(9) for it. The document itself becomes an Albaran, with
        ' invoice type FacturaMesa.
        If pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Albaran Then
            eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran
        ElseIf pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura AndAlso Not AppConfiguration.MotorPOSMenu_Activo() Then
            pCabeceraFactura = DocumentHeader.Clonar(pVariablesAuxiliaresCalendar)
            CapaUtil.zDatos.CopiarTabla(pPagosPendientes, purd.Lin(9), String.Format("Estado = {0}", 0), "")
            pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Albaran
            eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran
            pCabeceraFactura.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura
            pTipoDocumentoFactura = ModTiposTpv.TiposDocumento.FacturaMesa
        End If

        ' These flags classify the run. esAlbaran marks a delivery note without the native engine;
        ' esAlbaranNativo and esFacturaNativa mark native-engine documents. esTicket covers
        ' anything that is neither Albaran nor FacturaMesa, and comprobarSeries enables the
        ' company/exercise comparison.
        Dim esAlbaran As Boolean = pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Albaran AndAlso
            Not AppConfiguration.MotorPOSMenu_Activo()
        Dim esAlbaranNativo As Boolean = AppConfiguration.MotorPOSMenu_Activo() AndAlso eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran
        Dim esFacturaNativa As Boolean = AppConfiguration.MotorPOSMenu_Activo() AndAlso
            pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura
        Dim esTicket As Boolean = eTipoDocumento <> ModTiposTpv.TiposDocumento.Albaran AndAlso
            Not (eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa)
        Dim comprobarSeries As Boolean = Not AppConfiguration.MotorPOSMenu_Activo() OrElse
            (pVariablesAuxiliaresCalendar.PrintFormat <> ModTiposTpv.TiposImpresionDocumentos.Albaran AndAlso
             Not (pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura))
        Dim esSerieEspecial As Boolean = False
        Dim esSeriePagos As Boolean = False
        Dim esSeriePublica As Boolean = False
        Dim esSerieWeblink As Boolean = False
        Dim esSerieBalanza As Boolean = False

        ' Series overrides apply only to single-series orders. For tickets, the order-type series
        ' comes first, then the payments and public-sale series in the order set by
        ' PrioridadSeriePublica, then the gift, Weblink and scale series. Each later rule wins
        ' over the earlier ones.
        If Not pVarios Then
            If esTicket Then
                Dim pSerieTipo As String = ""
                If purd.TieneSerieTipo Then
                    pSerieTipo = ConfigContext.ObtenerSerieTipo(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))
                End If
                If pSerieTipo <> "" Then
                    pListaSeries(0) = pSerieTipo
                End If
                ' Without PrioridadSeriePublica, a public sale overrides the payments series; with
                ' it, the payments series overrides the public one.
                If Not AppConfig.SeriesSettings.PrioridadSeriePublica Then
                    Dim pSeriePorPagos As String = pDistribuidorPagos.ObtenerSeriePagos()
                    If pSeriePorPagos <> "" Then
                        pListaSeries(0) = pSeriePorPagos
                        pSeriePagos = True
                    End If
                    If purd.EsVentaPublica Then
                        pListaSeries(0) = ConfigContext.ObtenerSeriePublica(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))
                        pSeriePublica = True
                        pSeriePagos = False
                    End If
                Else
                    If purd.EsVentaPublica Then
                        pListaSeries(0) = ConfigContext.ObtenerSeriePublica(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))
                        pSeriePublica = True
                    End If
                    Dim pSeriePorPagos2 As String = pDistribuidorPagos.ObtenerSeriePagos()
                    If pSeriePorPagos2 <> "" Then
                        pListaSeries(0) = pSeriePorPagos2
                        pSeriePagos = True
                        pSeriePublica = False
                    End If
                End If
                If purd.Cabecera.Regalo Then
                    pListaSeries(0) = ConfigContext.ObtenerSerieRegalo(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))
                    pSeriePagos = False
                    pSeriePublica = False
                End If
                If purd.Cabecera.ComandaFacturada_Weblink Then
                    pListaSeries(0) = ConfigContext.ObtenerSerieWeblink(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))
                    pSeriePagos = False
                    pSeriePublica = False
                    pSerieWeblink = True
                End If
                If EsBalanzaEmisora Then
                    pListaSeries(0) = ConfigContext.ObtenerSerieBalanza(CType(purd.Cabecera.Tipo, ModTiposTpv.TiposComanda))
                    pSeriePagos = False
                    pSeriePublica = False
                    pSerieWeblink = False
                    pSerieBalanza = True
                End If
                ' The chosen series is checked against the special kind of the rule that chose it;
                ' a payments series also needs card or credit payments. If it matches, the ticket
                ' becomes a special delivery note, and the later payment-method and adjustment
                ' checks are skipped for it.
                If (pSeriePagos AndAlso (pDistribuidorPagos.HayPagosTarjeta() OrElse pDistribuidorPagos.HayPagosCredito()) AndAlso ConfigContext.EsSeriePagos(pListaSeries(0))) OrElse
                        (pSeriePublica AndAlso ConfigContext.EsSeriePublica(pListaSeries(0))) OrElse
                        (pSerieBalanza AndAlso ConfigContext.EsSerieBalanza(pListaSeries(0))) OrElse
                        (purd.Cabecera.ComandaFacturada_Weblink AndAlso ConfigContext.ComandasFacturadasWeblink_ComprobarSerieComanda(pListaSeries(0))) Then
                    eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran
                    esAlbaran = True
                    esAlbaranNativo = False
                    esFacturaNativa = False
                    esTicket = False
                    comprobarSeries = True
                    esSerieEspecial = True
                    esSeriePagos = pSeriePagos
                    esSeriePublica = pSeriePublica
                    esSerieWeblink = pSerieWeblink
                    esSerieBalanza = pSerieBalanza
                End If
            ElseIf Not AppConfiguration.MotorPOSMenu_Activo() Then
                ' Non-ticket documents without the native engine use the delivery-note series,
                ' replaced by a payments series when one applies. For a delivery note that will be
                ' invoiced, the delivery-note series stays, and a payments series may replace only
                ' the invoice series.
                pListaSeries(0) = ConfigContext.ObtenerSerieAlbaran()
                If pTipoDocumentoFactura <> ModTiposTpv.TiposDocumento.FacturaMesa Then
                    Dim pSerieAlbaranPagos As String = pDistribuidorPagos.ObtenerSeriePagos()
                    If pSerieAlbaranPagos <> "" Then
                        pListaSeries(0) = pSerieAlbaranPagos
                    End If
                Else
                    pSerieFacturaOriginal = ConfigContext.ObtenerSerieFacturaAlbaranes()
                    pSerieFacturaFinal = pSerieFacturaOriginal
                    Dim pSerieFacturaPagos As String = pDistribuidorPagos.ObtenerSeriePagos()
                    If pSerieFacturaPagos <> "" Then
                        pSerieFacturaFinal = pSerieFacturaPagos
                    End If
                End If
            ElseIf eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                ' With the native engine, a delivery note takes the customer's delivery-note
                ' series.
                pListaSeries(0) = ObtenerSerieAlbaranCliente(pMensajesAuxiliaresCruzado)
            End If
        End If

        ' Series validation: a native delivery note only needs its series to exist. Other
        ' documents, except native invoices, check every series against the document type, and
        ' special delivery notes against their own kind. The first mismatch stops the settlement.
        If esAlbaranNativo Then
            If Not _configuration.ExisteSerieAlbaranes(pListaSeries(0)) Then
                MessageBoxError(Traducs.Traducs.Traduc(9872), False, False)
                DeshacerTotalizacion(purd)
                Return False
            End If
        ElseIf Not esFacturaNativa Then
            For Each pSerie As String In pListaSeries
                Dim pMensajeSerie As String = ""
                Select Case eTipoDocumento
                    Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.TicketRegalo
                        If Not ConfigContext.EsSerieTicket(pSerie) Then
                            pMensajeSerie = String.Format(Traducs.Traducs.Traduc(21946), pSerie)
                        End If
                    Case ModTiposTpv.TiposDocumento.FacturaAutomatica
                        If Not ConfigContext.EsSerieFacturaAutomatica(pSerie) Then
                            pMensajeSerie = String.Format(Traducs.Traducs.Traduc(21951), pSerie)
                        End If
                    Case ModTiposTpv.TiposDocumento.Albaran
                        If esSeriePagos Then
                            If Not ConfigContext.EsSeriePagos(pSerie) Then
                                pMensajeSerie = String.Format(Traducs.Traducs.Traduc(22463), pSerie)
                            End If
                        ElseIf esSeriePublica Then
                            If Not ConfigContext.EsSeriePublica(pSerie) Then
                                pMensajeSerie = String.Format(Traducs.Traducs.Traduc(22464), pSerie)
                            End If
                        ElseIf esSerieWeblink Then
                            If Not ConfigContext.ComandasFacturadasWeblink_ComprobarSerieComanda(pSerie) Then
                                pMensajeSerie = String.Format("{0} NO ES UNA SERIE DE ALBARANES PARA COMANDAS FACTURADAS WEBLINK.", pSerie)
                            End If
                        ElseIf esSerieBalanza Then
                            If Not ConfigContext.EsSerieBalanza(pSerie) Then
                                pMensajeSerie = String.Format("{0} NO ES UNA SERIE DE ALBARANES PARA DOCUMENTOS BALANZA EMISOR.", pSerie)
                            End If
                        ElseIf Not ConfigContext.EsSerieAlbaran(pSerie) Then
                            pMensajeSerie = String.Format(Traducs.Traducs.Traduc(21952), pSerie)
                        End If
                End Select
                ' For a delivery note that will be invoiced, the final invoice series must also be
                ' an invoice series.
                If pMensajeSerie = "" AndAlso pTipoDocumentoFactura = ModTiposTpv.TiposDocumento.FacturaMesa AndAlso
                        Not ConfigContext.EsSerieFactura(pSerieFacturaFinal) Then
                    pMensajeSerie = String.Format(Traducs.Traducs.Traduc(21953), pSerieFacturaFinal)
                End If
                If pMensajeSerie <> "" Then
                    MessageBoxError(pMensajeSerie, False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
            Next
        End If

        ' Every series must belong to the same company and exercise as the base series. For a
        ' delivery note that will be invoiced, the delivery-note series must match the final
        ' invoice series likewise. The original and the payments-derived invoice series must also
        ' match when they differ.
        If comprobarSeries Then
            For Each pSerieComprobar As String In pListaSeries
                If pSerieComprobar <> pSerieFactura2 Then
                    If ConfigContext.ObtenerEmpresaSerie(pSerieFactura2) <> ConfigContext.ObtenerEmpresaSerie(pSerieComprobar) OrElse
                            ConfigContext.ObtenerEjercicioSerie(pSerieFactura2) <> ConfigContext.ObtenerEjercicioSerie(pSerieComprobar) Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(21950), _configuration.NombreTerminal, pSerieComprobar, pSerieFactura2), False, False)
                        DeshacerTotalizacion(purd)
                        Return False
                    End If
                End If
            Next
            If pTipoDocumentoFactura = ModTiposTpv.TiposDocumento.FacturaMesa Then
                If ConfigContext.ObtenerEmpresaSerie(pListaSeries(0)) <> ConfigContext.ObtenerEmpresaSerie(pSerieFacturaFinal) OrElse
                        ConfigContext.ObtenerEjercicioSerie(pListaSeries(0)) <> ConfigContext.ObtenerEjercicioSerie(pSerieFacturaFinal) Then
                    MessageBoxError(String.Format(Traducs.Traducs.Traduc(22065), _configuration.NombreTerminal, pListaSeries(0), pSerieFactura2), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                If pSerieFacturaFinal <> pSerieFacturaOriginal Then
                    If ConfigContext.ObtenerEmpresaSerie(pSerieFacturaOriginal) <> ConfigContext.ObtenerEmpresaSerie(pSerieFacturaFinal) OrElse
                            ConfigContext.ObtenerEjercicioSerie(pSerieFacturaOriginal) <> ConfigContext.ObtenerEjercicioSerie(pSerieFacturaFinal) Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(21950), _configuration.NombreTerminal, pListaSeries(0), pSerieFactura2), False, False)
                        DeshacerTotalizacion(purd)
                        Return False
                    End If
                End If
            End If
        End If

        ' Delivery notes without the native engine accept only payment methods of Tipo_FP 1 or 8,
        ' unless the series is special. For a delivery note that will be invoiced, the rule has no
        ' exception.
        If esAlbaran Then
            If pTipoDocumentoFactura <> ModTiposTpv.TiposDocumento.FacturaMesa Then
                For Each pPagoComanda As DsComandas.Comandas_PagosRow In purd.Lin(9).Select()
                    Dim pFormaPagoComanda As DsParametrosTpv.FormasDePagoRow = _configuration.ObtenerFormaPago(pPagoComanda.Forma_Pago, True)
                    If pFormaPagoComanda.Tipo_FP <> 1 AndAlso pFormaPagoComanda.Tipo_FP <> 8 AndAlso Not esSerieEspecial Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(14099), pFormaPagoComanda.Descripcion.Trim()), False, False)
                        DeshacerTotalizacion(purd)
                        Return False
                    End If
                Next
            Else
                For Each pPagoFactura As DsComandas.Comandas_PagosRow In purd.Lin(9).Select()
                    Dim pFormaPagoFactura As DsParametrosTpv.FormasDePagoRow = _configuration.ObtenerFormaPago(pPagoFactura.Forma_Pago, True)
                    If pFormaPagoFactura.Tipo_FP <> 1 AndAlso pFormaPagoFactura.Tipo_FP <> 8 Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(22067), pFormaPagoFactura.Descripcion.Trim()), False, False)
                        DeshacerTotalizacion(purd)
                        Return False
                    End If
                Next
                ' The invoice series must not have a last invoice dated after the session date.
                ' Its last number must also be below FiscalRegistry's maximum: a last number of
                ' 500 with a maximum of 500 stops the settlement.
                If Date.Compare(_sessionDate, DocumentoVenta.ObtenerFechaUltimaFactura(pSerieFacturaFinal)) < 0 Then
                    MessageBoxError(Traducs.Traducs.Traduc(9875), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                Dim pUltimoNumero As Decimal = 0
                Dim pUltimaFecha As Date = Nothing
                DocumentoVenta.ObtenerUltimoNumero(pSerieFacturaFinal, pUltimoNumero, pUltimaFecha)
                Dim pNumeroMaximo As Decimal = CDec(FiscalRegistry.ObtenerNumeroMaximo(pSerieFacturaFinal, False))
                If pUltimoNumero >= pNumeroMaximo Then
                    MessageBoxError(Traducs.Traducs.Traduc(9876), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
            End If
        End If

        ' For ordinary delivery notes, the totalization is undone first and the surcharge and
        ' discount are read afterwards. Any remaining adjustment is refused, with a message chosen
        ' by adjustment kind and by whether an invoice follows.
        If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
            If Not esSerieEspecial Then
                DeshacerTotalizacion(purd)
                Dim hayRecargo As Boolean = purd.Cabecera.Recargo_Total <> 0
                Dim hayDescuento As Boolean = purd.Cabecera.Dto_Total <> 0
                If hayRecargo OrElse hayDescuento Then
                    Dim pMensajeAjustes As String
                    If pCabeceraFactura.PrintFormat <> ModTiposTpv.TiposImpresionDocumentos.Factura Then
                        If hayRecargo AndAlso hayDescuento Then
                            pMensajeAjustes = Traducs.Traducs.Traduc(9895)
                        ElseIf hayDescuento Then
                            pMensajeAjustes = Traducs.Traducs.Traduc(9897)
                        Else
                            pMensajeAjustes = Traducs.Traducs.Traduc(9899)
                        End If
                    ElseIf hayRecargo AndAlso hayDescuento Then
                        pMensajeAjustes = Traducs.Traducs.Traduc(9896)
                    ElseIf hayDescuento Then
                        pMensajeAjustes = Traducs.Traducs.Traduc(9898)
                    Else
                        pMensajeAjustes = Traducs.Traducs.Traduc(9900)
                    End If
                    MessageBoxError(pMensajeAjustes, False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                ' Header notes are not kept on ordinary delivery notes. The operator confirms
                ' (default Yes) and all three notes are cleared, or answers No and the settlement
                ' stops.
                If purd.Cabecera.Nota_Cabecera1.Trim() <> "" OrElse
                        purd.Cabecera.Nota_Cabecera2.Trim() <> "" OrElse
                        purd.Cabecera.Nota_Cabecera3.Trim() <> "" Then
                    Dim pPreguntaNotas As String
                    If pCabeceraFactura.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura Then
                        pPreguntaNotas = Traducs.Traducs.Traduc(22068)
                    Else
                        pPreguntaNotas = Traducs.Traducs.Traduc(9906)
                    End If
                    If MessageBoxPregunta(pPreguntaNotas, MessageBoxButtons.YesNo, DialogResult.Yes) = DialogResult.No Then
                        DeshacerTotalizacion(purd)
                        Return False
                    End If
                    purd.Cabecera.Nota_Cabecera1 = ""
                    purd.Cabecera.Nota_Cabecera2 = ""
                    purd.Cabecera.Nota_Cabecera3 = ""
                End If
            End If
            ' Native delivery notes need delivery-note management enabled. They are refused when
            ' the account IsFullyPaid and the series requires invoicing.
            If esAlbaranNativo Then
                If Not _configuration.GestionAlbaranesActiva Then
                    MessageBoxError(Traducs.Traducs.Traduc(9902), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                If pMensajesAuxiliaresCruzado.IsFullyPaid AndAlso _configuration.SerieRequiereFacturar(pListaSeries(0)) Then
                    MessageBoxError(String.Format(Traducs.Traducs.Traduc(9903), _configuration.NombreTerminal), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                ' Orders with Weblink 2 or above leave from the external-orders warehouse. The
                ' maintenance object is checked after creation and again after Procesar, with its
                ' error report appended to the message.
                Dim pAlmacen As Decimal = _configuration.TerminalSettings.Almacen_Salida
                If purd.Cabecera.Weblink >= 2 Then
                    pAlmacen = _configuration.TerminalSettings.Almacen_Salida_Comandas_Externas
                End If
                MantenimientoAlbaran = SalesNoteMaintenance.Crear(pListaSeries(0), pAlmacen, purd, _sessionDate, pMensajesAuxiliaresCruzado)
                If Not MantenimientoAlbaran.ComprobarSiTodoBien() Then
                    MessageBoxError(Traducs.Traducs.Traduc(9904) & vbCrLf & vbCrLf & MantenimientoAlbaran.RapportErroresMantenimiento(), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                MantenimientoAlbaran.Procesar()
                If Not MantenimientoAlbaran.ComprobarSiTodoBien() Then
                    MessageBoxError(Traducs.Traducs.Traduc(9904) & vbCrLf & vbCrLf & MantenimientoAlbaran.RapportErroresMantenimiento(), False, False)
                    DeshacerTotalizacion(purd)
                    Return False
                End If
                ' After processing, the document type is taken again from the customer. An account
                ' whose OriginalDocumentType is Indistinto and that has a pending document is
                ' refused for a refund delivery note or a transfer table invoice.
                eTipoDocumentoSerie = ObtenerTipoDocumentoCliente(pMensajesAuxiliaresCruzado)
                eTipoDocumento = eTipoDocumentoSerie
                If pMensajesAuxiliaresCruzado.OriginalDocumentType = ModTiposTpv.TiposDocumento.Indistinto AndAlso
                        pMensajesAuxiliaresCruzado.TieneDocumentoPendiente(_sessionDate) Then
                    If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                        If pMensajesAuxiliaresCruzado.IsRefund Then
                            MessageBoxError(Traducs.Traducs.Traduc(9904) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(9241), False, False)
                            DeshacerTotalizacion(purd)
                            Return False
                        End If
                    ElseIf eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa AndAlso pMensajesAuxiliaresCruzado.IsTransfer Then
                        MessageBoxError(Traducs.Traducs.Traduc(9905) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(9241), False, False)
                        DeshacerTotalizacion(purd)
                        Return False
                    End If
                End If
                ' For a table invoice the operator is asked, with No as the default. Only a Yes
                ' runs PrepararFacturaAlbaran, and only its failure stops the settlement.
                If eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa AndAlso
                        MessageBoxPregunta(Traducs.Traducs.Traduc(14323), MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.Yes AndAlso
                        Not PrepararFacturaAlbaran(pVariablesAuxiliaresCalendar, pDetalleTotales, pSerieFactura2, pListaSeries(0), pImporteFactura) Then
                    DeshacerTotalizacion(purd)
                    Return False
                End If
            End If
        End If

        ' Customer code 999999 takes a pass-through customer. For ticket and simplified-invoice
        ' types, the _clientDataRequested handler fills the data when one is attached; automatic
        ' invoices copy the default customer. In both cases the account is replaced; other types
        ' keep the current account.
        Dim pDatosClientePaso As New PassThroughClientDocument.DatosClienteDePaso(False)
        If purd.Cabecera.Codigo_Cliente = 999999 Then
            Select Case eTipoDocumento
                Case ModTiposTpv.TiposDocumento.TicketBarra, ModTiposTpv.TiposDocumento.FacturaSimplificada, ModTiposTpv.TiposDocumento.TicketRegalo
                    Dim pSolicitudCliente As ClientPassHandler = _clientDataRequested
                    If pSolicitudCliente IsNot Nothing Then
                        pSolicitudCliente.Invoke(False, pDatosClientePaso)
                    End If
                    pMensajesAuxiliaresCruzado = LoyaltyAccountFactory.CreateCustomerDocument(pDatosClientePaso)
                Case ModTiposTpv.TiposDocumento.FacturaAutomatica
                    pDatosClientePaso.Nombre = DatosVenta.ClienteDefecto.Nombre
                    pDatosClientePaso.NombreFiscalLargo = DatosVenta.ClienteDefecto.NombreFiscalLargo
                    pDatosClientePaso.Direccion = DatosVenta.ClienteDefecto.Direccion
                    pDatosClientePaso.CodigoPostal = DatosVenta.ClienteDefecto.CodigoPostal
                    pDatosClientePaso.Poblacion = DatosVenta.ClienteDefecto.Poblacion
                    pDatosClientePaso.CIF = DatosVenta.ClienteDefecto.CIF
                    pDatosClientePaso.TipoDocumento = DatosVenta.ClienteDefecto.TipoDocumento
                    pDatosClientePaso.PaisResidencia = DatosVenta.ClienteDefecto.PaisResidencia
                    pDatosClientePaso.NombreFiscalLargo = DatosVenta.ClienteDefecto.NombreFiscalLargo
                    pMensajesAuxiliaresCruzado = LoyaltyAccountFactory.CreateCustomerDocument(pDatosClientePaso)
            End Select
        End If

        ' When informative codes are requested, the code is prefilled from the account's
        ' CustomerCity if it is empty, and the _messageRequested handler is then asked for it.
        If _configuration.TerminalSettings.Pedir_Cod_Informativo Then
            If _configuration.TerminalSettings.Asignar_CPCli_A_CodInformativo AndAlso purd.Cabecera.CodigoInformativo = "" Then
                purd.Cabecera.CodigoInformativo = pMensajesAuxiliaresCruzado.CustomerCity
            End If
            Dim pPedirCodigo As InformativeCodeHandler = _messageRequested
            If pPedirCodigo IsNot Nothing Then
                pPedirCodigo.Invoke(Traducs.Traducs.Traduc(22639), purd.Cabecera.CodigoInformativo, False)
            End If
        End If

        ' Gift points come from SurchargeAmount, which holds the distributor's ChangeDue. When it
        ' is zero, pPuntosRegalo stays 0 and the header gains nothing.
        If pVariablesAuxiliaresCalendar.SurchargeAmount <> 0 Then
            pPuntosRegalo = CalcularPuntosRegalo(pVariablesAuxiliaresCalendar.SurchargeAmount)
        End If
        purd.Cabecera.Puntos_Regalo += pPuntosRegalo

        ' esDocumentoGestion marks runs where the native engine produces the document through
        ' MantenimientoAlbaran instead of DocumentoVenta.CreateDocument; most later steps branch
        ' on it.
        Dim esDocumentoGestion As Boolean = AppConfiguration.MotorPOSMenu_Activo() AndAlso
            (eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran OrElse eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa) AndAlso
            Not esAlbaran
        ' Payments are marked invoiced for a delivery note that will be invoiced, and for
        ' native-engine Albaran documents outside the esAlbaran path.
        If (esAlbaran AndAlso pTipoDocumentoFactura = ModTiposTpv.TiposDocumento.FacturaMesa) OrElse
                (AppConfiguration.MotorPOSMenu_Activo() AndAlso eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran AndAlso Not esAlbaran) Then
            purd.MarcarPagosFacturados()
        End If

        ' The order is split into one part per series; each tuple holds the series and its
        ' sub-order.
        Dim pComandasPorSerie As List(Of (String, Order2)) = ObtenerComandasPorSerie(purd, pListaSeries)

        ' All parts are validated before the next loop reserves any number or writes any document,
        ' so a validation error leaves no part created.
        For Each pComandaSerie As (String, Order2) In pComandasPorSerie
            pVariablesAuxiliaresCalendar.DocumentType = eTipoDocumento
            pVariablesAuxiliaresCalendar.DocumentNumber = pSerieFactura2
            pVariablesAuxiliaresCalendar.DocumentSeries = pComandaSerie.Item1
            Dim pErrorValidacion As String = AppSettings.ValidarDocumento(pVariablesAuxiliaresCalendar, pComandaSerie.Item2, TerminalNumber, _sessionDate, TerminalId,
                                                                          pMensajesAuxiliaresCruzado, IsHandy, DatosVenta, If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D))
            If pErrorValidacion <> "" Then
                MessageBoxError(pErrorValidacion, False, False)
                Return False
            End If
        Next

        ' pDocumentos keys are 0-based indexes in creation order. Key 0 identifies the first
        ' document for one-time actions: the drawer, customer display, coupons, gift points and
        ' the closing event.
        Dim pDocumentos As New Dictionary(Of Integer, (Order2, DocumentoVenta))
        Dim pIndice As Integer = 0

        For Each pComandaSerie As (String, Order2) In pComandasPorSerie
            Dim pNumero As Decimal = 0
            ' Ordinary documents reserve a number per series; native documents take the next
            ' delivery-note number from ObtenerNumeroAlbaran.
            If Not esDocumentoGestion Then
                If Not ReserveDocumentNumber(pComandaSerie.Item1, eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran, pNumero, pNuevaSerie, False) Then
                    Return False
                End If
            Else
                If Not ObtenerNumeroAlbaran(pComandaSerie.Item1, pNumero) Then
                    Return False
                End If
            End If

            ' A DocumentoVenta is created for every part. In the native path it is stored as
            ' created, while MantenimientoAlbaran records the delivery note.
            Dim pDocumento As New DocumentoVenta(True, True, True, True, True, True, True, True)
            If Not esDocumentoGestion Then
                pVariablesAuxiliaresCalendar.DocumentType = eTipoDocumento
                pVariablesAuxiliaresCalendar.DocumentNumber = pSerieFactura2
                pVariablesAuxiliaresCalendar.DocumentSeries = pComandaSerie.Item1
                ' IsReadOnly carries whether payment is in foreign currency. CreateDocument
                ' returns an error text and receives the three auxiliary amounts that
                ' FinalizarDocumentoVenta later also gets.
                pVariablesAuxiliaresCalendar.IsReadOnly = pDistribuidorPagos.PagoEnDivisa()
                Dim pErrorGrabar As String = pDocumento.CreateDocument(pVariablesAuxiliaresCalendar, pComandaSerie.Item2, TerminalNumber, pComandaSerie.Item1, pNumero,
                                                               _sessionDate, TerminalId, pMensajesAuxiliaresCruzado, IsHandy, DatosVenta, If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D),
                                                               pImporteAux1, pImporteAux2, pImporteAux3)
                ' After a write error, ComprobarNumero checks the reserved number, and any problem
                ' it finds is reported in a second message.
                If pErrorGrabar <> "" Then
                    MessageBoxError(pErrorGrabar, False, False)
                    Dim pMensajeNumero As String = ""
                    If Not ComprobarNumero(pComandaSerie.Item1, pNumero, pMensajeNumero) Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(22562), pNumero) & vbCrLf & pMensajeNumero, False, False)
                    End If
                    Return False
                End If
            Else
                ' In the native path, the delivery note is written unless its series is locked. A
                ' table invoice is then issued from it. A locked invoice series or an invoicing
                ' error keeps the delivery note, switches the type to Albaran, and tells the
                ' operator the delivery note's series and number.
                If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran OrElse eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa Then
                    If SeriesChecker.SerieBloqueada(pComandaSerie.Item1, SeriesChecker.TipoDoc.Albaranes) Then
                        MessageBoxError(Traducs.Traducs.Traduc(14516), False, False)
                        Return False
                    End If
                    Dim pErrorAlbaran As String = MantenimientoAlbaran.GrabarAlbaran(pNumero, True)
                    If pErrorAlbaran <> "" Then
                        MessageBoxError(Traducs.Traducs.Traduc(9904) & vbCrLf & pErrorAlbaran, False, False)
                        Return False
                    End If
                End If
                If eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa Then
                    If SeriesChecker.SerieBloqueada(pComandaSerie.Item1, SeriesChecker.TipoDoc.Facturas) Then
                        MessageBoxError(Traducs.Traducs.Traduc(14522) &
                                        String.Format(Traducs.Traducs.Traduc(20452), MantenimientoAlbaran.CabeceraActual.Serie, MantenimientoAlbaran.CabeceraActual.Num_Albaran), False, False)
                        eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran
                    Else
                        Dim pErrorFactura As String = MantenimientoAlbaran.Facturar(_sessionDate, pFacturaNativa, TerminalNumber, pImporteFactura)
                        If pErrorFactura <> "" Then
                            MessageBoxError(Traducs.Traducs.Traduc(9905) & vbCrLf & pErrorFactura & vbCrLf &
                                            String.Format(Traducs.Traducs.Traduc(20452), MantenimientoAlbaran.CabeceraActual.Serie, MantenimientoAlbaran.CabeceraActual.Num_Albaran), False, False)
                            eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran
                        End If
                    End If
                End If
                ' HayCambiosPendientes is cleared once the native document has been written.
                PosState.HayCambiosPendientes = False
            End If
            pDocumentos.Add(pIndice, (pComandaSerie.Item2, pDocumento))
            pIndice += 1
        Next

        Dim pVales As New List(Of VoucherPayment)
        Dim pPagosExternos As New List(Of ExternalPayment)

        ' First pass over the created documents: drawer, display, loyalty, special payments,
        ' barcodes, promotions, external sending, coupons and finalization. A coupon refusal or a
        ' finalization error returns False, with the earlier documents already created.
        For Each pPar As KeyValuePair(Of Integer, (Order2, DocumentoVenta)) In pDocumentos
            Dim esPrimero As Boolean = pPar.Key = 0
            Dim pDoc As (Order2, DocumentoVenta) = pPar.Value
            If esPrimero Then
                ' The drawer opens once, for the first document, and only if four conditions hold.
                ' Drawer opening must be on, and the document must not be a zero total under
                ' NoAbrirCajonSinImporte. It must not be native. A cash payment must exist among
                ' the document's payments or the pending ones copied for a following invoice.
                If pAbrirCajon AndAlso
                        Not (AppConfig.SessionSettings.NoAbrirCajonSinImporte And pDoc.Item2.Cabecera.Total_Con_Propina = 0) AndAlso
                        Not esDocumentoGestion Then
                    Dim hayEfectivo As Boolean = False
                    For Each pPagoDoc As DsDocumentos.Documentos_PagosRow In pDoc.Item2.Lin(8).Select()
                        If _configuration.EsFormaPagoEfectivo(pPagoDoc.Forma_Pago) Then
                            hayEfectivo = True
                            Exit For
                        End If
                    Next
                    For Each pPagoPendiente As DsComandas.Comandas_PagosRow In pPagosPendientes.Select()
                        If _configuration.EsFormaPagoEfectivo(pPagoPendiente.Forma_Pago) Then
                            hayEfectivo = True
                            Exit For
                        End If
                    Next
                    If hayEfectivo Then
                        Dim pSesionCaja As New CashierSession(pDoc.Item2, Me)
                        OpenCashDrawer(True, pSesionCaja)
                    End If
                End If
            End If
            ' With one document the display shows its own total and change; with several it shows
            ' the whole order total and the distributor's change.
            If esPrimero Then
                If pDocumentos.Count = 1 Then
                    TicketPrinter.MostrarTotal(pDoc.Item2.Cabecera.Tipo, pDoc.Item2.Cabecera.Total_Con_Propina, pDoc.Item2.Cabecera.Cambio)
                Else
                    TicketPrinter.MostrarTotal(pDoc.Item2.Cabecera.Tipo, purd.Cabecera.Total_Con_Propina, pDistribuidorPagos.DueAmount)
                End If
            End If
            ' Loyalty is updated for tickets and invoices, not for delivery notes or native
            ' documents. External providers register the sale only when a client id is present.
            ' Otherwise the account accumulates Total_Puntos minus the document's gift points net
            ' of pPuntosRegalo: 100 points, 30 gift points and pPuntosRegalo 10 add 80. A failure
            ' only shows a warning.
            If eTipoDocumento <> ModTiposTpv.TiposDocumento.Albaran AndAlso Not esDocumentoGestion Then
                If _configuration.HasLoyalty AndAlso Loyalty IsNot Nothing Then
                    If Loyalty.ProviderKind = LoyaltyProviderBase.ProviderMode.Externo Then
                        If Loyalty.Settings IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(pDoc.Item2.Cabecera.LoyaltyClientId) Then
                            Task.WhenAll(New Task(Of (Boolean, String))() {
                                Loyalty.Settings.RegistrarVenta(pDoc.Item2.Cabecera.Total_Documento, CInt(pDoc.Item2.Cabecera.Total_Puntos), pDoc.Item2.Cabecera.LoyaltyClientId)})
                        End If
                    Else
                        Dim pPuntos As Decimal = pDoc.Item2.Cabecera.Total_Puntos
                        Dim pPuntosRegaloDoc As Decimal = pDoc.Item2.Cabecera.Total_Puntos_Regalo - pPuntosRegalo
                        If pPuntos <> 0 OrElse pPuntosRegaloDoc <> 0 Then
                            Dim pMensajePuntos As String = ""
                            If Not pMensajesAuxiliaresCruzado.AcumularPuntos(pPuntos - pPuntosRegaloDoc, _sessionDate, pDoc.Item2.Cabecera.Terminal, pMensajePuntos) Then
                                MessageBoxError(Traducs.Traducs.Traduc(9391) & vbCrLf & pMensajePuntos, False, False)
                            End If
                        End If
                    End If
                End If
                ' Puntos_Acumulados is refreshed from the account whichever provider is used.
                pDoc.Item2.Cabecera.Puntos_Acumulados = pMensajesAuxiliaresCruzado.ObtenerPuntos(String.Empty)
            End If

            ' Only pending payments (Estado 0) of this part are processed, each by its special
            ' payment type. Gift cheques and unconfirmed external payments are collected here and
            ' handled after all documents.
            For Each pPagoComanda As DsComandas.Comandas_PagosRow In pDoc.Item1.Lin(9).Select(String.Format("Estado = {0}", 0))
                Dim pVale As New VoucherPayment
                Select Case _configuration.ObtenerTipoFormaPagoEspecial(pPagoComanda.Forma_Pago, True)
                    Case ModTiposTpv.TiposFPEspeciales.TarjetaPrepago
                        ' Prepaid cards confirm the charge against this document and, if the
                        ' header has no balance yet, read the card balance.
                        CardPaymentService.ConfirmarPago(pPagoComanda.MetaInfo, pDoc.Item2.Cabecera.Serie, pDoc.Item2.Cabecera.Tipo, pDoc.Item2.Cabecera.Numero,
                                                         pDoc.Item2.Cabecera.Terminal, pDoc.Item2.Cabecera.Fecha)
                        If pDoc.Item2.Cabecera.Saldo_Tarjeta = 0 Then
                            pDoc.Item2.Cabecera.Saldo_Tarjeta = CardPaymentService.ObtenerSaldo(pPagoComanda.MetaInfo)
                        End If
                    ' A received voucher that loads data is linked to this document.
                    Case ModTiposTpv.TiposFPEspeciales.ValeRecibido
                        pVale = VoucherPayment.Cargar(pPagoComanda.MetaInfo)
                        If pVale.HayDatos() Then
                            pVale.AsignarDocumento(pDoc.Item2.Cabecera.Tipo, pDoc.Item2.Cabecera.Numero, pDoc.Item2.Cabecera.Terminal,
                                                   pDoc.Item2.Cabecera.Fecha, pDoc.Item2.Cabecera.Serie)
                        End If
                    Case ModTiposTpv.TiposFPEspeciales.ChequeRegalo
                        Dim pValeRegalo As VoucherPayment = VoucherPayment.Cargar(pPagoComanda.MetaInfo)
                        If pValeRegalo.HayDatos() Then
                            pValeRegalo.Cargar(pDoc.Item2.Cabecera, pVale)
                            pVales.Add(pValeRegalo)
                        End If
                    ' Confirmed external payments are processed immediately; unconfirmed ones are
                    ' queued for ProcesarPagosExternos.
                    Case ModTiposTpv.TiposFPEspeciales.PagoExternoConfirmado
                        ExternalPayment.Procesar(pPagoComanda.MetaInfo, pDoc.Item2.Cabecera.Tipo, pDoc.Item2.Cabecera.Numero, pDoc.Item2.Cabecera.Terminal,
                                                 pDoc.Item2.Cabecera.Fecha, pDoc.Item2.Cabecera.Serie)
                    Case ModTiposTpv.TiposFPEspeciales.PagoExterno
                        Dim pPagoExterno As ExternalPayment = ExternalPayment.Procesar(pPagoComanda.MetaInfo)
                        If pPagoExterno.HayDatos() Then
                            pPagosExternos.Add(pPagoExterno)
                        End If
                    ' Card, hotel and gateway payments fill the reference or room number only if
                    ' the header has none yet, so the first such payment wins.
                    Case ModTiposTpv.TiposFPEspeciales.TarjetaExterna
                        If String.IsNullOrEmpty(pDoc.Item2.Cabecera.Referencia_Visa) Then
                            pDoc.Item2.Cabecera.Referencia_Visa = pPagoComanda.IdPago
                        End If
                    Case ModTiposTpv.TiposFPEspeciales.TraspasoHotel
                        If String.IsNullOrEmpty(pDoc.Item2.Cabecera.Num_Habitacion_Hotel) Then
                            pDoc.Item2.Cabecera.Num_Habitacion_Hotel = CapaDatosProcesos.Tpv.Cobros.MetaInfoCobro.ObtenerHabitacion(pPagoComanda.MetaInfo).Item1
                        End If
                    Case ModTiposTpv.TiposFPEspeciales.PasarelaDePago
                        If String.IsNullOrEmpty(pDoc.Item2.Cabecera.Referencia_Visa) Then
                            pDoc.Item2.Cabecera.Referencia_Visa = CapaDatosProcesos.Tpv.Cobros.MetaInfoCobro.ObtenerReferencia(pPagoComanda.MetaInfo).Item2
                        End If
                End Select
            Next

            ' Documents of Tipo 3 from a special series get FacturacionBloqueada set.
            If pDoc.Item2.Cabecera.Tipo = 3 Then
                If esSerieEspecial Then
                    pDoc.Item2.Cabecera.FacturacionBloqueada = True
                End If
            End If
            ' A customer document with no balance gets that customer's active card balance.
            If pDoc.Item2.Cabecera.Saldo_Tarjeta = 0 AndAlso pDoc.Item2.Cabecera.Codigo_Cliente > 0 Then
                pDoc.Item2.Cabecera.Saldo_Tarjeta = CardPaymentService.ConsultarSaldo(CardPaymentService.CardTransactionState.Activa, pDoc.Item2.Cabecera.Codigo_Cliente)
            End If

            ' The scale barcode is cleared, then built for delivery notes and bar tickets on a
            ' scale emitter. It joins the prefix, the number and the terminal (each padded to six
            ' digits), plus a final 0. Example: prefix 2, number 45 and terminal 3 give
            ' 20000450000030.
            pDoc.Item2.Cabecera.CadenaBalanzaBDP = ""
            If EsBalanzaEmisora Then
                If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran OrElse eTipoDocumento = ModTiposTpv.TiposDocumento.TicketBarra Then
                    pDoc.Item2.Cabecera.CadenaBalanzaBDP = _scaleBarcodeSender.Prefijo.ToString() &
                        pDoc.Item2.Cabecera.Numero.ToString().PadLeft(6, "0"c) &
                        pDoc.Item2.Cabecera.Terminal.ToString().PadLeft(6, "0"c) & "0"
                    If _scaleBarcodeSender.Enviar(pDoc.Item2) Then
                        pDoc.Item2.Cabecera.CadenaBalanzaBDP = _scaleBarcodeSender.Prefijo.ToString() &
                            pDoc.Item2.Cabecera.Numero.ToString().PadLeft(6, "0"c) &
                            pDoc.Item2.Cabecera.Terminal.ToString().PadLeft(6, "0"c) & "0"
                    End If
                End If
            End If

            ' A promotion code is generated only when the order has no Inet_Clave. In that case
            ' Inet_Minutos is copied even if no code was generated.
            If pDoc.Item1.Cabecera.Inet_Clave.Trim() = "" Then
                If PromotionEngine.GenerarCodigo(pDoc.Item2.Cabecera.Total_Documento) Then
                    pDoc.Item2.Cabecera.Inet_Ticket = PromotionEngine.Ticket
                    pDoc.Item2.Cabecera.Inet_Clave = PromotionEngine.Clave
                    pDoc.Item2.Cabecera.Inet_Usuario = PromotionEngine.Usuario
                End If
                pDoc.Item2.Cabecera.Inet_Minutos = PromotionEngine.Minutos
            End If

            Dim pErrorEnvio As String = ""
            ' Documents with an external reference are sent to the receipt service; failure only
            ' shows a warning.
            If pVariablesAuxiliaresCalendar.ExternalReference.Trim() <> "" Then
                Dim pRespuestaEnvio As String = ""
                If Not TicketReceiptClient.Instancia.Enviar(pDoc.Item2, pVariablesAuxiliaresCalendar.ExternalReference, pVariablesAuxiliaresCalendar.IsExported,
                                                            pRespuestaEnvio, pErrorEnvio) Then
                    MostrarAviso(Traducs.Traducs.Traduc(21017) & vbCrLf & vbCrLf & pErrorEnvio, False)
                End If
            End If

            ' Coupons are registered only with the first document; later documents register with
            ' an empty list. A refusal stops the settlement unless the provider is external.
            If purd.TieneCupones AndAlso Loyalty IsNot Nothing Then
                Dim pCupones As IEnumerable(Of CapaDatosProcesos.Loyalty.Models.Cupon)
                If esPrimero Then
                    pCupones = purd.ObtenerCupones()
                Else
                    pCupones = New List(Of CapaDatosProcesos.Loyalty.Models.Cupon)
                End If
                Dim pResultadoLoyalty As (Boolean, String) = Loyalty.RegistrarVenta(CInt(If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D)), If(CurrentWaiter IsNot Nothing, CurrentWaiter.Nombre, ""), pDoc.Item2, purd.CodigoLoyalty, pCupones)
                If Not pResultadoLoyalty.Item1 AndAlso Loyalty.ProviderKind <> LoyaltyProviderBase.ProviderMode.Externo Then
                    MostrarAviso(String.Format(Traducs.Traducs.Traduc(23160), Loyalty.ProviderCode) & vbCrLf & vbCrLf & pResultadoLoyalty.Item2, False)
                    Return False
                End If
            End If

            ' Ordinary documents are finalized with the auxiliary amounts from creation; an error
            ' stops the settlement.
            If Not esDocumentoGestion Then
                Dim pErrorFinalizar As String = FinalizarDocumentoVenta(pDoc.Item2, DatosVenta, pImporteAux1, pImporteAux2, pImporteAux3)
                If pErrorFinalizar <> "" Then
                    MessageBoxError(pErrorFinalizar, False, False)
                    Return False
                End If
            End If
        Next

        ' Printing is decided once for all documents. Several series without Imprimir_Ticket
        ' disable per-document printing.
        Dim pImprimir As Boolean = DebeImprimir(esDocumentoGestion, pPagoDirecto, eTipoDocumento, pVariablesAuxiliaresCalendar.PrintFormat,
                                                pCabeceraFactura.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura)
        If pVarios AndAlso Not _configuration.TerminalSettings.Imprimir_Ticket Then
            pImprimir = False
        End If

        ' ExtraLines collects one total per document when several series are used. For a single
        ' series it is reset on every pass and ends empty.
        ExtraLines = New List(Of DocumentTotals)

        ' Second pass: account registration, closing, invoicing of delivery notes, hotel charge,
        ' number notification, printing, registers, events and synchronization.
        For Each pPar As KeyValuePair(Of Integer, (Order2, DocumentoVenta)) In pDocumentos
            Dim esPrimerDocumento As Boolean = pPar.Key = 0
            Dim pDocVenta As (Order2, DocumentoVenta) = pPar.Value

            ' An enabled account records a delivery note with its total and collected amount, or
            ' else a charge for the uncollected rest: a total of 80 with 50 collected charges 30.
            If pMensajesAuxiliaresCruzado.IsEnabled AndAlso Not esDocumentoGestion Then
                If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                    pMensajesAuxiliaresCruzado.RegistrarAlbaran(pDocVenta.Item2.Cabecera.Total_Documento, _sessionDate, pDocVenta.Item2.ImporteCobrado)
                Else
                    pMensajesAuxiliaresCruzado.RegistrarCargo(pDocVenta.Item2.Cabecera.Total_Documento - pDocVenta.Item2.ImporteCobrado, _sessionDate)
                End If
            End If
            If Not esDocumentoGestion Then
                pDocVenta.Item2.Cerrar()
            End If

            Dim pNumeroFactura As Decimal = 0
            ' A delivery note marked for invoicing is invoiced right after closing. Its header is
            ' copied into a one-row table, and the pending payments become the invoice payments.
            ' Email sending moves from the delivery note to the invoice. pEsAviso picks the
            ' message prefix, naming either the invoice number or the document.
            If Not esDocumentoGestion AndAlso pCabeceraFactura.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura AndAlso
                    eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                Dim pFacturador As New DeliveryNoteInvoicer
                Dim pCabeceras As New DsDocumentos.Documentos_CabeceraDataTable
                Dim pCabeceraCopia As DsDocumentos.Documentos_CabeceraRow = pCabeceras.NewDocumentos_CabeceraRow()
                CapaUtil.zDatos.CopiaDataRow(pCabeceraCopia, pDocVenta.Item2.Cabecera)
                pCabeceras.AddDocumentos_CabeceraRow(pCabeceraCopia)
                Dim pPagosFactura As New DocumentoVenta.PaymentSet
                Dim pMensajeFactura As String
                Dim pEsAviso As Boolean
                If pSerieFacturaFinal <> pSerieFacturaOriginal Then
                    For Each pPagoPendiente As DsComandas.Comandas_PagosRow In pPagosPendientes.Select()
                        pPagosFactura.Entries.Add(New DocumentoVenta.PaymentEntry With {.PaymentMethod = pPagoPendiente.Forma_Pago, .Amount = pPagoPendiente.Importe,
                                                                                        .Terminal = TerminalNumber, .PaymentDate = _sessionDate})
                    Next
                Else
                    For Each pPagoPendiente As DsComandas.Comandas_PagosRow In pPagosPendientes.Select()
                        pPagosFactura.Entries.Add(New DocumentoVenta.PaymentEntry With {.PaymentMethod = pPagoPendiente.Forma_Pago, .Amount = pPagoPendiente.Importe,
                                                                                        .Terminal = TerminalNumber, .PaymentDate = _sessionDate})
                    Next
                End If
                pCabeceraFactura.SendByEmail = pVariablesAuxiliaresCalendar.SendByEmail
                pVariablesAuxiliaresCalendar.SendByEmail = False
                pMensajeFactura = ""
                pEsAviso = True
                pFacturador.Facturar(pPagosFactura, pDocVenta.Item2.Cabecera.Terminal, Date.Today, _sessionDate, pMensajeFactura, True, pCabeceras,
                                     pNumeroFactura, pEsAviso, pDocVenta.Item2.Cabecera.IVA_Incluido, pCabeceraFactura.TipAmount,
                                     pCabeceraFactura.ChangeAmount, pCabeceraFactura.SendByEmail)
                If pMensajeFactura <> "" Then
                    If pEsAviso Then
                        pMensajeFactura = (String.Format(Traducs.Traducs.Traduc(17778), pNumeroFactura) & vbCrLf & vbCrLf & pMensajeFactura).Trim()
                    Else
                        pMensajeFactura = (String.Format(Traducs.Traducs.Traduc(9912), pDocVenta.Item2.Cabecera.Numero_Documento) & vbCrLf & vbCrLf & pMensajeFactura).Trim()
                    End If
                    MostrarAviso(pMensajeFactura, False)
                End If
            End If

            ' Hotel room charges use the room number recorded from the payments and the
            ' distributor's room payments.
            Dim pMensajeDocumento As String = CargarHabitacion(pDocVenta.Item2, pDocVenta.Item2.Cabecera.Num_Habitacion_Hotel, pDistribuidorPagos.PagosHabitacion())
            If pMensajeDocumento <> "" Then
                MostrarAviso(pMensajeDocumento, False)
            End If
            pMensajesAuxiliaresCruzado.AsociarDocumento(pDocVenta.Item2)

            ' Automatic invoices release their code range; otherwise serial numbers are registered
            ' when RegistrarNumerosSerie is set.
            If eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaAutomatica Then
                DocumentoVenta.LiberarRango(DatosVenta.CodigoInicio, DatosVenta.CodigoFin)
            ElseIf DatosVenta.RegistrarNumerosSerie Then
                Dim pNumerosSerie As New List(Of Decimal)
                If pDocVenta.Item2.ObtenerNumerosSerie(pNumerosSerie) Then
                    SerialNumberRegistry.Registrar(pNumerosSerie)
                End If
            End If

            ' _lastSale describes the last ordinary document, or the invoice when a delivery note
            ' was invoiced. The _saleLineAdded handler is told its series, number and amount.
            ' Native documents only notify, using the delivery-note or native invoice numbers.
            If Not esDocumentoGestion Then
                If pTipoDocumentoFactura <> ModTiposTpv.TiposDocumento.FacturaMesa Then
                    _lastSale._documentType = eTipoDocumento
                    _lastSale._series = pDocVenta.Item2.Cabecera.Serie
                    _lastSale._number = CInt(pDocVenta.Item2.Cabecera.Numero)
                Else
                    _lastSale._documentType = ModTiposTpv.TiposDocumento.FacturaMesa
                    _lastSale._series = pSerieFacturaFinal
                    _lastSale._number = CInt(pNumeroFactura)
                End If
                _lastSale._withholding = pDocVenta.Item2.Cabecera.Terminal
                _lastSale._net = pDocVenta.Item2.Cabecera.Total_Con_Propina
                _lastSale._vat = pDocVenta.Item2.Cabecera.Importe_Entregado
                _lastSale._surcharge = pDocVenta.Item2.Cabecera.Cambio
                _lastSale._gross = pDocVenta.Item2.Cabecera.Numero_Articulos
                Dim pAvisoNumero As DocumentNumberedHandler = _saleLineAdded
                If pAvisoNumero IsNot Nothing Then
                    pAvisoNumero.Invoke(_lastSale._series, _lastSale._number, _lastSale._net)
                End If
            ElseIf eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                Dim pAvisoAlbaran As DocumentNumberedHandler = _saleLineAdded
                If pAvisoAlbaran IsNot Nothing Then
                    pAvisoAlbaran.Invoke(MantenimientoAlbaran.CabeceraActual.Serie, CInt(MantenimientoAlbaran.CabeceraActual.Num_Albaran), pDocVenta.Item2.Cabecera.Total_Con_Propina)
                End If
            Else
                Dim pAvisoFactura As DocumentNumberedHandler = _saleLineAdded
                If pAvisoFactura IsNot Nothing Then
                    pAvisoFactura.Invoke(pFacturaNativa.RegistroFactura.Serie, CInt(pFacturaNativa.RegistroFactura.Num_Factura), pDocVenta.Item2.Cabecera.Total_Con_Propina)
                End If
            End If

            If pVarios Then
                ExtraLines.Add(New DocumentTotals With {._series = pDocVenta.Item2.Cabecera.Serie,
                                                        ._number = CInt(pDocVenta.Item2.Cabecera.Numero),
                                                        ._net = pDocVenta.Item2.Cabecera.Total_Con_Propina})
            Else
                ExtraLines = New List(Of DocumentTotals)
            End If

            ' Once a zero-total document disables printing under NoImprimirImporteCero, pImprimir
            ' stays False for every later document.
            If AppConfig.PrintSettings.NoImprimirImporteCero And pDocVenta.Item2.Cabecera.Total_Con_Propina = 0 Then
                pImprimir = False
            End If

            ' Ordinary documents are always prepared for printing, because the email call reuses
            ' the prepared output. Printing itself calls ScaleLock.FinalizarDocumento first, then
            ' adds a gift-ticket copy and, when configured, a voucher. Email goes out only when
            ' there is a single document.
            If Not esDocumentoGestion Then
                Dim pImpresion As CapaUtil.zClsImpresion = Nothing
                Dim pImporteImpresion As Decimal = 0
                PrepararImpresion(pDocVenta.Item2, pImpresion, pImporteImpresion, False, False, False, pVariablesAuxiliaresCalendar.IsReserved, False)
                If pImprimir Then
                    ScaleLock.FinalizarDocumento(If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D), 0)
                    ImprimirDocumento(pDocVenta.Item2, pImpresion, pImporteImpresion, True, False, False, False, False)
                    If pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.TicketRegalo Then
                        PrintDocument(pDocVenta.Item2, True, False, False, True, False, False, False)
                    End If
                    If _configuration.DebeImprimirVale(pDocVenta.Item2, pDocVenta.Item2.Cabecera.Hora_Cierre) Then
                        If pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Cerrar OrElse
                                pVariablesAuxiliaresCalendar.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.TicketRegalo Then
                            PrintDocument(pDocVenta.Item2, True, False, False, False, False, True, False)
                        End If
                    End If
                End If
                If pVariablesAuxiliaresCalendar.SendByEmail AndAlso pDocumentos.Count = 1 Then
                    ImprimirDocumento(pDocVenta.Item2, pImpresion, pImporteImpresion, True, False, False, False, True)
                End If
            Else
                ' Native documents print the delivery note or the native invoice, and email the
                ' native invoice when one exists.
                If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                    ImprimirAlbaran(MantenimientoAlbaran)
                ElseIf eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa Then
                    Dim pNumFacturaImpresion As Integer = MantenimientoAlbaran.ObtenerNumeroFactura()
                    ImprimirFactura(pFacturaNativa, pNumFacturaImpresion)
                End If
                If pVariablesAuxiliaresCalendar.SendByEmail AndAlso pFacturaNativa IsNot Nothing Then
                    EnviarFacturaEmail(pFacturaNativa)
                End If
            End If

            ' A payment difference is recorded when a non-home-delivery document collected
            ' something other than its total, for example 18 on 20. A document with nothing
            ' collected is not recorded.
            Dim pImporteCobrado As Decimal = pDocVenta.Item2.ImporteCobrado
            If Not pDocVenta.Item2.Cabecera.Servicio_Domicilio AndAlso
                    pImporteCobrado <> pDocVenta.Item2.Cabecera.Total_Con_Propina AndAlso
                    pImporteCobrado <> 0 Then
                RegistrarDiferenciaPago(pDocVenta.Item2.Cabecera.Nombre_Cliente, pDocVenta.Item2.Cabecera.Numero_Documento,
                                        pDocVenta.Item2.Cabecera.Total_Con_Propina, pImporteCobrado, pDocVenta.Item2.Cabecera.Fecha,
                                        pDocVenta.Item2.Cabecera.Terminal)
            End If

            ' Gift points are registered once, on the first document, against the order total when
            ' several documents exist.
            If esPrimerDocumento AndAlso pPuntosRegalo > 0 Then
                If pDocumentos.Count = 1 Then
                    RegistrarPuntosRegalo(pDocVenta.Item2, pVariablesAuxiliaresCalendar.SurchargeAmount, pPuntosRegalo, pDocVenta.Item2.Cabecera.Total_Con_Propina, False)
                Else
                    RegistrarPuntosRegalo(pDocVenta.Item2, pVariablesAuxiliaresCalendar.SurchargeAmount, pPuntosRegalo, purd.Cabecera.Total_Con_Propina, False)
                End If
            End If

            ' Entry lines (Entrada = True) are registered one by one. An unknown article shows an
            ' error and the loop continues, while a registration failure stops the loop. The
            ' collected consumptions are saved either way.
            If AppConfiguration.HayControlEntradas() AndAlso pDocVenta.Item1.TieneEntradas Then
                Dim pConsumiciones As New DsConsumiciones
                For Each pLinea As DsComandas.Comandas_LineasRow In pDocVenta.Item1.Lin(1).Select("Entrada = True")
                    Dim pArticulo As DsParametrosTpv.Tpv_ArticulosRow = _configuration.ObtenerArticulo(pLinea.PLU)
                    If pArticulo Is Nothing Then
                        MessageBoxError(Traducs.Traducs.Traduc(9886), False, False)
                    Else
                        Dim pMensajeEntrada As String = ""
                        If Not SerialNumberRegistry.Registrar(_sessionDate, pArticulo, pLinea, _configuration.TerminalSettings,
                                                              _configuration.ObtenerRelacionPublica(pLinea.RelacionesPublicas),
                                                              pConsumiciones, pMensajeEntrada) Then
                            MessageBoxError(pMensajeEntrada, False, False)
                            Exit For
                        End If
                    End If
                Next
                SerialNumberRegistry.Registrar(pConsumiciones.ConsumicionesDiscoteca, pDocVenta.Item2.Cabecera)
                ConsumptionControl.Guardar(pConsumiciones, pDocVenta.Item2.Cabecera.Hora_Cierre)
            End If

            ' Cloakroom hangers are updated from the order lines and the document header, and the
            ' returned hangers are printed.
            CloakroomSettings.ActualizarPerchas(CType(pDocVenta.Item1.Lin(1), DsComandas.Comandas_LineasDataTable), pDocVenta.Item2.Cabecera)
            Dim pPerchas As DsGuardarropaTPV.PerchasImpresionDataTable = CloakroomSettings.ActualizarPerchas(pDocVenta.Item2.Cabecera,
                                                                                                               _configuration.TerminalSettings.Numero_Identificacion_Local)
            ImprimirPerchas(pPerchas)
            GuardarHistorico(pDocVenta.Item2)
            If Not esDocumentoGestion Then
                EnviarDocumentoExterno(pDocVenta.Item2)
            End If

            ' Cashier notices cover only payments dated on the session date, and are skipped for
            ' gift and personal documents.
            If Not pDocVenta.Item2.Cabecera.Regalo AndAlso Not pDocVenta.Item2.Cabecera.Personal Then
                CashierNotices.RegistrarPagos(CType(pDocVenta.Item2.Lin(8).Select(String.Format("Fecha_Pago = {0}", CapaUtil.zSQL.FechaMem(_sessionDate))),
                                                    DsDocumentos.Documentos_PagosRow()),
                                              _configuration.ObtenerFormasPagoAviso(), False)
            End If

            ' KitchenTicketCanceled is raised once with the sale figures. With several documents
            ' it uses the order totals and distributor amounts; with one, the document's own.
            ' Foreign currency gives tendered 0 and the Cambio_Divisas_Gibraltar change. Native
            ' documents use native totals and recompute change: 50 tendered on 37.20 gives 12.80.
            If esPrimerDocumento Then
                Dim pEntregado As Decimal
                Dim pCambio As Decimal
                Dim pBultos As Decimal
                If Not esDocumentoGestion Then
                    If pDocumentos.Count > 1 Then
                        pTotalVenta = purd.Cabecera.Total_Con_Propina
                        pEntregado = pDistribuidorPagos.ImporteEntregado
                        pCambio = pDistribuidorPagos.DueAmount
                        pBultos = purd.Cabecera.Total_Bultos
                    Else
                        pTotalVenta = pDocVenta.Item2.Cabecera.Total_Con_Propina
                        If pDistribuidorPagos.PagoEnDivisa() Then
                            pEntregado = 0
                            pCambio = pDocVenta.Item2.Cabecera.Cambio_Divisas_Gibraltar
                        Else
                            pEntregado = pDocVenta.Item2.Cabecera.Importe_Entregado
                            pCambio = pDocVenta.Item2.Cabecera.Cambio
                        End If
                        pBultos = pDocVenta.Item2.Cabecera.Numero_Articulos
                    End If
                Else
                    If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                        pTotalVenta = MantenimientoAlbaran.CabeceraActual.Total_Albaran
                    End If
                    If eTipoDocumento = ModTiposTpv.TiposDocumento.FacturaMesa Then
                        pTotalVenta = pFacturaNativa.RegistroFactura.Total_Factura
                    End If
                    pEntregado = pDistribuidorPagos.ImporteEntregado
                    pCambio = pDistribuidorPagos.DueAmount
                    If pEntregado > 0 AndAlso pEntregado > pTotalVenta Then
                        pCambio = pEntregado - pTotalVenta
                    End If
                    pBultos = pDocVenta.Item1.Cabecera.Total_Bultos
                End If
                RaiseEvent KitchenTicketCanceled(eTipoDocumento, pTotalVenta, pEntregado, pCambio, pBultos)
            End If

            ' An invoiced account passes its BaseAmount and this document to
            ' CurrentSession2.AsignarFactura.
            If pMensajesAuxiliaresCruzado.IsInvoiced Then
                CurrentSession2.AsignarFactura(pMensajesAuxiliaresCruzado.BaseAmount, pDocVenta.Item2)
            End If
            ' A failure to print the receipt only shows a warning.
            If Not Global.TicketPrinter.ImprimirComprobante(pDocVenta.Item2, _configuration, pMensajeDocumento) Then
                MostrarAviso(Traducs.Traducs.Traduc(16138) & vbCrLf & vbCrLf & pMensajeDocumento, False)
            End If
            ' RegistrarCobro runs only when LicenseKey is set; the document is then synchronized
            ' on its own.
            LicenseKey?.RegistrarCobro(pDocVenta.Item1, pDocVenta.Item2.Cabecera.Importe_Entregado, pDocVenta.Item2.Cabecera.Cambio)
            SincronizarDocumentos(New DocumentoVenta() {pDocVenta.Item2})

            ' A local register records the invoice (type 4, final series) when one was issued,
            ' otherwise the document itself. A failure only shows the message.
            If LocalRegister IsNot Nothing Then
                Dim pNumeroRegistro As Decimal
                Dim pTipoRegistro As Decimal
                Dim pSerieRegistro As String
                If pCabeceraFactura.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Factura Then
                    pNumeroRegistro = pNumeroFactura
                    pTipoRegistro = 4
                    pSerieRegistro = pSerieFacturaFinal
                Else
                    pNumeroRegistro = pDocVenta.Item2.Cabecera.Numero
                    pTipoRegistro = pDocVenta.Item2.Cabecera.Tipo
                    pSerieRegistro = pDocVenta.Item2.Cabecera.Serie
                End If
                Dim pMensajeRegistro As String = ""
                If Not LocalRegister.Registrar(pSerieRegistro, pNumeroRegistro, pTipoRegistro, pMensajeRegistro) Then
                    MessageBoxError(pMensajeRegistro, False, False)
                End If
            End If

            ' The monitor receives the document number. Native documents get a label such as AL
            ' A-15 instead, with an empty series and a zero number.
            Dim pNumeroDocumentoFinal As String
            Dim pSerieDocumento As String
            Dim pNumDocumento As Decimal
            If Not esDocumentoGestion Then
                pNumeroDocumentoFinal = pDocVenta.Item2.Cabecera.Numero_Documento
                pSerieDocumento = pDocVenta.Item2.Cabecera.Serie
                pNumDocumento = pDocVenta.Item2.Cabecera.Numero
            Else
                If eTipoDocumento = ModTiposTpv.TiposDocumento.Albaran Then
                    pNumeroDocumentoFinal = "AL " & MantenimientoAlbaran.CabeceraActual.Serie & "-" & MantenimientoAlbaran.CabeceraActual.Num_Albaran.ToString()
                Else
                    pNumeroDocumentoFinal = "FR " & pFacturaNativa.RegistroFactura.Serie & "-" & pFacturaNativa.RegistroFactura.Num_Factura.ToString()
                End If
                pSerieDocumento = ""
                pNumDocumento = 0
            End If
            Monitor.Registrar(pDocVenta.Item1, pNumeroDocumentoFinal, pSerieDocumento, pNumDocumento)
            ' Sync clients are notified with the document's Weblink id, series, number and type.
            AppSettingsHolder.Instancia.SyncClients.NotificarDocumento(pDocVenta.Item2.Cabecera.IdWeblink, pDocVenta.Item2.Cabecera.Serie,
                                                                       pDocVenta.Item2.Cabecera.Numero.ToString(),
                                                                       CType(pDocVenta.Item2.Cabecera.Tipo, ModTiposTpv.TiposDocumento))
        Next

        ' Tickets for all documents are printed together when Imprimir_Ticket is set.
        If _configuration.TerminalSettings.Imprimir_Ticket Then
            ImprimirTickets(pDocumentos.Values.ToList())
        End If
        If Notifier IsNot Nothing Then
            Notifier.Notificar()
        End If
        If ListRefresher IsNot Nothing Then
            ListRefresher.Refrescar()
        End If
        ' Queued gift cheques and external payments are processed only after all documents exist.
        ProcesarVales(pVales)
        ProcesarPagosExternos(pPagosExternos)
        If PromotionEngine.HayMensaje Then
            MostrarAviso(PromotionEngine.Mensaje, False)
        End If
        ' BalanzaPC_Desbloquear runs in every successful run; releasing and refreshing the order
        ' follow only when pMostrarMensajes is set.
        ScaleLock.BalanzaPC_Desbloquear(False)
        If pMostrarMensajes Then
            LiberarComanda(purd)
        End If
        If pMostrarMensajes Then
            RefrescarPantalla(purd, "", True, True)
        End If
        Return True
    End Function

End Class
