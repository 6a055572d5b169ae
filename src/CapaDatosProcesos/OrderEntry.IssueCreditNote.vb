' Two payment operations on an already collected sale document, both run from the point-of-sale
' screen. IssueCreditNote runs a chain of guard checks and confirmations, reserves a number, has
' DocumentoVenta build the credit note with its payments, and saves it. It then marks the
' original, frees its serial numbers and hangers, prints, syncs and raises events.
' ReassignPayments lets the user redistribute a document's payments through PaymentDistributor,
' then rewrites the document and adjusts loyalty points. Both read the shared _configuration,
' _sessionDate and TerminalId, and end with RefreshScreen.
Imports CapaDatos.DsDocumentos
Imports CapaDatos.DsGuardarropaTPV
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports Traducs.Traducs

Partial Public Class OrderEntry

    ''' <summary>
    ''' Handler invoked once a credit note is complete, with the series, number and amount stored in
    ''' _lastSale. If it is Nothing, that notification is skipped.
    ''' </summary>
    Private _saleLineAdded As DocumentNumberedHandler

#Region " PAGO "

    ''' <summary>
    ''' Returns True only when a credit note was generated and saved. Every earlier False return
    ''' first shows a message or follows a refused question, and happens before a document number is
    ''' reserved. The one exception is a failure in GenerarAbonoConPagos, which releases the
    ''' reserved number before returning.
    ''' </summary>
    Private Function IssueCreditNote(ByVal documento As DocumentoVenta) As Boolean

        Dim impEntregado As Decimal
        Dim impCambio As Decimal
        Dim origenPuntos As Decimal
        Dim PresupuestoSeriado As Boolean
        Dim numeroReferencia As Decimal

        Dim tipoDocumento As TiposDocumento = CType(documento.Cabecera.Tipo, TiposDocumento)

        Select Case tipoDocumento
            Case TiposDocumento.Encargo
                MessageBoxError(Traduc(9311), False, False)
                Return False
            Case TiposDocumento.Devolucion
                MessageBoxError(Traduc(22183), False, False)
                Return False
        End Select

        If documento.Cabecera.Rectificada Then
            MessageBoxError(Traduc(22712), False, False)
            Return False
        End If

        If documento.Cabecera.Abonado Then
            MessageBoxError(Traduc(9320), False, False)
            Return False
        End If

        ' Only a document whose collected amount covers its total, tip included, can be credited.
        ' A partly collected one is rejected here.
        If documento.Cabecera.Total_Con_Propina > documento.ImporteCobrado Then
            MessageBoxError(Traduc(9321), False, False)
            Return False
        End If

        If documento.Cabecera.Total_Con_Propina < 0 Then
            MessageBoxError(Traduc(21945), False, False)
            Return False
        End If

        If Perifericos.HAL_Balanza.SoyBalanzaPC() AndAlso documento.EsVentaBalanza Then
            MessageBoxError(Traduc(9322), False, False)
            Return False
        End If

        If documento.Cabecera.Num_Habitacion_Hotel.Trim <> "" Then
            MessageBoxError(Traduc(9323), False, False)
            Return False
        End If

        If documento.Cabecera.Tipo = TiposDocumento.Transferencia Then
            MessageBoxError(Traduc(9324), False, False)
            Return False
        End If

        ' Passing 0D means only the count of payments of each special kind matters. A single
        ' payment of any of these kinds blocks the credit note.
        If CountSpecialPayments(TiposFPEspeciales.Easypay, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9326), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.ChequeRegalo, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9327), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.Ecashd, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9328), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.Dkv, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9329), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.TerminalEci, documento, 0D) > 0 Then
            MessageBoxError("NO ES POSIBLE HACER EL ABONO DE UN DOCUMENTO COBRADO CON UN TERMINAL ECI.", False, False)
            Return False
        End If

        If documento.EstaFacturado Then
            MessageBoxError(Traduc(9331), False, False)
            Return False
        End If

        ' DocumentoSustituido returns a tuple, and only its first item, a flag, is used here.
        If DocumentLookup.DocumentoSustituido(documento.Cabecera.Serie, documento.Cabecera.Numero).Item1 Then
            MessageBoxError(Traduc(22470), False, False)
            Return False
        End If

        ' Any nonzero amount still pending on deferred payments blocks the credit note, whatever
        ' its sign.
        If PendingSpecialPayments(TiposFPEspeciales.PagoDiferido, documento) <> 0 Then
            MessageBoxError(Traduc(14993), False, False)
            Return False
        End If

        If MessageBoxPregunta(String.Format(Traduc(9318), documento.Cabecera.Numero_Documento), MessageBoxButtons.YesNo, DialogResult.Yes) <> DialogResult.Yes Then
            Return False
        End If

        Dim cabecera As DocumentHeader = DocumentHeader.DesdeDocumento(documento, _configuration)
        Dim estadoTarjeta As CardPaymentService.CardTransactionState = CardPaymentService.CardTransactionState.None
        Dim impAplicar As Decimal = 0
        Dim impPagoTarjeta As Decimal = 0

        ' impPagoTarjeta starts at zero and goes to CountSpecialPayments together with the gateway
        ' kind. The wallet balance refund near the end runs only when impPagoTarjeta is nonzero at
        ' that point.
        If CountSpecialPayments(TiposFPEspeciales.PasarelaDePago, documento, impPagoTarjeta) <> 0 Then

            If zClsAplicacion.EstoyDesconectado Then
                MessageBoxError(Traduc(9332), False, False)
                Return False
            End If

            ' The default of True means that when no handler is attached to
            ' _cardOperationRequested, the credit note is abandoned. Only a handler that clears
            ' the flag after a refund request lets the process go on. The field is copied to a
            ' local so the check and the call use the same delegate.
            Dim CancelOperacionVisa As Boolean = True
            Dim operacionTarjeta As CardOperationHandler = _cardOperationRequested
            If operacionTarjeta IsNot Nothing Then
                operacionTarjeta.Invoke(estadoTarjeta, impAplicar, 0D, CancelOperacionVisa, CardPaymentService.CardRequestKind.Refund, _configuration.TerminalSettings.Numero_Identificacion_Local)
            End If

            If CancelOperacionVisa Then
                Return False
            End If
        End If

        ' GeneraPuntos and PagadoConPuntos each have their own warning, and a combined one is used when both hold. If
        ' neither holds, no question is asked.
        Dim MsgCliente As String = ""
        If documento.GeneraPuntos AndAlso documento.PagadoConPuntos Then
            MsgCliente = Traduc(9333)
        ElseIf documento.PagadoConPuntos Then
            MsgCliente = Traduc(9334)
        ElseIf documento.GeneraPuntos Then
            MsgCliente = Traduc(9335)
        End If
        If MsgCliente <> "" Then
            MsgCliente = MsgCliente & vbCrLf & Traduc(4171)
            If MessageBoxPregunta(MsgCliente, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, DialogResult.Yes) <> DialogResult.Yes Then
                Return False
            End If
        End If

        Dim listaSeries As New List(Of Decimal)
        ' The serial numbers collected here are only released after the credit note has been
        ' saved.
        If Not CollectSerialNumbers(listaSeries, documento, False) Then
            Return False
        End If

        ' This stays an empty table unless the document is from the current session date and has
        ' hangers. LiberarPerchas later always receives a table, possibly an empty one.
        Dim perchas As New PerchaDataTable

        'Comprobamos si hay perchas asociadas al documento del día.
        If documento.Cabecera.Fecha = _sessionDate Then
            perchas = CloakroomSettings.ObtenerPerchasDocumento(documento.Cabecera)
            If perchas.Count > 0 Then
                Dim PerchaMsg As String
                Select Case tipoDocumento
                    Case TiposDocumento.FacturaMesa
                        PerchaMsg = Traduc(9306)
                    Case TiposDocumento.TicketBarra, TiposDocumento.RegistroCaja
                        PerchaMsg = Traduc(9304)
                    Case Else
                        PerchaMsg = Traduc(9309)
                End Select
                PerchaMsg = PerchaMsg & Traduc(9336) & vbCrLf & Traduc(4171)
                ' The hanger question defaults to No, so accepting the default cancels the credit
                ' note.
                If MessageBoxPregunta(PerchaMsg, MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.No Then
                    Return False
                End If
            End If
        End If

        ' An empty result from ObtenerSerieAbono keeps the original series. Moving to another series is allowed
        ' only if EsSerieAbono accepts the header's series.
        Dim serieFinal As String = ConfigContext.ObtenerSerieAbono(documento.Cabecera.IVA_Incluido)
        If serieFinal = "" Then
            serieFinal = documento.Cabecera.Serie
        End If

        If serieFinal <> documento.Cabecera.Serie AndAlso Not ConfigContext.EsSerieAbono(cabecera.DocumentSeries) Then
            MessageBoxError(String.Format(Traduc(21946), cabecera.DocumentSeries), False, False)
            Return False
        End If

        ' This runs after the target series is settled, so it checks the final series, which may
        ' be the original one.
        If Not ValidateCreditSeries(documento, serieFinal) Then
            MessageBoxError(String.Format(Traduc(9384), _configuration.NombreTerminal), False, False)
            Return False
        End If

        Dim motivo As String = ""
        ' Aborting the reason prompt cancels the whole operation, and nothing has been reserved
        ' yet at this point.
        If Not RequestReason(1, motivo) Then
            Return False
        End If

        Dim referenciaNumero As String = ""
        If cabecera.TienePagoEspecial(TiposFPEspeciales.TarjetaExterna) OrElse cabecera.TienePagoEspecial(TiposFPEspeciales.EasyGoBand) Then
            ' A reference number is reserved only when the header carries an external card or
            ' EasyGoBand payment. Its formatted form goes to ValidateCreditHeader. Otherwise an
            ' empty string is passed.
            If Not ReserveReferenceNumber(serieFinal, tipoDocumento = TiposDocumento.Encargo, numeroReferencia) Then
                Return False
            End If
            referenciaNumero = DocumentoVenta.NumeroDocumento(serieFinal, numeroReferencia)
        End If

        If Not ValidateCreditLines(documento) Then
            Return False
        End If

        If Not ValidateCreditStock(documento) Then
            Return False
        End If

        If Not ValidateCreditHeader(documento, cabecera, referenciaNumero) Then
            Return False
        End If

        ' impEntregado, impCambio and origenPuntos are filled here. The same three values then go
        ' to GenerarAbonoConPagos and to SaveCreditDocument.
        If Not CalculateCreditAmounts(cabecera, impEntregado, impCambio, origenPuntos) Then
            Return False
        End If

        Dim NumeroPresupuesto As Decimal = 0
        ' From here a number is held for serieFinal. PresupuestoSeriado records how it was
        ' reserved and later decides whether ConfirmNumber is called.
        If Not ReserveDocumentNumber(serieFinal, cabecera.DocumentType = TiposDocumento.Encargo, NumeroPresupuesto, PresupuestoSeriado, False) Then
            Return False
        End If

        Dim abono As New DocumentoVenta(True, True, True, True, True, True, True, True)
        ' An empty return means success. When there is no current waiter, 0D goes in as the waiter
        ' code.
        Dim errorAbono As String = abono.GenerarAbonoConPagos(documento, cabecera.Lines, serieFinal, NumeroPresupuesto, _sessionDate, TerminalId, motivo, If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D), impEntregado, impCambio, origenPuntos)
        If errorAbono <> "" Then
            MessageBoxError(errorAbono, False, False)
            Dim errorLiberar As String = ""
            ' The reserved number is given back so it is not left consumed by a credit note that
            ' was never built. If that also fails, both errors are shown.
            If Not ReleaseDocumentNumber(serieFinal, NumeroPresupuesto, errorLiberar) Then
                MessageBoxError(String.Format(Traduc(22563), NumeroPresupuesto) & vbCrLf & errorLiberar, False, False)
            End If
            Return False
        End If

        ' The drawer opens at most once, on the first payment whose method is cash. It does
        ' not open at all when atfe is set and the credit note totals zero.
        If Not (AppConfig.SessionSettings.NoAbrirCajonSinImporte And abono.Cabecera.Total_Con_Propina = 0) Then
            ' Lin(8) is the payments table, as the cast to Documentos_PagosDataTable further down
            ' shows.
            For Each rowPago As Documentos_PagosRow In abono.Lin(8).Select()
                If _configuration.EsFormaPagoEfectivo(rowPago.Forma_Pago) Then
                    Dim sesion As New CashierSession(abono, Me)
                    OpenCashDrawer(True, sesion)
                    Exit For
                End If
            Next
        End If

        If _configuration.HasLoyalty AndAlso Loyalty IsNot Nothing Then
            ' An external provider only gets the sale, and only when the credit note has a loyalty
            ' client id. Internal loyalty instead posts points to the customer record, chosen by
            ' the client code.
            If Loyalty.ProviderKind = LoyaltyProviderBase.ProviderMode.Externo Then
                If Not String.IsNullOrWhiteSpace(abono.Cabecera.LoyaltyClientId) Then
                    Task.WhenAll(New Task(Of (Boolean, String))() {Loyalty.Settings.RegistrarVenta(abono.Cabecera.Total_Con_Propina, CInt(abono.Cabecera.Total_Puntos), abono.Cabecera.LoyaltyClientId)})
                End If
            ElseIf abono.Cabecera.Codigo_Cliente > 0 Then
                ' Home-delivery documents keep their client in ClientEditor, while other clients
                ' are read through CustomerMaintenance. Both branches follow the same steps.
                If abono.Cabecera.Servicio_Domicilio Then
                    Dim Cliente As ClientEditor = ClientEditor.LeerCliente(abono.Cabecera.Codigo_Cliente)
                    If Cliente IsNot Nothing AndAlso Cliente.HayDatos() Then
                        If abono.Cabecera.Total_Puntos <> 0 OrElse abono.Cabecera.Total_Puntos_Regalo <> 0 Then
                            Dim errPuntos As String = ""
                            ' The posted amount is Total_Puntos minus Total_Puntos_Regalo. For
                            ' example, 40 and 10 post 30. A posting failure is only reported, and
                            ' the process continues.
                            If Not ClientEditor.AnotarPuntos(Cliente.Registro.Codigo, abono.Cabecera.Total_Puntos - abono.Cabecera.Total_Puntos_Regalo, _sessionDate, abono.Cabecera.Terminal, errPuntos) Then
                                MessageBoxError(Traduc(9391) & vbCrLf & errPuntos, False, False)
                            End If
                        End If
                        ' The accumulated balance is re-read whenever the client has data, even
                        ' when no points were posted.
                        abono.Cabecera.Puntos_Acumulados = ClientEditor.PuntosAcumulados(Cliente.Registro.Codigo, String.Empty)
                    End If
                Else
                    Dim Cliente As CustomerMaintenance = CustomerMaintenance.LeerCliente(abono.Cabecera.Codigo_Cliente)
                    If Cliente IsNot Nothing AndAlso Cliente.HayDatos() Then
                        If abono.Cabecera.Total_Puntos <> 0 OrElse abono.Cabecera.Total_Puntos_Regalo <> 0 Then
                            Dim errPuntos As String = ""
                            If Not CustomerMaintenance.AnotarPuntos(Cliente.CustomerRow.Codigo, abono.Cabecera.Total_Puntos - abono.Cabecera.Total_Puntos_Regalo, _sessionDate, abono.Cabecera.Terminal, errPuntos) Then
                                MessageBoxError(Traduc(9391) & vbCrLf & errPuntos, False, False)
                            End If
                        End If
                        abono.Cabecera.Puntos_Acumulados = CustomerMaintenance.PuntosAcumulados(Cliente.CustomerRow.Codigo, String.Empty)
                    End If
                End If
            End If
        End If

        'Saldo Monedero
        If impPagoTarjeta <> 0 Then
            ' The balance returned by the card service after refunding the card part becomes the
            ' wallet balance shown on the credit note.
            abono.Cabecera.Saldo_Tarjeta = CardPaymentService.DevolverImporteTarjeta(estadoTarjeta, impAplicar, impPagoTarjeta, _sessionDate, abono.Cabecera.Terminal, documento.Cabecera)
        End If

        abono.Cabecera.CadenaBalanzaBDP = ""

        If _scaleBarcodeSender IsNot Nothing AndAlso _scaleBarcodeSender.EnviarAbono(abono) Then
            ' Built from the sender's TotalTax, the number padded to six digits, the terminal
            ' padded to six digits and a final "0". For example, TotalTax "12", number 345 and
            ' terminal 7 give "120003450000070". PadLeft never shortens a longer value.
            abono.Cabecera.CadenaBalanzaBDP = _scaleBarcodeSender.TotalTax.ToString() & abono.Cabecera.Numero.ToString().PadLeft(6, "0"c) & abono.Cabecera.Terminal.ToString().PadLeft(6, "0"c) & "0"
        End If

        ' The four Inet fields are cleared so that the saved credit note carries no values in
        ' them.
        abono.Cabecera.Inet_Ticket = 0
        abono.Cabecera.Inet_Clave = ""
        abono.Cabecera.Inet_Minutos = 0
        abono.Cabecera.Inet_Usuario = ""

        ' On failure the original document is left unmarked and its serial numbers and hangers are
        ' kept. The reserved number is not released on this path.
        Dim errorGrabar As String = SaveCreditDocument(abono, Nothing, impEntregado, impCambio, origenPuntos)
        If errorGrabar <> "" Then
            MessageBoxError(errorGrabar, False, False)
            Return False
        End If

        ' The original is updated only after the credit note has been saved successfully.
        documento.ActualizarDocumentoAbonado()

        If listaSeries.Count > 0 Then
            SerialNumberRegistry.LiberarNumeros(listaSeries)
        End If

        PerchaWriter.LiberarPerchas(perchas)

        'Si falla el control fiscal se informa pero no se detiene el proceso.
        Dim rsp As String = ""
        If Not Global.TicketPrinter.ImprimirComprobanteAbono(abono, documento, _configuration, rsp) Then
            MostrarAviso(Traduc(16138) & vbCrLf & vbCrLf & rsp, False)
        End If

        ' This shows the credit note's total and change after the fiscal print, even when that
        ' print failed.
        TicketPrinter.MostrarTotal(abono.Cabecera.Tipo, abono.Cabecera.Total_Con_Propina, abono.Cabecera.Cambio)

        If PresupuestoSeriado Then
            ' Only numbers that ReserveDocumentNumber reported as serial are confirmed here.
            abono.ConfirmNumber()
        End If

        DocumentLedger.AnotarUltimoDocumento(abono)

        Dim tipoAbono As TiposDocumento = CType(abono.Cabecera.Tipo, TiposDocumento)
        Dim numeroAbono As Integer = CInt(abono.Cabecera.Numero)
        ' _lastSale receives the credit note's type, series, number, terminal, total, amount
        ' tendered, change and item count. These fields feed the _saleLineAdded handler.
        _lastSale._documentType = tipoAbono
        _lastSale._series = abono.Cabecera.Serie
        _lastSale._number = numeroAbono
        _lastSale._withholding = abono.Cabecera.Terminal
        _lastSale._net = abono.Cabecera.Total_Con_Propina
        _lastSale._vat = abono.Cabecera.Importe_Entregado
        _lastSale._surcharge = abono.Cabecera.Cambio
        _lastSale._gross = abono.Cabecera.Numero_Articulos

        ' Copied to a local so the null check and the call see the same delegate.
        Dim lineaVenta As DocumentNumberedHandler = _saleLineAdded
        If lineaVenta IsNot Nothing Then
            lineaVenta.Invoke(_lastSale._series, _lastSale._number, _lastSale._net)
        End If

        ExtraLines = New List(Of DocumentTotals)

        ' The same zero-total rule as for the drawer also decides whether anything is printed.
        If Not (AppConfig.SessionSettings.NoAbrirCajonSinImporte And abono.Cabecera.Total_Con_Propina = 0) Then
            If tipoAbono = TiposDocumento.TicketBarra OrElse tipoAbono = TiposDocumento.RegistroCaja Then
                ' Bar tickets and cash-register documents print without asking only when the
                ' terminal is set to print tickets. Otherwise the user is asked, with No as the
                ' default. All other types always print.
                If _configuration.TerminalSettings.Imprimir_Ticket OrElse MessageBoxPregunta(Traduc(13257), MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.Yes Then
                    PrintDocument(abono, True, False, False, False, False, False, False)
                End If
            Else
                PrintDocument(abono, True, False, False, False, False, False, False)
            End If
        End If

        ' Movements, synchronisation, local registration and the web status update all run after
        ' saving and printing, each on the saved credit note.
        RegisterDocumentMovements(abono)

        SincronizarDocumentos(New DocumentoVenta() {abono})

        If LocalRegister IsNot Nothing Then
            Dim stmsg As String = ""
            If Not LocalRegister.Registrar(abono.Cabecera.Serie, abono.Cabecera.Numero, abono.Cabecera.Tipo, stmsg) Then
                ' A registration failure is shown but does not stop the process.
                MessageBoxError(stmsg, False, False)
            End If
        End If

        UpdateWebStatus(abono)

        RefreshPendingItems()

        ' Gift documents skip the cashier payment notices.
        If Not abono.Cabecera.Regalo Then
            CashierNotices.RegistrarPagos(CType(abono.Lin(8), Documentos_PagosDataTable), _configuration, False)
        End If

        RefreshScreen()

        RaiseEvent KitchenTicketCanceled(CType(abono.Cabecera.Tipo, TiposDocumento), abono.Cabecera.Total_Con_Propina, abono.Cabecera.Importe_Entregado, abono.Cabecera.Cambio, abono.Cabecera.Numero_Articulos)

        ' Called at the end of every successful credit note, whether or not a scale sale was
        ' involved.
        ScaleLock.BalanzaPC_Desbloquear(False)

        Return True

    End Function

    ''' <summary>
    ''' Returns True once the document has been saved with its new payment split. A False return
    ''' means the document was not rewritten.
    ''' </summary>
    Private Function ReassignPayments(ByVal documento As DocumentoVenta) As Boolean

        Dim puntosNuevos As Decimal = 0
        Dim puntosAnteriores As Decimal = 0

        ' The document's Turno must equal TerminalId. Payments must also all be from the session
        ' date and from this terminal, as the checks below require.
        If documento.Cabecera.Turno <> TerminalId Then
            MessageBoxError(Traduc(9406), False, False)
            Return False
        End If

        If documento.Cabecera.Total_Con_Propina > documento.ImporteCobrado Then
            MessageBoxError(Traduc(9408), False, False)
            Return False
        End If

        If documento.HayPagosOtroDia(_sessionDate) Then
            MessageBoxError(Traduc(9410), False, False)
            Return False
        End If

        If documento.HayPagosOtroTerminal(TerminalNumber) Then
            MessageBoxError(Traduc(9411), False, False)
            Return False
        End If

        If documento.Cabecera.Regalo Then
            MessageBoxError(Traduc(9412), False, False)
            Return False
        End If

        ' A client code is allowed only on bar tickets and cash-register documents. Even then, a
        ' document whose amount stays on account is rejected.
        If documento.Cabecera.Tipo <> TiposDocumento.TicketBarra AndAlso documento.Cabecera.Tipo <> TiposDocumento.RegistroCaja AndAlso documento.Cabecera.Codigo_Cliente <> 0 Then
            MessageBoxError(Traduc(9413), False, False)
            Return False
        End If

        If documento.Cabecera.Codigo_Cliente <> 0 AndAlso documento.QuedaACuenta Then
            MessageBoxError(Traduc(21115), False, False)
            Return False
        End If

        If documento.Cabecera.Num_Habitacion_Hotel.Trim <> "" Then
            MessageBoxError(Traduc(9407), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.Easypay, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9414), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.ChequeRegalo, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9415), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.Ecashd, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9416), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.Dkv, documento, 0D) > 0 Then
            MessageBoxError(Traduc(9418), False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.EasyGoBand, documento, 0D) > 0 Then
            MessageBoxError("NO ES POSIBLE EFECTUAR LA TRANSFERENCIA DE UNA FACTURA PAGADA CON EASYGOBAND.", False, False)
            Return False
        End If

        If CountSpecialPayments(TiposFPEspeciales.TerminalEci, documento, 0D) > 0 Then
            MessageBoxError("NO ES POSIBLE EFECTUAR LA TRANSFERENCIA DE UNA FACTURA PAGADA CON EL TERMINAL ECI.", False, False)
            Return False
        End If

        ' Payment-gateway documents are refused only while the application is disconnected. Other
        ' documents go on regardless of the connection.
        If CountSpecialPayments(TiposFPEspeciales.PasarelaDePago, documento, 0D) > 0 AndAlso zClsAplicacion.EstoyDesconectado Then
            MessageBoxError(Traduc(9419), False, False)
            Return False
        End If

        ' Any payment made with PaymentMethod9 needs an explicit Yes before the redistribution
        ' continues.
        If documento.ContarPagosFormaPago(_configuration.PaymentMethod9.Codigo, 0D) <> 0 AndAlso MessageBoxPregunta(Traduc(17629) & vbCrLf & vbCrLf & Traduc(4171), MessageBoxButtons.YesNo, DialogResult.Yes) <> DialogResult.Yes Then
            Return False
        End If

        Dim cuentaPuntos As SalesDocumentBase
        ' A client code of zero or less gets an anonymous account, so the later AcumularPuntos and
        ' ObtenerPuntos calls always have an object to work on.
        If documento.Cabecera.Codigo_Cliente <= 0 Then
            cuentaPuntos = New AnonymousLoyaltyAccount()
        ElseIf Not documento.Cabecera.Servicio_Domicilio Then
            cuentaPuntos = LoyaltyAccountFactory.LoadDocument(documento.Cabecera.Codigo_Cliente)
        Else
            cuentaPuntos = LoyaltyAccountFactory.ClienteDomicilio(documento.Cabecera.Codigo_Cliente)
        End If

        ' copia holds the document as it was before RedistribuirPagos rewrites it. At the end, its payments
        ' dated today go to pqz and the updated document's go to pqw, so both the old and the new
        ' distribution reach the cashier notices.
        Dim copia As New DocumentoVenta(True, True, True, True, True, True, True, True)
        copia.Nuevo(New Object() {})
        zDatos.CopiaMtoParaEditar(copia, documento)

        Dim cabeceraOriginal As DocumentHeader = DocumentHeader.DesdeDocumento(documento, _configuration)
        ' The redistribution screen edits only the clone. cabeceraOriginal keeps the old values,
        ' which the points calculation compares against.
        Dim cabeceraNueva As DocumentHeader = DocumentHeader.Clonar(cabeceraOriginal)
        Dim distribuidor As New PaymentDistributor(BuildPaymentContext(documento, cuentaPuntos, CurrentWaiter))

        SetBusy(True)

        Dim impEntregado As Decimal = 0
        Dim impCambio As Decimal = 0
        Dim origenPuntos As Decimal = 0

        ' A True result from MostrarPantallaRedistribucion abandons the change before RedistribuirPagos touches the document.
        If distribuidor.MostrarPantallaRedistribucion(cabeceraOriginal, cabeceraNueva) Then
            Return False
        End If

        ' The distributor's results are copied onto the new header, which RedistribuirPagos reads
        ' to rebuild the payments.
        cabeceraNueva.TipAmount = distribuidor.ImporteEntregado
        cabeceraNueva.ChangeAmount = distribuidor.DueAmount
        cabeceraNueva.ServiceCharge = distribuidor.MinimumAmount
        cabeceraNueva.RoundingAmount = distribuidor.MaximumAmount
        cabeceraNueva.SurchargeAmount = distribuidor.ChangeDue

        ' Gift points are worked out only for a nonzero points-payment amount, so a header without
        ' one contributes zero.
        If cabeceraNueva.SurchargeAmount <> 0 Then
            puntosNuevos = CalcularPuntosRegalo(cabeceraNueva.SurchargeAmount)
        End If

        If cabeceraOriginal.SurchargeAmount <> 0 Then
            puntosAnteriores = CalcularPuntosRegalo(cabeceraOriginal.SurchargeAmount)
        End If

        cabeceraNueva.IsReadOnly = distribuidor.PagoEnDivisa()

        documento.RedistribuirPagos(cabeceraNueva, copia, impEntregado, impCambio, origenPuntos)

        ' Total_Puntos_Regalo moves by the difference only. For example, 0 before and 25 after add
        ' 25, and other gift points stay as they were.
        documento.Cabecera.Total_Puntos_Regalo += puntosNuevos - puntosAnteriores
        documento.Cabecera.Importe_Pago_Puntos = cabeceraNueva.SurchargeAmount

        If _configuration.HasLoyalty AndAlso Loyalty IsNot Nothing AndAlso Loyalty.ProviderKind <> LoyaltyProviderBase.ProviderMode.Externo Then
            ' The net change to send is the points payment's own change, whatever other gift
            ' points Total_Puntos_Regalo holds. Example: puntosAnteriores 50 and puntosNuevos 30
            ' give a difference of 20 back to the account.
            Dim diferenciaPuntos As Decimal = puntosAnteriores - puntosNuevos
            If diferenciaPuntos <> 0 Then
                Dim errPuntos As String = ""
                If Not cuentaPuntos.AcumularPuntos(diferenciaPuntos, _sessionDate, documento.Cabecera.Terminal, errPuntos) Then
                    MessageBoxError(Traduc(9391) & vbCrLf & errPuntos, False, False)
                End If
            End If
        End If

        ' The balance is re-read from the account in every case, including external providers and
        ' anonymous accounts.
        documento.Cabecera.Puntos_Acumulados = cuentaPuntos.ObtenerPuntos(String.Empty)
        ' Cleared so that the loop below takes the balance from the first gateway payment that
        ' reports a nonzero one.
        documento.Cabecera.Saldo_Tarjeta = 0

        Dim vales As New List(Of VoucherPayment)
        Dim pagosExternos As New List(Of ExternalPayment)

        ' Only payment rows with Estado 0 are handled. The loop runs after RedistribuirPagos, on the document as
        ' it is about to be saved.
        For Each pago As Documentos_PagosRow In documento.Lin(8).Select(String.Format("Estado = {0}", 0))
            ' A fresh VoucherPayment is created for each row. Only the gift-cheque case replaces
            ' it, and the Easypay case passes it to Cargar.
            Dim vale As New VoucherPayment()
            Dim tipoEspecial As TiposFPEspeciales = _configuration.ObtenerTipoFormaPagoEspecial(pago.Forma_Pago, True)
            Select Case tipoEspecial
                Case TiposFPEspeciales.PasarelaDePago
                    CardPaymentService.ConfirmarPago(pago.MetaInfo, documento.Cabecera.Serie, documento.Cabecera.Tipo, documento.Cabecera.Numero, documento.Cabecera.Terminal, documento.Cabecera.Fecha)
                    If documento.Cabecera.Saldo_Tarjeta = 0 Then
                        documento.Cabecera.Saldo_Tarjeta = CardPaymentService.ObtenerSaldo(pago.MetaInfo)
                    End If
                Case TiposFPEspeciales.ChequeRegalo
                    vale = VoucherPayment.Cargar(pago.MetaInfo)
                    If vale.HayDatos() Then
                        vale.AsignarDocumento(documento.Cabecera.Tipo, documento.Cabecera.Numero, documento.Cabecera.Terminal, documento.Cabecera.Fecha, documento.Cabecera.Serie)
                    End If
                Case TiposFPEspeciales.Easypay
                    Dim valeCliente As VoucherPayment = VoucherPayment.Cargar(pago.MetaInfo)
                    If valeCliente.HayDatos() Then
                        valeCliente.Cargar(documento.Cabecera, vale)
                        ' Easypay vouchers with data are collected here and processed only after
                        ' the document is saved.
                        vales.Add(valeCliente)
                    End If
                Case TiposFPEspeciales.Ecashd
                    ExternalPayment.Procesar(pago.MetaInfo, documento.Cabecera.Tipo, documento.Cabecera.Numero, documento.Cabecera.Terminal, documento.Cabecera.Fecha, documento.Cabecera.Serie)
                Case TiposFPEspeciales.Dkv
                    Dim pagoExterno As ExternalPayment = ExternalPayment.Procesar(pago.MetaInfo)
                    If pagoExterno.HayDatos() Then
                        pagosExternos.Add(pagoExterno)
                    End If
                Case TiposFPEspeciales.TarjetaExterna
                    If String.IsNullOrEmpty(documento.Cabecera.Referencia_Visa) Then
                        ' Only the first external card payment's IdPago is stored, and only if no
                        ' reference is set yet.
                        documento.Cabecera.Referencia_Visa = pago.IdPago
                    End If
                Case TiposFPEspeciales.TraspasoHotel
                    If String.IsNullOrEmpty(documento.Cabecera.Num_Habitacion_Hotel) Then
                        ' The room number comes from the first item of the tuple that
                        ' ObtenerHabitacion returns for the payment. It is used only when the
                        ' header has none.
                        documento.Cabecera.Num_Habitacion_Hotel = CapaDatosProcesos.Tpv.Cobros.MetaInfoCobro.ObtenerHabitacion(pago.MetaInfo).Item1
                    End If
            End Select
        Next

        If Notifier IsNot Nothing Then
            Notifier.Notificar()
        End If

        If ListRefresher IsNot Nothing Then
            ListRefresher.Refrescar()
        End If

        ' The document is saved before the hotel room charge and the collected vouchers and
        ' external payments are processed, so their failures cannot undo the new split.
        documento.Grabar(False, True, True, True)

        ' The room charge uses the payments the distributor assigned to the room. Any error is
        ' shown as a warning only.
        Dim errorHabitacion As String = CargarHabitacion(documento, documento.Cabecera.Num_Habitacion_Hotel, distribuidor.PagosHabitacion())
        If errorHabitacion <> "" Then
            MostrarAviso(errorHabitacion, False)
        End If

        ProcesarVales(vales)
        ProcesarPagosExternos(pagosExternos)

        CashierNotices.RegistrarPagos(CType(copia.Lin(8).Select(String.Format("Fecha_Pago = {0}", zSQL.FechaMem(_sessionDate))), Documentos_PagosRow()), _configuration.ObtenerFormasPagoAviso(), True)
        CashierNotices.RegistrarPagos(CType(documento.Lin(8).Select(String.Format("Fecha_Pago = {0}", zSQL.FechaMem(_sessionDate))), Documentos_PagosRow()), _configuration.ObtenerFormasPagoAviso(), False)

        ' The screen is refreshed after the cashier notices, so it shows the saved split.
        RefreshScreen()

        Return True

    End Function

#End Region

End Class
