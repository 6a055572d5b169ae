' Issues credit notes against earlier sales and adds supplements to the current order line, and
' also declares the order screen's events, properties and helper fields. FinalizeSale takes a
' document the user picks, runs a chain of checks and prompts that each end the method on failure,
' then settles card, prepaid and cash refunds. After that it reserves a number, generates and
' saves the credit note, and then prints, registers and notifies. AddArticle validates an article
' and quantity, prices it through ArticlePriceCalculator, builds an order line with
' CreateOrderLine and copies that line's values into a new supplement row under _currentLine. Both
' methods share _configuration, _sessionDate and CurrentOrder. Steps that only work on a saved
' credit note come after Grabar, and FinalizeSale resets the screen for the next sale only when
' every step succeeds.
Imports System.Windows.Forms

Partial Public Class OrderEntry

#Region " VARIABLES MIEMBRO "

    ''' <summary>
    ''' When True, AddArticle sets the calculator's IsSpecial flag and passes SelectedLine as its
    ''' Quantity. When False, IsSpecial is cleared and Quantity is left as the calculator sets it.
    ''' </summary>
    Private _isSpecialLine As Boolean
    ''' <summary>
    ''' FinalizeSale copies this delegate to a local before calling it. It passes the terminal's
    ''' payment methods, a row for the handler to fill and a cancel flag that starts True. With no
    ''' handler attached, a refund that needs a new payment method always stops.
    ''' </summary>
    Private _paymentMethodHandler As BalanceChangedHandler

    ''' <summary>
    ''' FinalizeSale calls LiberarPerchas on this object only after the credit note is saved. It
    ''' passes either the hangers found for the original document or an empty table.
    ''' </summary>
    Private WithEvents PerchaWriter As CloakroomSettings
    ''' <summary>
    ''' Being declared WithEvents lets methods of the class handle this object's events through
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents _inactivityMonitor As InactivityMonitor

#End Region

#Region " EVENTOS "

    Public Event WaiterPayment As WaiterPaymentHandler
    Public Event WaiterPaymentDetail As WaiterPaymentDetailHandler
    Public Event WaiterAmount As WaiterAmountHandler
    Public Event PaymentMethod As PaymentMethodHandler
    Public Event Charge As ChargeHandler
    Public Event ChargeCheck As ChargeCheckHandler
    Public Event AmountOnly As AmountOnlyHandler
    Public Event PaymentMethodsLoaded As PaymentMethodsLoadedHandler
    Public Event AmountRef As AmountRefHandler
    Public Event DirectPayment As DirectPaymentHandler
    Public Event Options As OptionsHandler
    Public Event SaleRegister As SaleRegisterHandler
    Public Event Notify As NotifyHandler
    Public Event AmountNotify As AmountNotifyHandler
    Public Event FunctionSelect As FunctionSelectHandler
    Public Event TextTriple As TextTripleHandler
    Public Event Tick As TickHandler
    Public Event OrderLine As OrderLineHandler
    Public Event PrinterList As PrinterListHandler
    Public Event StringList As StringListHandler
    Public Event TextNotify As TextNotifyHandler
    Public Event Pulse As PulseHandler
    Public Event LoyaltyRequested As LoyaltyHandler
    Public Event State As StateHandler
    Public Event IndexedAmount As IndexedAmountHandler
    Public Event FullSale As FullSaleHandler
    Public Event SaleCalc As SaleCalcHandler
    Public Event TerminalSetup As TerminalSetupHandler
    Public Event Activation As ActivationHandler
    Public Event ListCheck As ListCheckHandler
    Public Event ListValidate As ListValidateHandler
    Public Event Visibility As VisibilityHandler
    Public Event TableLoad As TableLoadHandler
    Public Event StatusMessage As StatusMessageHandler
    Public Event Lock As LockHandler
    Public Event LineCheck As LineCheckHandler
    Public Event Comment As CommentHandler
    Public Event Reload As ReloadHandler
    Public Event Supplement As SupplementHandler
    Public Event CloseScreen As CloseScreenHandler
    Public Event DecimalNotify As DecimalNotifyHandler
    Public Event Mode As ModeHandler
    Public Event DocumentLine As DocumentLineHandler
    Public Event DocumentTotal As DocumentTotalHandler
    Public Event ItemSourceText As ItemSourceTextHandler
    Public Event ItemSourceNotify As ItemSourceNotifyHandler
    Public Event DocumentCount As DocumentCountHandler
    Public Event DocumentAmount As DocumentAmountHandler
    Public Event NameRequested As NameHandler
    Public Event Title As TitleHandler
    Public Event Done As DoneHandler
    Public Event CardPayment As CardPaymentHandler
    Public Event RechargeList As RechargeListHandler
    Public Event RechargeSelect As RechargeSelectHandler
    Public Event RechargeHistory As RechargeHistoryHandler

#End Region

#Region " PROPIEDADES "

    ''' <summary>
    ''' A read-only auto-property: only a constructor or the class's own code, through the backing
    ''' field, can set its value.
    ''' </summary>
    Public ReadOnly Property PendingIndex As Integer

    Public ReadOnly Property IsReady As Boolean

    Private ReadOnly Property ActiveCount As Integer

    ''' <summary>
    ''' DeviceIdentifier is the only settable property in this region.
    ''' </summary>
    Public Property DeviceIdentifier As Perifericos.IdenticadorDispositivo

    Private ReadOnly Property IsLoaded As Boolean

#End Region

#Region " Métodos "

    ''' <summary>
    ''' The optional reference is passed to PedirDocumentoAbonado when the user picks the sale to
    ''' refund. Every refusal returns before anything is saved. The locals declared below collect
    ''' card and cash values that later feed GenerarAbonoConLineas and CardPaymentService.
    ''' </summary>
    Private Sub FinalizeSale(Optional ByVal reference As String = "")
        Dim number As Integer
        Dim cardAmount As Decimal
        Dim cashHandled As Boolean
        ' These amounts stay at zero unless the cash step fills them through DevolverEfectivo or
        ' the drawer handler. Whatever they hold is passed to GenerarAbonoConLineas.
        Dim refundCash As Decimal, refundCashCode As Decimal, paidAmount As Decimal, deliveredAmount As Decimal, changeAmount As Decimal
        Dim printCopy As Boolean
        ' Filled only by ReserveReferenceNumber, and only when the original has a gateway or
        ' manual card payment. It forms the card reference handed to DevolverPagoTarjeta.
        Dim cardDocumentNumber As Decimal
        ' If a print is in progress, or the order type is Recoger or Domicilio, the method does
        ' nothing and shows no message.
        If Not IsPrinting AndAlso _orderType <> CapaUtil.ModTiposTpv.TiposComanda.Recoger AndAlso _orderType <> CapaUtil.ModTiposTpv.TiposComanda.Domicilio Then
            Dim series As String = ""
            ' When PedirDocumentoAbonado returns False the method ends without a message.
            If PedirDocumentoAbonado(series, number, reference) Then
                ' The document is read by the series and number that PedirDocumentoAbonado
                ' returned through its arguments.
                Dim document As DocumentoVenta = DocumentoVenta.LeerDocumento(series, number)
                ' A missing document ends the method in both cases. EsSerieTerminal only decides which message
                ' is shown.
                If Not document.HayDatos() Then
                    If Not ConfigContext.EsSerieTerminal(series) Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(21943), DocumentoVenta.NumeroDocumento(series, number)), False, False)
                        Return
                    End If
                    MessageBoxError(String.Format(Traducs.Traducs.Traduc(21944), DocumentoVenta.NumeroDocumento(series, number)), False, False)
                    Return
                End If
                ' Tipo is held as a Decimal, so it is converted through Integer to the enum. That
                ' lets the checks below compare it by name.
                Dim docType As CapaUtil.ModTiposTpv.TiposDocumento = CType(CInt(document.Cabecera.Tipo), CapaUtil.ModTiposTpv.TiposDocumento)
                If docType = CapaUtil.ModTiposTpv.TiposDocumento.FacturaRectificativa Then
                    MessageBoxError(Traducs.Traducs.Traduc(9311), False, False)
                    Return
                End If
                If docType = CapaUtil.ModTiposTpv.TiposDocumento.Albaran Then
                    MessageBoxError(Traducs.Traducs.Traduc(9312), False, False)
                    Return
                End If
                ' The user must confirm the refund of this document number. The prompt defaults to
                ' Yes. Each test after this ends the method with its own message, so their order
                ' only decides which message shows first when several apply.
                If MessageBoxPregunta(String.Format(Traducs.Traducs.Traduc(9318), document.Cabecera.Numero_Documento), MessageBoxButtons.YesNo, DialogResult.Yes) = DialogResult.Yes Then
                    If document.Cabecera.Abonado Then
                        MessageBoxError(Traducs.Traducs.Traduc(9320), False, False)
                        Return
                    End If
                    ' Only fully collected documents can be refunded. For example,
                    ' Total_Con_Propina 20 with ImporteCobrado 15 stops here, while 20 with 20
                    ' goes on.
                    If document.Cabecera.Total_Con_Propina > document.ImporteCobrado Then
                        MessageBoxError(Traducs.Traducs.Traduc(9321), False, False)
                        Return
                    End If
                    If document.Cabecera.Total_Con_Propina < 0D Then
                        MessageBoxError(Traducs.Traducs.Traduc(21945), False, False)
                        Return
                    End If
                    ' This refusal applies only when the terminal is a PC scale and the document
                    ' is a scale sale. On any other terminal, a scale sale passes this test.
                    If Perifericos.HAL_Balanza.SoyBalanzaPC() AndAlso document.EsVentaBalanza Then
                        MessageBoxError(Traducs.Traducs.Traduc(9322), False, False)
                        Return
                    End If
                    If document.Cabecera.Num_Habitacion_Hotel.Trim() <> "" Then
                        MessageBoxError(Traducs.Traducs.Traduc(9323), False, False)
                        Return
                    End If
                    If document.Cabecera.Tipo = 5D Then
                        MessageBoxError(Traducs.Traducs.Traduc(9324), False, False)
                        Return
                    End If
                    ' Four special payment kinds each block the refund with a different message
                    ' when the original holds at least one of them. Passing the literal 0D means
                    ' no amount is kept from these calls.
                    If CountSpecialPayments(CapaUtil.ModTiposTpv.TiposFPEspeciales.PagoDiferido, document, 0D) > 0 Then
                        MessageBoxError(Traducs.Traducs.Traduc(9326), False, False)
                        Return
                    End If
                    If CountSpecialPayments(CapaUtil.ModTiposTpv.TiposFPEspeciales.TraspasoHotel, document, 0D) > 0 Then
                        MessageBoxError(Traducs.Traducs.Traduc(9327), False, False)
                        Return
                    End If
                    If CountSpecialPayments(CapaUtil.ModTiposTpv.TiposFPEspeciales.ValeRecibido, document, 0D) > 0 Then
                        MessageBoxError(Traducs.Traducs.Traduc(9328), False, False)
                        Return
                    End If
                    If CountSpecialPayments(CapaUtil.ModTiposTpv.TiposFPEspeciales.ChequeRegalo, document, 0D) > 0 Then
                        MessageBoxError(Traducs.Traducs.Traduc(9329), False, False)
                        Return
                    End If
                    If document.EstaFacturado Then
                        MessageBoxError(Traducs.Traducs.Traduc(9331), False, False)
                        Return
                    End If
                    ' Later steps work on this header rather than on the original. It carries the
                    ' special-payment tests, payment transfers, cash totals and series check.
                    ' TraspasarPagosEspeciales may change it before ReportTotals reads it.
                    Dim header As DocumentHeader = DocumentHeader.DesdeDocumento(document, _configuration)
                    Dim cardState As CardPaymentService.CardTransactionState = CardPaymentService.CardTransactionState.Ninguna
                    ' cardCode and cardBalance stay at zero unless the prepaid step fills them. A
                    ' zero cardBalance skips the prepaid refund after saving.
                    Dim cardCode As Decimal = 0D
                    Dim cardBalance As Decimal = 0D
                    ' cardBalance goes in as the third argument. Later it decides whether
                    ' DevolverImporteTarjeta runs. A prepaid refund is refused outright while the
                    ' application reports itself disconnected.
                    If CountSpecialPayments(CapaUtil.ModTiposTpv.TiposFPEspeciales.TarjetaPrepago, document, cardBalance) <> 0 Then
                        If CapaUtil.zClsAplicacion.EstoyDesconectado Then
                            MessageBoxError(Traducs.Traducs.Traduc(9332), False, False)
                            Return
                        End If
                        Dim cancelled As Boolean = True
                        ' The delegate is copied to a local before the null test. cancelled starts
                        ' as True, so with no handler attached the refund stops here. cardState
                        ' and cardCode, as the handler leaves them, feed CardPaymentService.DevolverImporteTarjeta
                        ' after the credit note is generated. This runs before the warning prompt
                        ' and the series checks below.
                        Dim cardHandler As CardOperationHandler = _cardOperationRequested
                        If cardHandler IsNot Nothing Then
                            ' The handler is asked for a Devolucion operation with amount 0D and
                            ' the local identification number from TerminalSettings.
                            cardHandler.Invoke(cardState, cardCode, 0D, cancelled, CardPaymentService.CardRequestKind.Devolucion, _configuration.TerminalSettings.Numero_Identificacion_Local)
                        End If
                        If cancelled Then
                            Return
                        End If
                    End If
                    ' Warnings from GeneraPuntos and PagadoConPuntos are joined into one prompt that defaults to Yes.
                    ' Any other answer stops the refund.
                    Dim warning As String = ""
                    If document.GeneraPuntos AndAlso document.PagadoConPuntos Then
                        warning = Traducs.Traducs.Traduc(9333)
                    ElseIf document.PagadoConPuntos Then
                        warning = Traducs.Traducs.Traduc(9334)
                    ElseIf document.GeneraPuntos Then
                        warning = Traducs.Traducs.Traduc(9335)
                    End If
                    If warning <> "" Then
                        warning = warning & vbCrLf & Traducs.Traducs.Traduc(4171)
                        If MessageBoxPregunta(warning, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, DialogResult.Yes) <> DialogResult.Yes Then
                            Return
                        End If
                    End If
                    ' CollectSerialNumbers fills serials from the document. When it returns False
                    ' the method ends without a message here. Any serials it found are released
                    ' only after the credit note is saved.
                    Dim serials As New List(Of Decimal)()
                    If CollectSerialNumbers(serials, document, False) Then
                        Dim hangers As New CapaDatos.DsGuardarropaTPV.PerchaDataTable()
                        ' Hangers are looked up only when the original is from the current session
                        ' date. Otherwise the empty table is still passed to PerchaWriter.LiberarPerchas
                        ' after saving. Declining the prompt, whose default is No, stops the
                        ' refund.
                        If document.Cabecera.Fecha = _sessionDate Then
                            hangers = CloakroomSettings.ObtenerPerchasDocumento(document.Cabecera)
                            If hangers.Count > 0 Then
                                Dim message As String
                                ' The first part of the hanger message depends on the original's
                                ' type: bar tickets and simplified invoices share one text, table
                                ' invoices have another, and other types get a third. A shared
                                ' suffix and the continue question follow.
                                Select Case docType
                                    Case CapaUtil.ModTiposTpv.TiposDocumento.TicketBarra, CapaUtil.ModTiposTpv.TiposDocumento.FacturaSimplificada
                                        message = Traducs.Traducs.Traduc(9304)
                                    Case CapaUtil.ModTiposTpv.TiposDocumento.FacturaMesa
                                        message = Traducs.Traducs.Traduc(9306)
                                    Case Else
                                        message = Traducs.Traducs.Traduc(9309)
                                End Select
                                message = message & Traducs.Traducs.Traduc(9336) & vbCrLf & Traducs.Traducs.Traduc(4171)
                                If MessageBoxPregunta(message, MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.No Then
                                    Return
                                End If
                            End If
                        End If
                        ' An empty series from ObtenerSerieAbono falls back to the original's series. A
                        ' different series is accepted only when ConfigContext.EsSerieAbono accepts
                        ' header.DocumentSeries.
                        Dim creditSeries As String = ConfigContext.ObtenerSerieAbono(document.Cabecera.IVA_Incluido)
                        If creditSeries = "" Then
                            creditSeries = document.Cabecera.Serie
                        End If
                        If creditSeries <> document.Cabecera.Serie AndAlso Not ConfigContext.EsSerieAbono(header.DocumentSeries) Then
                            MessageBoxError(String.Format(Traducs.Traducs.Traduc(21946), header.DocumentSeries), False, False)
                            Return
                        End If
                        ' When ValidateCreditSeries rejects the chosen series, the error names the
                        ' terminal from _configuration.NombreTerminal.
                        If Not ValidateCreditSeries(document, creditSeries) Then
                            MessageBoxError(String.Format(Traducs.Traducs.Traduc(9384), _configuration.NombreTerminal), False, False)
                            Return
                        End If
                        Dim authorization As String = ""
                        ' RequestReason fills authorization, which is later passed to
                        ' GenerarAbonoConLineas. A False result ends the method without a further
                        ' message.
                        If RequestReason(1, authorization) Then
                            Dim cardReference As String = ""
                            ' A reference number is reserved only for gateway or manual card
                            ' payments. Corrective invoices already returned earlier, so the flag
                            ' passed here evaluates to False.
                            If header.TienePagoEspecial(CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago) OrElse header.TienePagoEspecial(CapaUtil.ModTiposTpv.TiposFPEspeciales.TarjetaManual) Then
                                If Not ReserveReferenceNumber(creditSeries, docType = CapaUtil.ModTiposTpv.TiposDocumento.FacturaRectificativa, cardDocumentNumber) Then
                                    Return
                                End If
                                ' cardReference combines the credit series with the reserved
                                ' number. It stays empty when no card payment was found.
                                cardReference = DocumentoVenta.NumeroDocumento(creditSeries, cardDocumentNumber)
                            End If
                            ' With one card payment, Yes refunds to the card through DevolverPagoTarjeta with the
                            ' original Referencia_Visa. No lets the user pick another payment
                            ' method. Cancel is the default and stops the refund. With several
                            ' card payments the user must always pick a method.
                            Dim cardCount As Integer = CountSpecialPayments(CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago, document, cardAmount)
                            If cardCount >= 1 Then
                                If cardCount = 1 Then
                                    Dim answer As DialogResult = MessageBoxPregunta(String.Format(Traducs.Traducs.Traduc(21085), CapaUtil.zDecimales.bDecPrecioParaTotal(cardAmount)), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, DialogResult.Cancel)
                                    If answer <> DialogResult.Yes Then
                                        If answer <> DialogResult.No Then
                                            Return
                                        End If
                                        MostrarAviso(Traducs.Traducs.Traduc(21084), False)
                                        ' The report totals decide which payment methods
                                        ' ObtenerFormasPagoTerminal lists for the handler to
                                        ' offer.
                                        Dim detail As ReportTotals.ReportTotalsDetail = ObtenerTotalesInforme(True)
                                        Dim paymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable = _configuration.ObtenerFormasPagoTerminal(detail)
                                        Dim selectedMethod As CapaDatos.DsParametrosTpv.FormasDePagoRow = Nothing
                                        Dim cancelSelection As Boolean = True
                                        Dim methodHandler As BalanceChangedHandler = _paymentMethodHandler
                                        If methodHandler IsNot Nothing Then
                                            methodHandler.Invoke(paymentMethods, selectedMethod, cancelSelection)
                                        End If
                                        If cancelSelection Then
                                            Return
                                        End If
                                        ' The chosen method goes to header.TraspasarPagosEspeciales before the cash
                                        ' totals are read from the header below.
                                        header.TraspasarPagosEspeciales(CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago, selectedMethod)
                                    Else
                                        Dim paymentLines As List(Of PaymentMethodAmount) = header.Lines
                                        ' Find returns the first payment line that EsLineaTarjeta
                                        ' accepts. Its method and amount go to
                                        ' DevolverPagoTarjeta.
                                        Dim cardLine As PaymentMethodAmount = paymentLines.Find(AddressOf EsLineaTarjeta)
                                        If cardLine._paymentMethod Is Nothing Then
                                            Return
                                        End If
                                        ' A failed card refund stops the method before any credit
                                        ' note number is reserved.
                                        If Not DevolverPagoTarjeta(document.Cabecera.Referencia_Visa, cardReference, cardLine._paymentMethod, cardLine._amount) Then
                                            Return
                                        End If
                                    End If
                                ElseIf cardCount > 1 Then
                                    ' With several gateway payments there is no card refund. The
                                    ' user sees a notice and must then pick one replacement
                                    ' method, as on the No path.
                                    MostrarAviso(Traducs.Traducs.Traduc(21521) & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(21084), False)
                                    Dim totalsDetail As ReportTotals.ReportTotalsDetail = ObtenerTotalesInforme(True)
                                    Dim methods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable = _configuration.ObtenerFormasPagoTerminal(totalsDetail)
                                    Dim chosenMethod As CapaDatos.DsParametrosTpv.FormasDePagoRow = Nothing
                                    Dim cancelChoice As Boolean = True
                                    Dim choiceHandler As BalanceChangedHandler = _paymentMethodHandler
                                    If choiceHandler IsNot Nothing Then
                                        choiceHandler.Invoke(methods, chosenMethod, cancelChoice)
                                    End If
                                    If cancelChoice Then
                                        Return
                                    End If
                                    header.TraspasarPagosEspeciales(CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago, chosenMethod)
                                End If
                            End If
                            ' ComprobarCajaTerminal fills closingText and errorDetail through its
                            ' arguments. closingText is not read afterwards in this method.
                            Dim closingText As String = ""
                            Dim errorDetail As String = ""
                            ' CajeroAutomaticoEnDevolucion gates the whole cash step.
                            If CajeroAutomaticoEnDevolucion Then
                                Dim reportOk As Boolean = ReportTotals.ComprobarCajaTerminal(TerminalNumber, closingText, errorDetail, -1D)
                                ' An error text from ReportTotals.ComprobarCajaTerminal is shown but does not stop
                                ' the refund. The refund also goes on without the cash step when
                                ' it returns False with no error text. The title depends on
                                ' whether the detail spans several lines.
                                If errorDetail <> "" Then
                                    Dim errorTitle As String
                                    If errorDetail.Contains(vbCrLf) Then
                                        errorTitle = Traducs.Traducs.Traduc(5066)
                                    Else
                                        errorTitle = Traducs.Traducs.Traduc(5067)
                                    End If
                                    MessageBoxError(errorTitle & vbCrLf & vbCrLf & errorDetail, False, False)
                                ElseIf reportOk Then
                                    ' ImporteFormaPago reads the header for payment code 1D and
                                    ' for PaymentMethod3's code. The first result picks the cash
                                    ' path. The second is passed to the drawer handler.
                                    Dim cashTotal As Decimal = ReportTotals.ImporteFormaPago(header, 1D)
                                    Dim methodCode As Decimal = ReportTotals.ImporteFormaPago(header, _configuration.PaymentMethod3.Codigo)
                                    ' A positive cash total goes to the drawer handler as a
                                    ' Devolucion transaction. A negative total goes to DevolverEfectivo as its
                                    ' absolute value, so -12.50 becomes 12.50. Only the DevolverEfectivo path
                                    ' sets cashHandled, and only that path can stop the refund.
                                    If cashTotal <> 0D Then
                                        If cashTotal > 0D Then
                                            ' The drawer handler is copied to a local. If none is
                                            ' attached, nothing is paid out and the refund goes on
                                            ' with the cash amounts still at zero.
                                            Dim drawerHandler = _cashMachineHandler
                                            If drawerHandler IsNot Nothing Then
                                                drawerHandler.Invoke(cashTotal, methodCode, paidAmount, deliveredAmount, changeAmount, Perifericos.HAL_CajonAutomatico.OrigenTransaccion.Abono, CurrentWaiter)
                                            End If
                                        Else
                                            ' hasCashMethod tells DevolverEfectivo whether
                                            ' PaymentMethod3 is configured. The header's tip and
                                            ' change amounts are passed along with the absolute
                                            ' cash total.
                                            Dim hasCashMethod As Boolean = _configuration.PaymentMethod3 IsNot Nothing
                                            If Not DevolverEfectivo(Math.Abs(cashTotal), hasCashMethod, refundCash, refundCashCode, header.TipAmount, header.ChangeAmount, paidAmount, deliveredAmount, changeAmount) Then
                                                Return
                                            End If
                                            cashHandled = True
                                        End If
                                    End If
                                End If
                            End If
                            Dim creditNumber As Decimal = 0D
                            ' The card and cash steps above have already run when this number is
                            ' reserved. A False result ends the method without a message.
                            ' printCopy, filled here, later decides whether ConfirmNumber runs.
                            If ReserveDocumentNumber(creditSeries, header.DocumentType = CapaUtil.ModTiposTpv.TiposDocumento.FacturaRectificativa, creditNumber, printCopy, False) Then
                                Dim creditNote As New DocumentoVenta(True, True, True, True, True, True, True, True)
                                ' The waiter code is 0 when no waiter is current. cashHandled
                                ' tells GenerarAbonoConLineas whether DevolverEfectivo settled the
                                ' cash. A non-empty return text is an error: it is shown, and
                                ' nothing is saved.
                                Dim errorText As String = creditNote.GenerarAbonoConLineas(document, header, creditSeries, creditNumber, _sessionDate, TerminalId, authorization, If(CurrentWaiter IsNot Nothing, CurrentWaiter.Codigo, 0D), cashHandled, refundCash, _configuration.PaymentMethod3.Codigo, refundCashCode, paidAmount, deliveredAmount, changeAmount)
                                If errorText <> "" Then
                                    MessageBoxError(errorText, False, False)
                                    Return
                                End If
                                ' The drawer stays shut only when NoAbrirCajonSinImporte is set
                                ' and the credit total is exactly zero. For example, a total of
                                ' -10 opens it even with the setting on.
                                If Not (AppConfig.SessionSettings.NoAbrirCajonSinImporte And creditNote.Cabecera.Total_Con_Propina = 0D) Then
                                    Dim session As New CashierSession(creditNote, Me)
                                    OpenCashDrawer(True, session)
                                End If
                                ' Points are booked only with loyalty enabled and a customer code
                                ' above zero. Home-delivery notes use ClientEditor and others use
                                ' CustomerMaintenance. The points booked are Total_Puntos minus
                                ' Total_Puntos_Regalo, so -30 and -10 book -20. A booking failure
                                ' is shown, but the refund goes on.
                                If _configuration.HasLoyalty AndAlso creditNote.Cabecera.Codigo_Cliente > 0D Then
                                    If creditNote.Cabecera.Servicio_Domicilio Then
                                        Dim client As ClientEditor = ClientEditor.LeerCliente(creditNote.Cabecera.Codigo_Cliente)
                                        If client IsNot Nothing AndAlso client.HayDatos() Then
                                            If creditNote.Cabecera.Total_Puntos <> 0D OrElse creditNote.Cabecera.Total_Puntos_Regalo <> 0D Then
                                                Dim pointsError As String = ""
                                                If Not ClientEditor.AnotarPuntos(client.Registro.Codigo, creditNote.Cabecera.Total_Puntos - creditNote.Cabecera.Total_Puntos_Regalo, _sessionDate, creditNote.Cabecera.Terminal, pointsError) Then
                                                    MessageBoxError(Traducs.Traducs.Traduc(9391) & vbCrLf & pointsError, False, False)
                                                End If
                                            End If
                                            ' The accumulated balance is re-read and stored on the
                                            ' note even when no points were booked.
                                            creditNote.Cabecera.Puntos_Acumulados = ClientEditor.PuntosAcumulados(client.Registro.Codigo, String.Empty)
                                        End If
                                    Else
                                        Dim customer As CustomerMaintenance = CustomerMaintenance.LeerCliente(creditNote.Cabecera.Codigo_Cliente)
                                        ' When the customer record is missing or empty, both the
                                        ' booking and the balance refresh are skipped without a
                                        ' message.
                                        If customer IsNot Nothing AndAlso customer.HayDatos() Then
                                            If creditNote.Cabecera.Total_Puntos <> 0D OrElse creditNote.Cabecera.Total_Puntos_Regalo <> 0D Then
                                                Dim customerPointsError As String = ""
                                                If Not CustomerMaintenance.AnotarPuntos(customer.CustomerRow.Codigo, creditNote.Cabecera.Total_Puntos - creditNote.Cabecera.Total_Puntos_Regalo, _sessionDate, creditNote.Cabecera.Terminal, customerPointsError) Then
                                                    MessageBoxError(Traducs.Traducs.Traduc(9391) & vbCrLf & customerPointsError, False, False)
                                                End If
                                            End If
                                            creditNote.Cabecera.Puntos_Acumulados = CustomerMaintenance.PuntosAcumulados(customer.CustomerRow.Codigo, String.Empty)
                                        End If
                                    End If
                                End If
                                ' This uses the cardState and cardCode that the prepaid handler
                                ' returned before any prompt. The returned balance is stored on
                                ' the note as Saldo_Tarjeta before saving.
                                If cardBalance <> 0D Then
                                    creditNote.Cabecera.Saldo_Tarjeta = CardPaymentService.DevolverImporteTarjeta(cardState, cardCode, cardBalance, _sessionDate, creditNote.Cabecera.Terminal, document.Cabecera)
                                End If
                                ' The scale string is cleared first, so it is empty unless
                                ' EnviarAbono succeeds. On success it is TotalTax, then the note
                                ' number and terminal each padded to six digits, then "0". Number
                                ' 42 on terminal 3 gives TotalTax followed by "000042000003" and
                                ' "0".
                                creditNote.Cabecera.CadenaBalanzaBDP = ""
                                If _scaleBarcodeSender IsNot Nothing AndAlso _scaleBarcodeSender.EnviarAbono(creditNote) Then
                                    creditNote.Cabecera.CadenaBalanzaBDP = _scaleBarcodeSender.TotalTax.ToString() & creditNote.Cabecera.Numero.ToString().PadLeft(6, "0"c) & creditNote.Cabecera.Terminal.ToString().PadLeft(6, "0"c) & "0"
                                End If
                                ' The Inet fields are set to zero or empty before saving, whatever
                                ' GenerarAbonoConLineas put there.
                                creditNote.Cabecera.Inet_Ticket = 0D
                                creditNote.Cabecera.Inet_Clave = ""
                                creditNote.Cabecera.Inet_Minutos = 0D
                                creditNote.Cabecera.Inet_Usuario = ""
                                ' Every credit note field is set above this call, and nothing
                                ' below assigns to creditNote.Cabecera.
                                creditNote.Grabar(False, True, True, True)
                                ' Serial numbers and hangers are released only after Grabar. An
                                ' earlier Return leaves them as they were.
                                If serials.Count > 0 Then
                                    SerialNumberRegistry.LiberarNumeros(serials)
                                End If
                                PerchaWriter.LiberarPerchas(hangers)
                                Dim printError As String = ""
                                ' Inside this class the name TicketPrinter means the
                                ' CashDrawerJournal field, so the Global prefix is needed to reach
                                ' the type of the same name. A fiscal control failure is only reported
                                ' through MostrarAviso, and the refund carries on.
                                If Not Global.TicketPrinter.ImprimirComprobanteAbono(creditNote, document, _configuration, printError) Then
                                    MostrarAviso(Traducs.Traducs.Traduc(16138) & vbCrLf & vbCrLf & printError, False)
                                End If
                                ' Shows the credit note's type, total and change on the display,
                                ' whether or not the fiscal print above succeeded.
                                TicketPrinter.MostrarTotal(creditNote.Cabecera.Tipo, creditNote.Cabecera.Total_Con_Propina, creditNote.Cabecera.Cambio)
                                ' ConfirmNumber runs only when ReserveDocumentNumber set
                                ' printCopy.
                                If printCopy Then
                                    creditNote.ConfirmNumber()
                                End If
                                DocumentLedger.AnotarUltimoDocumento(creditNote)
                                ' _lastSale is overwritten with the credit note's values, so it
                                ' describes this refund. Its fields are taken from the header
                                ' exactly as assigned below.
                                Dim creditType As CapaUtil.ModTiposTpv.TiposDocumento = CType(CInt(creditNote.Cabecera.Tipo), CapaUtil.ModTiposTpv.TiposDocumento)
                                Dim creditNoteNumber As Integer = CInt(creditNote.Cabecera.Numero)
                                _lastSale._documentType = creditType
                                _lastSale._series = creditNote.Cabecera.Serie
                                _lastSale._number = creditNoteNumber
                                _lastSale._withholding = creditNote.Cabecera.Terminal
                                _lastSale._net = creditNote.Cabecera.Total_Con_Propina
                                _lastSale._vat = creditNote.Cabecera.Importe_Entregado
                                _lastSale._surcharge = creditNote.Cabecera.Cambio
                                _lastSale._gross = creditNote.Cabecera.Numero_Articulos
                                ' The handler is copied to a local before the null test and
                                ' receives the series, number and total just stored in _lastSale.
                                Dim numberedHandler As DocumentNumberedHandler = _saleLineAdded
                                If numberedHandler IsNot Nothing Then
                                    numberedHandler.Invoke(_lastSale._series, _lastSale._number, _lastSale._net)
                                End If
                                ' ExtraLines is replaced with a new empty list before the note is
                                ' printed.
                                ExtraLines = New List(Of DocumentTotals)()
                                ' Bar-ticket and simplified-invoice credit notes print only when
                                ' Imprimir_Ticket is on or the user answers Yes, which is not the
                                ' default. Every other type always prints.
                                If creditType = CapaUtil.ModTiposTpv.TiposDocumento.TicketBarra OrElse creditType = CapaUtil.ModTiposTpv.TiposDocumento.FacturaSimplificada Then
                                    If _configuration.TerminalSettings.Imprimir_Ticket OrElse MessageBoxPregunta(Traducs.Traducs.Traduc(13257), MessageBoxButtons.YesNo, DialogResult.No) = DialogResult.Yes Then
                                        PrintDocument(creditNote, True, False, False, False, False, False, False)
                                    End If
                                Else
                                    PrintDocument(creditNote, True, False, False, False, False, False, False)
                                End If
                                ' Registers the note's movements, then registers it with
                                ' LocalRegister when one exists. A registration error is shown but
                                ' does not stop the steps that follow.
                                RegisterDocumentMovements(creditNote)
                                If LocalRegister IsNot Nothing Then
                                    Dim registerError As String = ""
                                    If Not LocalRegister.Registrar(creditNote.Cabecera.Serie, creditNote.Cabecera.Numero, creditNote.Cabecera.Tipo, registerError) Then
                                        MessageBoxError(registerError, False, False)
                                    End If
                                End If
                                UpdateWebStatus(creditNote)
                                RefreshPendingItems()
                                ' Payments are taken from Lin(8), cast to the payments table, and
                                ' registered only when the note is not flagged Regalo.
                                If Not creditNote.Cabecera.Regalo Then
                                    CashierNotices.RegistrarPagos(CType(creditNote.Lin(8), CapaDatos.DsDocumentos.Documentos_PagosDataTable), _configuration, False)
                                End If
                                RefreshScreen()
                                ' The event carries the note's type, total, delivered amount,
                                ' change and item count.
                                RaiseEvent KitchenTicketCanceled(CType(CInt(creditNote.Cabecera.Tipo), CapaUtil.ModTiposTpv.TiposDocumento), creditNote.Cabecera.Total_Con_Propina, creditNote.Cabecera.Importe_Entregado, creditNote.Cabecera.Cambio, creditNote.Cabecera.Numero_Articulos)
                                ' This is reached only on the success path. Every earlier Return
                                ' leaves the scale lock and PrepararSiguienteVenta untouched.
                                ScaleLock.BalanzaPC_Desbloquear(False)
                                PrepararSiguienteVenta(False, False, False, False, Nothing)
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds articleCode as a supplement to _currentLine. Nothing happens unless both _currentLine
    ''' and _supplementTable are set. Each refusal shows a message and returns before the table
    ''' changes, except for a few silent stops noted below.
    ''' </summary>
    Private Sub AddArticle(ByVal articleCode As Decimal, Optional ByVal quantity As Decimal = 1D, Optional ByVal separateLine As Boolean = False, Optional ByVal basePrice As Decimal = 0D, Optional ByVal halfPrice As Boolean = False)
        If _currentLine IsNot Nothing AndAlso _supplementTable IsNot Nothing Then
            ' With no filter, Select returns the table's rows. When absc and IsHandy are both
            ' true, a line that already has six rows cannot take a seventh supplement.
            If AppConfiguration.absc() AndAlso IsHandy AndAlso _supplementTable.Select().Length >= 6 Then
                MessageBoxError(String.Format(Traducs.Traducs.Traduc(9115), 6), False, False)
                Return
            End If
            ' An order already invoiced through Weblink accepts no supplements.
            If CurrentOrder.Cabecera.ComandaFacturada_Weblink Then
                MessageBoxError(Traducs.Traducs.Traduc(23155), False, False)
                Return
            End If
            If basePrice < 0D Then
                MessageBoxError(Traducs.Traducs.Traduc(4484), False, False)
                Return
            End If
            ' A zero quantity is always refused. Negative quantities are accepted only when
            ' AppConfig.emu.atel is true.
            If quantity = 0D Then
                MessageBoxError(Traducs.Traducs.Traduc(9116), False, False)
                Return
            End If
            If Not AppConfig.emu.atel AndAlso quantity < 0D Then
                MessageBoxError(Traducs.Traducs.Traduc(9625), False, False)
                Return
            End If
            ' The magnitude is capped at 99999999.999, and the message shows the limit with the
            ' quantity's sign. For example, -100000000 reports -99999999.999.
            If CDbl(Math.Abs(quantity)) > 99999999.999 Then
                MessageBoxError(String.Format(Traducs.Traducs.Traduc(9121), Math.Sign(quantity) * 99999999.999), False, False)
                Return
            End If
            ' A half-price supplement is refused whenever DisplayNumber is not zero.
            If DisplayNumber <> 0 Then
                If halfPrice Then
                    MessageBoxError(Traducs.Traducs.Traduc(9122), False, False)
                    Return
                End If
            End If
            ' The profile row for the current price list may be Nothing. Each flag below reads
            ' from it when present and from the article row otherwise.
            Dim profileArticle As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow = _configuration.getRowArticuloPerfil(articleCode, GetCurrentPriceList())
            Dim article As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = _configuration.ObtenerArticulo(articleCode)
            If article Is Nothing Then
                MessageBoxError(Traducs.Traducs.Traduc(9626), False, False)
                Return
            End If
            ' Half price is dropped without a message when the price isn't editable or the waiter
            ' lacks ModificarPrecio.
            If halfPrice Then
                Dim priceEditable As Boolean = False
                If profileArticle IsNot Nothing Then
                    priceEditable = profileArticle.Precio_Modificable
                Else
                    priceEditable = article.Precio_Modificable
                End If
                If Not priceEditable OrElse Not HandyManager.HasPermission(WaiterTableMap.Seat.ModificarPrecio) Then
                    halfPrice = False
                End If
            End If
            ' A quantity is fractional when Floor changes it. For example, 0.5 floors to 0 and
            ' -1.5 floors to -2, so both count. Menu, fast-food and pack articles are then
            ' refused.
            If Math.Floor(quantity) <> quantity Then
                Dim isMenu As Boolean
                If profileArticle IsNot Nothing Then
                    isMenu = profileArticle.CodigoAsocMenu > 0D
                Else
                    isMenu = article.CodigoAsocMenu > 0D
                End If
                Dim isFastFood As Boolean
                If profileArticle IsNot Nothing Then
                    isFastFood = profileArticle.CodigoAsocFastFood > 0D
                Else
                    isFastFood = article.CodigoAsocFastFood > 0D
                End If
                Dim isPack As Boolean
                If profileArticle IsNot Nothing Then
                    isPack = profileArticle.CodigoAsocPack > 0D
                Else
                    isPack = article.CodigoAsocPack > 0D
                End If
                If isMenu Then
                    MessageBoxError(Traducs.Traducs.Traduc(9124), False, False)
                    Return
                End If
                If isFastFood Then
                    MessageBoxError(Traducs.Traducs.Traduc(9125), False, False)
                    Return
                End If
                If isPack Then
                    MessageBoxError(Traducs.Traducs.Traduc(15232), False, False)
                    Return
                End If
            End If
            ' The traceability block needs all three conditions at once: a traceability article,
            ' traceability in the terminal, and stock control type 1.
            If article.Articulo_Trazabilidad And article.Trazabilidad_en_TPV And AppState.GeneralParams.Tipo_Control_Stock = 1D Then
                MessageBoxError(Traducs.Traducs.Traduc(21585), False, False)
                Return
            End If
            ' When EsArticuloVendible rejects the article, the method ends without a message here.
            If EsArticuloVendible(article) Then
                ' Supplements on an invitation line must pass CurrentOrder.SeVendeEnTerminal, and its reason
                ' text is shown on refusal.
                If _currentLine.Invitacion Then
                    Dim reason As String = ""
                    If Not CurrentOrder.SeVendeEnTerminal(articleCode, 0D, _configuration, GetCurrentPriceList(), reason) Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(22684), reason), False, False)
                        Return
                    End If
                End If
                ' ComprobarEscandalloFijo receives the quantity. When it returns False the method
                ' ends without a message here, as it does when ElegirProporcion returns False.
                If ComprobarEscandalloFijo(profileArticle, article, quantity) Then
                    Dim proportion As Integer = 1
                    Dim combined As Boolean = False
                    ' ElegirProporcion may change combined and proportion. Otherwise they stay False and 1.
                    If ElegirProporcion(profileArticle, article, combined, proportion) Then
                        ' Prices are valid from the session date to the current time. The room
                        ' price type is looked up by OrderNumber only for Mesa orders.
                        Dim calculator As New ArticlePriceCalculator()
                        calculator.TerminalParametersRow = _configuration.TerminalSettings
                        calculator.ValidFrom = _sessionDate
                        calculator.ValidTo = Date.Now
                        calculator.TipoPrecioComanda = TarifaInicial()
                        calculator.OrderType = _orderType
                        calculator.FirstIndex = OrderNumber
                        calculator.TerminalPriceTypeRow = _configuration.TerminalPriceType
                        If calculator.OrderType = CapaUtil.ModTiposTpv.TiposComanda.Mesa Then
                            calculator.RoomPriceTypeRow = _configuration.GetRoomPriceType(OrderNumber)
                        End If
                        calculator.ProfileArticleRow = profileArticle
                        calculator.ArticleRow = article
                        calculator.TemporaryPriceRow = _configuration.PrecioTemporal(articleCode)
                        calculator.TaxCode = _configuration.CodigoIvaVenta(profileArticle, article)
                        calculator.IsCombinedPrice = False
                        calculator.HasAuxiliaryArticle = False
                        calculator.IsCombinedSale = combined
                        calculator.ProportionCount = proportion
                        If _isSpecialLine Then
                            calculator.IsSpecial = True
                            calculator.Quantity = SelectedLine
                        Else
                            calculator.IsSpecial = False
                        End If
                        calculator.IsHalfPrice = halfPrice
                        calculator.BasePrice = basePrice
                        calculator.Context = ArticleSelection
                        calculator.IsPromotion = IsEditing
                        ' IsEatIn is set when the price is locked or the parent line is an
                        ' invitation. IsTakeAway is set when IsDelivery2 is true or the parent
                        ' line is a Consumicion line.
                        calculator.IsEatIn = IsPriceLocked OrElse _currentLine.Invitacion
                        calculator.ProfileName = ExtraText
                        calculator.LineNumber = DisplayNumber
                        calculator.IsMixed = IsRetail
                        calculator.IsOnSite = _configuration.HasJalterix
                        calculator.IsTakeAway = IsDelivery2 OrElse _currentLine.Consumicion
                        calculator.ComboIndex = CInt(_currentLine.Tipo_Precio_Cons)
                        ' The offer's price type overrides ProfileCode only in the TarifaEspecial
                        ' offer stage.
                        If OfferManager.ModoOferta = OrderStatusInfo.OrderStage.TarifaEspecial Then
                            calculator.ProfileCode = OfferManager.Oferta.TipoPrecio
                        End If
                        calculator.CalculatePrices()
                        ' A negative rounded price is refused with the same message as a negative
                        ' basePrice.
                        If calculator.Result.RoundedPrice1 < 0D Then
                            MessageBoxError(Traducs.Traducs.Traduc(4484), False, False)
                            Return
                        End If
                        ' CreateOrderLine builds a full order line from the calculator's result.
                        ' Here that line serves only as the source of values for the supplement.
                        ' When it returns Nothing, the method ends silently.
                        Dim line As CapaDatos.DsComandas.Comandas_LineasRow = CreateOrderLine(CurrentOrder, profileArticle, article, calculator, quantity, separateLine, proportion, combined, Nothing, OfferManager.CodigoDeptoPrincipal, 0D, False, False)
                        If line IsNot Nothing Then
                            ' NewRow only creates a detached row. It is handed to CurrentOrder.AgregarSuplemento
                            ' together with the table and the parent line.
                            Dim supplement As CapaDatos.DsComandas.Comandas_SuplementosRow = CType(_supplementTable.NewRow(), CapaDatos.DsComandas.Comandas_SuplementosRow)
                            ' The key fields come from the order header, and Linea_Comandas ties
                            ' the supplement to its parent line.
                            supplement.Tipo = CurrentOrder.Cabecera.Tipo
                            supplement.Salon_Barra = CurrentOrder.Cabecera.Salon_Barra
                            supplement.Numero_Referencia = CurrentOrder.Cabecera.Numero_Referencia
                            supplement.Terminal = CurrentOrder.Cabecera.Terminal
                            supplement.Linea_Comandas = _currentLine.Linea
                            supplement.Tipo_Desglose = 0D
                            supplement.Linea_Desglose = 0D
                            supplement.Linea = CapaUtil.zDatos.MaxDecimalDeColumna(_supplementTable, "Linea", "", True) + 1D
                            supplement.PLU = line.PLU
                            supplement.Descripcion = line.Descripcion
                            supplement.Unidades = line.Unidades
                            supplement.Precio = line.Precio
                            supplement.Total_Linea = line.Total_Linea
                            supplement.Departamento = line.Departamento
                            supplement.Departamento_Principal = line.Departamento_Principal
                            supplement.Descripcion_Modificada = line.Descripcion_Modificada
                            supplement.Descripcion_Ticket = line.Descripcion_Ticket
                            supplement.Descripcion_Display = line.Descripcion_Display
                            supplement.Descripcion_Cocina = line.Descripcion_Cocina
                            ' The tax code and rate are taken from the parent line, not from the
                            ' created line, so a supplement always carries its parent's tax.
                            ' Imp_Aux and Nivel_Impresion are taken the same way.
                            supplement.Codigo_IVA = _currentLine.Codigo_IVA
                            supplement.IVA = _currentLine.IVA
                            supplement.Invitacion = line.Invitacion
                            supplement.Personal = line.Personal
                            supplement.Regalo = line.Regalo
                            supplement.Precio_Teorico_Venta = line.Precio_Teorico_Venta
                            supplement.Precio_Sin_Invita = line.Precio_Sin_Invita
                            supplement.PMC = line.PMC
                            supplement.UPC = line.UPC
                            supplement.Numero_Proporcion = line.Numero_Proporcion
                            supplement.Es_Proporcion = line.Es_Proporcion
                            supplement.Uds_Proporcion = line.Uds_Proporcion
                            supplement.PLU_Descontar_Proporcion = line.PLU_Descontar_Proporcion
                            supplement.Imp_Aux = _currentLine.Imp_Aux
                            supplement.Nivel_Impresion = _currentLine.Nivel_Impresion
                            supplement.Uds_Impre_Cocina = line.Uds_Impre_Cocina
                            ' The menu, receipt and parked flags are set to False for every
                            ' supplement added here.
                            supplement.Suplemento_De_Menu = False
                            supplement.Puntos_Regalo = line.Puntos_Regalo
                            supplement.Tipo_Vip = line.Tipo_Vip
                            ' GUID_Item gets zGUID.VALOR_NULO rather than a new value.
                            supplement.GUID_Item = CapaUtil.zGUID.VALOR_NULO
                            supplement.Comprobante_Emitido = False
                            supplement.Linea_Aparcada = False
                            CurrentOrder.AgregarSuplemento(supplement, _supplementTable, _currentLine)
                            ' OfrecerComentariosSuplemento runs only after AgregarSuplemento, and only when AbreComentariosAlVender is true.
                            If _configuration.AbreComentariosAlVender(profileArticle, article) Then
                                OfrecerComentariosSuplemento(supplement)
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

#End Region

End Class
