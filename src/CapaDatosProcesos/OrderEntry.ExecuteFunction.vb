' Runs a TPV function the user chose on the current order. ExecuteFunction passes each request
' through a chain of gates: global configuration, terminal feature flags, the customer display's
' block list, the IsProcessing flag, HandyManager permissions and the session's MustClose flag. It
' then dispatches the request to one routine per FuncionesTpv value. CancelLines is the routine
' behind TpvAnularLinea: it sorts the selected lines into cancellable and kept ones, collects one
' shared reason, cancels through AnularLinea, then saves or forwards the order and notifies
' listeners. IsProcessing is set before dispatch and cleared once the chosen routine returns, so
' an overlapping request is dropped unless Forzar is passed.
Imports CapaUtil.ModTiposTpv
Imports CapaDatos
Imports System.Windows.Forms

Partial Public Class OrderEntry
    Implements IDisposable
    Implements CapaUtil.IEmisorMensajes
    Implements CapaUtil.IProveedorDisenyosImpresion

#Region "Declaraciones"
    ''' <summary>
    ''' Called with True when a function other than Salir is requested while the session must close.
    ''' The ?. call skips it while it is Nothing.
    ''' </summary>
    Private _cancelHandler As CancelHandler
    ''' <summary>
    ''' Receives the lines CancelLines kept, or Nothing when all were cancelled, after a multi-line
    ''' cancellation that cancelled at least one line.
    ''' </summary>
    Private _linesHandler As DrawerOpenedHandler
    ''' <summary>
    ''' Receives an offer's department code, department description and remaining units
    ''' (UnidadesOferta minus UnidadesVendidas) each time CancelLines cancels a line in ModoOferta
    ''' 6.
    ''' </summary>
    Private _stockUpdateHandler As AmountDescriptionHandler
#End Region

#Region "Funciones"

    ''' <summary>
    ''' Inicia la ejecución de una función del tpv por parte del usuario
    ''' </summary>
    ''' <param name="Func">Función del TPV que se va a ejecutar</param>
    ''' <param name="ComandasSel">Colección con las líneas que el usuario haya seleccionado como proceso de la función del TPV que se va a ejecutar</param>
    ''' <param name="ValorIN">En la ejecución interna se introduce directamente el valor de entrada</param>
    ''' <remarks></remarks>
    Public Sub ExecuteFunction(ByVal Func As FuncionesTpv, ByVal ComandasSel() As DsComandas.Comandas_LineasRow, Optional ByVal ValorIN As String = "", Optional ByRef ErrorGen As Boolean = False, Optional ByVal Forzar As Boolean = False, Optional ByVal UtilidadEspecial As UtilidadesEspecialesTpv = Nothing)

        ' A Func of 0 returns at once with ErrorGen left as passed in. The AppConfiguration and
        ' permission refusals set ErrorGen. The feature-flag, block-list and IsProcessing refusals
        ' return silently, and the MustClose refusal shows a message without setting it.
        If Func <> 0 Then
            ' When both AppConfiguration checks hold, only Func values 599, 1009, 1008, 503 and
            ' 502 get past, and any other value shows an error built from two translated texts.
            ' This runs before IsProcessing is touched, so this Return needs no reset.
            If AppConfiguration.abrs() AndAlso AppConfiguration.abru() AndAlso Func <> 599 AndAlso Func <> 1009 AndAlso Func <> 1008 AndAlso Func <> 503 AndAlso Func <> 502 Then
                MessageBoxError(Traducs.Traducs.Traduc(6075) & ": " & Traducs.Traducs.Traduc(20201), False, False)
                ErrorGen = True
                Return
            End If
            ' Func 1036 is ignored without any message unless the terminal has Con_Suplementos.
            ' The next line does the same for 1070 with Con_Dto_Linea, and every other value
            ' passes both tests.
            If Func <> 1036 OrElse _configuration.TerminalSettings.Con_Suplementos Then
                If Func <> 1070 OrElse _configuration.TerminalSettings.Con_Dto_Linea Then
                    ' AndAlso binds tighter than OrElse. A function listed in CustomerDisplay.FuncionesBloqueadas
                    ' is blocked, except 1032 while OfferManager.ModoOferta is 4.
                    If OfferManager.ModoOferta = 4 AndAlso Func = 1032 OrElse (CustomerDisplay Is Nothing OrElse Not CustomerDisplay.FuncionesBloqueadas.Contains(Func)) Then
                        ' Forzar lets a call run even while IsProcessing is True. Without it, an
                        ' overlapping request is dropped with no message and ErrorGen untouched.
                        If Forzar OrElse Not IsProcessing Then
                            ' This is set before LimpiarTextoPendiente() and the permission check, so the early
                            ' Return below must clear it again.
                            IsProcessing = True
                            ' Called for every request that gets this far, even one the permission
                            ' check then refuses.
                            LimpiarTextoPendiente()
                            ' Routines that act on a single line receive only the first selected
                            ' row, while those given ComandasSel see the whole selection. Linea
                            ' stays Nothing for a Nothing or empty array.
                            Dim Linea As DsComandas.Comandas_LineasRow = Nothing
                            If ComandasSel IsNot Nothing AndAlso ComandasSel.Length > 0 Then
                                Linea = ComandasSel(0)
                            End If
                            ' The second argument tells CanRunFunction whether any line is selected.
                            If Not HandyManager.CanRunFunction(Func, Linea IsNot Nothing) Then
                                ' A refused permission clears IsProcessing and flags ErrorGen
                                ' before returning, so later requests are not blocked by the flag.
                                MessageBoxError(Traducs.Traducs.Traduc(4933), False, False)
                                IsProcessing = False
                                ErrorGen = True
                                Return
                            End If
                            ' Assigned only in the Else branch, which is also the only place it is
                            ' read.
                            Dim ValorOriginal As String
                            ' While MustClose is set, only Salir runs. Any other function shows a message
                            ' and calls the cancel handler with True.
                            If _tpvSession.Flags.MustClose AndAlso Func <> FuncionesTpv.Salir Then
                                MessageBoxError(Traducs.Traducs.Traduc(16332), False, False)
                                ' IsProcessing is cleared here too, so a later Salir request is
                                ' not dropped by the processing check.
                                _cancelHandler?.Invoke(True)
                                IsProcessing = False
                            Else
                                ' The raw text is kept because TeclearPlu and
                                ' EjecutarUtilidadExterna receive it instead of the normalised
                                ' value.
                                ValorOriginal = ValorIN
                                ' Both '.' and ',' become the current culture's decimal separator,
                                ' so later numeric handling accepts either key. Under a culture
                                ' using ',' the input "2.5" becomes "2,5"; under one using '.',
                                ' "2,5" becomes "2.5".
                                ValorIN = ValorIN.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator).Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                                ' Each Case calls one routine, so a Func with no matching Case
                                ' reaches the reset below having done nothing. Depending on what
                                ' each routine takes, it receives the normalised ValorIN, the
                                ' first line, the whole selection or no argument.
                                Select Case Func
                                    Case FuncionesTpv.TpvBarraMesa
                                        ToggleBarTable()
                                    Case FuncionesTpv.TpvMesa
                                        OpenTypedTable(ValorIN)
                                    Case FuncionesTpv.TpvSalon
                                        SelectSalon(ValorIN)
                                    Case FuncionesTpv.TpvTraspasoMesa
                                        ' Table transfer is one of the few routines given both the
                                        ' typed value and the whole selection.
                                        TransferLinesToTable(ValorIN, ComandasSel)
                                    Case FuncionesTpv.TpvCubiertos
                                        SetCovers(ValorIN)
                                    Case FuncionesTpv.TpvServicioDomicilio
                                        SetHomeDelivery(ValorIN)
                                    Case FuncionesTpv.TpvRepartidor
                                        SetDeliveryPerson(ValorIN)
                                    Case FuncionesTpv.TpvImporteEntregado
                                        SettleWithAmountHanded(ValorIN)
                                    Case FuncionesTpv.TpvAnularLinea
                                        ' Cancellation gets the whole selection. CancelLines
                                        ' itself falls back to the subtable's last line when the
                                        ' selection is empty.
                                        CancelLines(ComandasSel)
                                    Case FuncionesTpv.TpvBorrarTicket
                                        BorrarTicket()
                                    Case FuncionesTpv.TpvAparcarTicket
                                        ParkTicket(ValorIN)
                                    Case FuncionesTpv.TpvTicketFactura
                                        SettleTicketOrInvoice(ValorIN)
                                    Case FuncionesTpv.TpvCajon
                                        OpenDrawer()
                                    Case FuncionesTpv.TpvCobros
                                        SettleWithPaymentScreen()
                                    Case FuncionesTpv.TpvCaja
                                        OpenCashScreen()
                                    Case FuncionesTpv.TpvReimprimirTicket
                                        ReprintTicket(ValorIN)
                                    Case FuncionesTpv.TpvComprobante
                                        IssueProof()
                                    Case FuncionesTpv.TpvAbonarTicket
                                        CreditTicket(ValorIN)
                                    Case FuncionesTpv.TpvDividirFactura
                                        SplitBarOrder()
                                    Case FuncionesTpv.TpvSepararFactura
                                        SeparateBill()
                                    Case FuncionesTpv.TpvTransferenciaPago
                                        TransferPayments(ValorIN)
                                    Case FuncionesTpv.TpvEmpleado
                                        SelectTypedEmployee(ValorIN)
                                    Case FuncionesTpv.TpvImpresorasAuxiliares
                                        OpenAuxiliaryPrinters(ComandasSel)
                                    Case FuncionesTpv.TpvNivelPlatos
                                        SetLinesCourse(ValorIN, ComandasSel)
                                    Case FuncionesTpv.TpvPesoUnidades
                                        SetWeightOrUnits(ValorIN, Linea)
                                    Case FuncionesTpv.TpvPeso
                                        ' Weighing is opened with Nothing rather than with the
                                        ' selected line.
                                        OpenWeighing(Nothing)
                                    Case FuncionesTpv.TpvUnidades
                                        SetUnits(ValorIN, Linea)
                                    Case FuncionesTpv.TpvUnidadesIncrementar
                                        ' Increment and decrement share AdjustUnits, whose first
                                        ' argument picks the direction.
                                        AdjustUnits(True, ValorIN, Linea)
                                    Case FuncionesTpv.TpvUnidadesDecrementar
                                        AdjustUnits(False, ValorIN, Linea)
                                    Case FuncionesTpv.TpvPrecio
                                        SetLinePrice(ValorIN, Linea)
                                    Case FuncionesTpv.TpvInvitacion
                                        InviteLines(ComandasSel)
                                    Case FuncionesTpv.TpvRegalo
                                        ToggleGift()
                                    Case FuncionesTpv.TpvConsumoPersonal
                                        ToggleStaffConsumption()
                                    Case FuncionesTpv.TpvConsumicion
                                        ToggleConsumption(Linea)
                                    Case FuncionesTpv.TpvDescuento
                                        SetOrderDiscount(ValorIN)
                                    Case FuncionesTpv.TpvDescuentoLinea
                                        SetLinesDiscount(ValorIN, ComandasSel)
                                    Case FuncionesTpv.TpvRecargo
                                        SetSurcharge(ValorIN)
                                    Case FuncionesTpv.TpvPLU
                                        ' PLU entry gets ValorOriginal, so its text keeps any '.'
                                        ' or ',' exactly as typed.
                                        TeclearPlu(ValorOriginal)
                                    Case FuncionesTpv.TpvPropina
                                        SetTip(ValorIN)
                                    Case FuncionesTpv.TpvCombinado
                                        ToggleCombined()
                                    Case FuncionesTpv.TpvComentarios
                                        EditLineComments(Linea)
                                    Case FuncionesTpv.TpvSuplementos
                                        EditLineSupplements(Linea)
                                    Case FuncionesTpv.TpvMenu
                                        OpenMenu(Linea)
                                    Case FuncionesTpv.TpvFastFood
                                        OpenFastFood(Linea)
                                    Case FuncionesTpv.TpvFracciones
                                        OpenFractions()
                                    Case FuncionesTpv.TpvDesglose
                                        OpenBreakdown()
                                    Case FuncionesTpv.TpvConsumosSD
                                        OpenSdConsumptions()
                                    Case FuncionesTpv.TpvRoturas
                                        StartBreakages()
                                    Case FuncionesTpv.TpvPedidosCentral
                                        StartCentralOrders()
                                    Case FuncionesTpv.TpvCliente
                                        SelectTypedCustomer(ValorIN)
                                    Case FuncionesTpv.TpvClienteAlternativo
                                        RereadCustomer()
                                    Case FuncionesTpv.TpvHistorialVisa
                                        OpenVisaHistory()
                                    Case FuncionesTpv.TpvReservaMesas
                                        OpenTableBookings()
                                    Case FuncionesTpv.TpvValesEmitidos
                                        OpenIssuedVouchers()
                                    Case FuncionesTpv.TpvAlbaranes
                                        OpenDeliveryNotes()
                                    Case FuncionesTpv.TpvCargarTarjeta
                                        OpenCardTopUp()
                                    Case FuncionesTpv.TpvSaldoTarjeta
                                        OpenCardBalance()
                                    Case FuncionesTpv.TpvMaxipantalla
                                        OpenMaxiScreen(ValorIN)
                                    Case FuncionesTpv.TpvPreciosTemporales
                                        StartTemporaryPrices()
                                    Case FuncionesTpv.TpvEncargos
                                        StartCommissionedOrders()
                                    Case FuncionesTpv.TpvConsultaStockPrecio
                                        OpenStockPriceQuery()
                                    Case FuncionesTpv.TpvJuntarMesas
                                        JoinTypedTable(ValorIN)
                                    Case FuncionesTpv.TpvUtilidades
                                        OpenUtilities(ValorIN, Linea)
                                    Case FuncionesTpv.TpvConsolaImpresoras
                                        OpenPrinterConsole()
                                    Case FuncionesTpv.TpvActivarImpresionTicket
                                        ToggleTicketPrinting()
                                    Case FuncionesTpv.TpvPagoDirecto
                                        PayDirectInCash()
                                    Case FuncionesTpv.TpvConsultaDocumentos
                                        OpenDocumentQuery()
                                    Case FuncionesTpv.TpvDiestroZurdo
                                        OpenHandedness()
                                    Case FuncionesTpv.TpvComentariosCabecera
                                        EditHeaderNotes()
                                    Case FuncionesTpv.TpvEnviarMensaje
                                        OpenSendMessage()
                                    Case FuncionesTpv.TpvMensajesRecibidos
                                        OpenReceivedMessages()
                                    Case FuncionesTpv.TpvFacturasRectificativas
                                        OpenCorrectiveInvoices()
                                    Case FuncionesTpv.TpvControlPresencia
                                        OpenAttendanceControl()
                                    Case FuncionesTpv.TpvControlUsuario
                                        OpenUserControl()
                                    Case FuncionesTpv.TpvUtilidadExterna
                                        ' Both external-utility functions pass the raw text. The
                                        ' second argument is True only for
                                        ' TpvUtilidadExternaEsperando.
                                        EjecutarUtilidadExterna(ValorOriginal, False)
                                    Case FuncionesTpv.TpvUtilidadExternaEsperando
                                        EjecutarUtilidadExterna(ValorOriginal, True)
                                    Case FuncionesTpv.TpvTarar
                                        OpenTare(ValorIN)
                                    Case FuncionesTpv.TpvBorrarTaraBalanza
                                        OpenClearScaleTare()
                                    Case FuncionesTpv.TpvCeroBalanza
                                        OpenZeroScale()
                                    Case FuncionesTpv.TpvDevolucion
                                        OpenReturns()
                                    Case FuncionesTpv.TpvDevolverPercha
                                        OpenReturnHanger(ValorIN)
                                    Case FuncionesTpv.TpvPlanning
                                        OpenPlanning(ValorIN)
                                    Case FuncionesTpv.TpvBonos
                                        OpenPasses(ValorIN)
                                    Case FuncionesTpv.TpvHistorial
                                        OpenHistory()
                                    Case FuncionesTpv.TpvTratamiento
                                        OpenTreatment(Linea)
                                    Case FuncionesTpv.TpvHistorialRecargas
                                        OpenTopUpHistory()
                                    Case FuncionesTpv.TpvDepositoReserva
                                        OpenBookingDeposit()
                                    Case FuncionesTpv.TpvArreglos
                                        OpenAlterations()
                                    Case FuncionesTpv.TpvNotasCliente
                                        OpenCustomerNotes()
                                    Case FuncionesTpv.TpvChequeRegalo
                                        OpenGiftCheque()
                                    Case FuncionesTpv.TpvChequesRegaloEmitidos
                                        OpenIssuedGiftCheques()
                                    Case FuncionesTpv.TpvPedidoAlmacen
                                        StartWarehouseOrder()
                                    Case FuncionesTpv.TpvUtilidadesCajon
                                        OpenDrawerUtilities()
                                    Case FuncionesTpv.TpvDesbloquearHandys
                                        OpenUnlockHandys()
                                    Case FuncionesTpv.TpvServidorMensajes
                                        OpenMessageServer()
                                    Case FuncionesTpv.TpvCrearCodigosAlternativos
                                        OpenCreateAlternativeCodes()
                                    Case FuncionesTpv.TpvJalterixWeb
                                        OpenJalterixWeb()
                                    Case FuncionesTpv.TpvWifiManual
                                        OpenManualWifi()
                                    Case FuncionesTpv.TpvCajaDeposito
                                        OpenCashDeposit()
                                    Case FuncionesTpv.TpvPack
                                        OpenPack(Linea)
                                    Case FuncionesTpv.TpvLeerScaner
                                        OpenReadScanner()
                                    Case FuncionesTpv.TpvSuTurno
                                        OpenSuTurno()
                                    Case FuncionesTpv.TpvConsolaJalsavelnda
                                        OpenJalsavelndaConsole()
                                    Case FuncionesTpv.TpvEncargosRapidos
                                        OpenQuickCommissions()
                                    Case FuncionesTpv.TpvAlmacenVirtual
                                        OpenVirtualWarehouse()
                                    Case FuncionesTpv.TpvCajonEspecial
                                        ' This Case calls the printer held by PrinterHolder
                                        ' directly, passing CurrentWaiter, instead of calling a
                                        ' routine of this class.
                                        PrinterHolder._printer.ShowWaiterInfo(Nothing, CurrentWaiter, False, False)
                                    Case FuncionesTpv.TpvServidorJalsavelnda
                                        OpenJalsavelndaServer()
                                    Case FuncionesTpv.TpvSubmesas
                                        SelectTypedSubtable(ValorIN)
                                    Case FuncionesTpv.TpvPagosComanda
                                        OpenOrderPayments()
                                    Case FuncionesTpv.TpvRecuperarTicket
                                        ' Ticket recovery passes the typed value with an empty
                                        ' string and 0 as its other two arguments.
                                        RecuperarTicket(ValorIN, "", 0)
                                    Case FuncionesTpv.TPVFusionarArticulosEnMenu
                                        OpenMergeArticlesInMenu(ComandasSel)
                                    Case FuncionesTpv.TpvFijarTara
                                        OpenSetTare()
                                    Case FuncionesTpv.TpvMonitorCocinaVerEstadoComanda
                                        OpenKitchenOrderStatus()
                                    Case FuncionesTpv.TpvMonitorDeEntregas
                                        OpenDeliveryMonitor()
                                    Case FuncionesTpv.TpvServidoSyleNex
                                        OpenSyleNexServed()
                                    Case FuncionesTpv.TpvCambiarModoSyleNex
                                        OpenChangeSyleNexMode()
                                    Case FuncionesTpv.TpvAsignarClienteADocumento
                                        OpenAssignCustomerToDocument()
                                    Case FuncionesTpv.TpvFidelizacionExternaPanelControl
                                        OpenExternalLoyaltyPanel()
                                    Case FuncionesTpv.TpvListaDeEspera
                                        OpenWaitingList()
                                    Case FuncionesTpv.TpvAlergias
                                        OpenAllergies(Linea)
                                    Case FuncionesTpv.TpvAnyadirPagoComanda
                                        OpenAddOrderPayment()
                                    Case FuncionesTpv.TpvMarcharCocina
                                        ReleaseCourseToKitchen(ValorIN)
                                    Case FuncionesTpv.TpvFidelizacionExterna
                                        OpenExternalLoyalty(ValorIN)
                                    Case FuncionesTpv.TpvArreglarIvaLite
                                        OpenFixVatLite()
                                    Case FuncionesTpv.TpvPresupuestos
                                        StartQuotations()
                                    Case FuncionesTpv.TpvUtilidadesEspeciales
                                        ' UtilidadEspecial is read only in this Case; every other
                                        ' function ignores it.
                                        OpenSpecialUtilities(UtilidadEspecial, ValorIN, Linea)
                                    Case FuncionesTpv.Ayuda
                                        ' Ayuda runs LockSession and Salir runs DejarMesa. Salir
                                        ' is also the one function that passes the MustClose check
                                        ' above.
                                        LockSession()
                                    Case FuncionesTpv.Salir
                                        DejarMesa()
                                End Select
                                ' Reached after every Case, including an unmatched one. There is
                                ' no Try/Finally around the Select, so the flag is cleared here
                                ' only when the routine returns normally.
                                IsProcessing = False
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels the given lines, or the line from CurrentOrder.UltimaLineaSubmesa when none are given. Each line is
    ''' either cancelled through AnularLinea with one shared reason, or reported with the reason it was
    ''' kept. If okj returns False at any prompt, nothing is cancelled.
    ''' </summary>
    Private Sub CancelLines(ByVal Lineas() As DsComandas.Comandas_LineasRow)

        ' Both start False and last for the whole call, so one Yes to the division or separation
        ' question covers every later line of that kind.
        Dim DivisionConfirmada, SeparacionConfirmada As Boolean

        ' With no selection, the call acts on the last line of the current subtable, chosen by
        ' _submesaNumber.
        If Lineas Is Nothing OrElse Lineas.Length = 0 Then
            Lineas = New DsComandas.Comandas_LineasRow(0) {}
            Lineas(0) = CurrentOrder.UltimaLineaSubmesa(_submesaNumber)
        End If

        ' A Nothing first entry, for example when UltimaLineaSubmesa returns Nothing, ends the call with no
        ' message.
        If Lineas(0) IsNot Nothing Then
            ' UnaLinea also decides the message format and whether QuantityChanged or
            ' _linesHandler is used at the end.
            Dim UnaLinea As Boolean = Lineas.Length = 1
            ' Several lines whose count equals CurrentOrder.NumeroLineasSubmesa(_submesaNumber) go to BorrarTicket, the
            ' same routine as function 1009. Every per-line check below is then skipped. A single
            ' line never takes this path.
            If Not UnaLinea AndAlso Lineas.Length = CurrentOrder.NumeroLineasSubmesa(_submesaNumber) Then
                BorrarTicket()
                Return
            End If
            ' An order flagged ComandaFacturada_Weblink refuses every line before any copy is made
            ' or any permission is read.
            If CurrentOrder.Cabecera.ComandaFacturada_Weblink Then
                MessageBoxError(Traducs.Traducs.Traduc(23155), False, False)
                Return
            End If

            ' Motivos grows in step with NoAnulables, since every branch that keeps a line appends
            ' to both. So Motivos(i) is the reason for NoAnulables(i), and the report below relies
            ' on that pairing.
            Dim Anulables(), NoAnulables() As DsComandas.Comandas_LineasRow
            Dim Motivos() As String
            Dim Motivo As String
            Dim PuedeEmitido, PuedeAparcada, PuedeCocina As Boolean
            Dim MotivoAnulacion, MotivoEmitido, MotivoCocina As String
            Dim Copia As Order2
            Dim Mensaje As String

            ' This works on a full copy, so CurrentOrder stays unchanged if the request is
            ' refused. Lines are matched by Linea number in Copia.Lin(1), using a filter such as
            ' "Linea = 5". After TotalizarComanda_Ajustes() recomputes the copy, a PaidAmount above Total_Con_Propina refuses
            ' the whole request.
            If CurrentOrder.BolDocumIniciado Then
                ' Copia is built with all nine constructor flags True, and CopiaMto fills it from
                ' CurrentOrder before the selected rows are deleted from it.
                Copia = New Order2(True, True, True, True, True, True, True, True, True)
                CapaUtil.zDatos.CopiaMto(Copia, CurrentOrder)
                For Each dr As DsComandas.Comandas_LineasRow In Lineas
                    ' Select returns an array, so deleting rows inside this loop does not disturb
                    ' the enumeration. If a Linea number appears more than once in Lin(1), every
                    ' match is deleted.
                    For Each Fila As DsComandas.Comandas_LineasRow In Copia.Lin(1).Select(String.Format("Linea = {0}", dr.Linea))
                        Fila.Delete()
                    Next
                Next
                Copia.TotalizarComanda_Ajustes()
                ' Example: if removing the lines drops Total_Con_Propina to 30 while 40 has been
                ' paid, the request is refused. The UnaLinea text replaces the other one, and a
                ' third text is appended on a new line in both cases. Without BolDocumIniciado the
                ' whole check is skipped.
                If Copia.PaidAmount > Copia.Cabecera.Total_Con_Propina Then
                    Mensaje = Traducs.Traducs.Traduc(22457)
                    If UnaLinea Then
                        Mensaje = Traducs.Traducs.Traduc(22458)
                    End If
                    Mensaje = Mensaje & vbCrLf & Traducs.Traducs.Traduc(22459)
                    MessageBoxError(Mensaje, False, False)
                    Return
                End If
            End If

            ' Nothing stands for an empty list throughout: the later checks test Is Nothing, never
            ' Length = 0.
            Anulables = Nothing
            NoAnulables = Nothing
            Motivos = Nothing
            ' Motivo ends up holding the reason of the last kept line. The single-line report
            ' shows it directly, and a kept mobile-recharge line leaves it empty, so no message
            ' appears in that case.
            Motivo = ""
            ' These are read once for the whole batch. By the checks below, HasPermission(2) gates lines
            ' with kitchen-printed units, HasPermission(0) gates lines with Comprobante_Emitido, and HasPermission(1)
            ' gates parked lines.
            PuedeEmitido = HandyManager.HasPermission(0)
            PuedeAparcada = HandyManager.HasPermission(1)
            PuedeCocina = HandyManager.HasPermission(2)

            For Each Lin As DsComandas.Comandas_LineasRow In Lineas
                ' The first matching check wins, so a kitchen-printed line that also has
                ' Comprobante_Emitido is reported with the kitchen reason only. These three
                ' refusals come before the division and separation questions, so no question is
                ' asked about a line already refused.
                If Not PuedeCocina AndAlso Lin.Uds_Impre_Cocina > 0D Then
                    Motivo = Traducs.Traducs.Traduc(9276)
                    CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                    Order2.AgregarLineaArray(NoAnulables, Lin)
                ElseIf Not PuedeEmitido And Lin.Comprobante_Emitido Then
                    Motivo = Traducs.Traducs.Traduc(9267)
                    CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                    Order2.AgregarLineaArray(NoAnulables, Lin)
                ElseIf Not PuedeAparcada And Lin.Linea_Aparcada Then
                    Motivo = Traducs.Traducs.Traduc(14818)
                    CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                    Order2.AgregarLineaArray(NoAnulables, Lin)
                Else
                    ' The question is asked only when TieneParteDividida(Lin) holds. A Yes covers later
                    ' VieneDeLaDivision lines in this call. A No refuses only this line, so the
                    ' next such line asks again.
                    If Lin.VieneDeLaDivision AndAlso Not DivisionConfirmada AndAlso CurrentOrder.TieneParteDividida(Lin) Then
                        If MessageBoxPregunta(Traducs.Traducs.Traduc(20455) & vbCrLf & Traducs.Traducs.Traduc(4171), MessageBoxButtons.YesNo, DialogResult.Yes) = DialogResult.Yes Then
                            DivisionConfirmada = True
                        Else
                            Motivo = Traducs.Traducs.Traduc(9269)
                            CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                            Order2.AgregarLineaArray(NoAnulables, Lin)
                            Continue For
                        End If
                    End If
                    If Lin.VieneDeLaSeparacion AndAlso Not SeparacionConfirmada AndAlso CurrentOrder.TieneParteDividida(Lin) Then
                        If MessageBoxPregunta(Traducs.Traducs.Traduc(20456) & vbCrLf & Traducs.Traducs.Traduc(4171), MessageBoxButtons.YesNo, DialogResult.Yes) = DialogResult.Yes Then
                            SeparacionConfirmada = True
                        Else
                            Motivo = Traducs.Traducs.Traduc(9270)
                            CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                            Order2.AgregarLineaArray(NoAnulables, Lin)
                            Continue For
                        End If
                    End If
                    ' Tipo_Bono 1 lines are kept when CurrentOrder.ValeConElementosUsados reports
                    ' used elements.
                    If Lin.Tipo_Bono = 1D AndAlso CurrentOrder.ValeConElementosUsados(Lin) Then
                        Motivo = Traducs.Traducs.Traduc(9271)
                        CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                        Order2.AgregarLineaArray(NoAnulables, Lin)
                    ElseIf RechargeClient.EsRecargaMovil(Lin.Tipo_Recarga) Then
                        AbrirHistoricoRecargas(Lin)
                        CapaUtil.zRutinas.AnyadirAlArray(Motivos, "")
                        Order2.AgregarLineaArray(NoAnulables, Lin)
                    ElseIf RechargeClient.EsOtraRecarga(Lin.Tipo_Recarga) Then
                        Motivo = Traducs.Traducs.Traduc(9272)
                        CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                        Order2.AgregarLineaArray(NoAnulables, Lin)
                    Else
                        ' With ModoOferta 6, only lines whose Linea_Oferta matches Oferta.LineaOferta can be
                        ' cancelled. For those, the sold count drops when the line is cancelled and
                        ' the handler gets the units left. For example, with 20 offered and 12 sold, a 3-unit line
                        ' leaves 9 sold and 11 reported.
                        If OfferManager.ModoOferta = 6 Then
                            If Lin.Linea_Oferta <> OfferManager.Oferta.LineaOferta Then
                                Motivo = Traducs.Traducs.Traduc(9273)
                                CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                                Order2.AgregarLineaArray(NoAnulables, Lin)
                                Continue For
                            End If
                        End If
                        ' Gift lines with a LoyaltyId are never cancelled. Their reason is fixed
                        ' Spanish text rather than a Traduc lookup, so it is shown untranslated.
                        If Lin.Regalo AndAlso Lin.LoyaltyId.Length > 0 Then
                            Motivo = "NO ES POSIBLE ANULAR ESTA LÍNEA PORQUE PERTENECE A UNA RECOMPENSA DE FIDELIZACIÓN."
                            CapaUtil.zRutinas.AnyadirAlArray(Motivos, Motivo)
                            Order2.AgregarLineaArray(NoAnulables, Lin)
                        Else
                            ' Only this branch adds to Anulables; every other outcome keeps the
                            ' line.
                            Order2.AgregarLineaArray(Anulables, Lin)
                        End If
                    End If
                End If
            Next

            ' The three reasons start empty on each call, and the code below treats an empty value
            ' as no reason given.
            MotivoAnulacion = ""
            MotivoEmitido = ""
            MotivoCocina = ""

            ' With nothing cancellable, no reason is requested and the flow goes straight to
            ' reporting the kept lines. A False from RequestReason(2) ends the call before
            ' anything is cancelled or reported.
            If Anulables Is Nothing OrElse RequestReason(2, MotivoAnulacion) Then
                If MotivoAnulacion = "" Then
                    ' When the first prompt leaves no reason, a fallback is asked for the first
                    ' line, cancellable or not, that has Comprobante_Emitido or kitchen-printed
                    ' units. An issued line asks RequestReason(4) first and RequestReason(5) only
                    ' if that yields nothing, while a kitchen-only line goes straight to
                    ' RequestReason(5). The loop stops at the first non-empty reason, and a False
                    ' from either prompt ends the call with nothing cancelled.
                    For Each LinMotivo As DsComandas.Comandas_LineasRow In Lineas
                        If LinMotivo.Comprobante_Emitido OrElse LinMotivo.Uds_Impre_Cocina > 0D Then
                            If LinMotivo.Comprobante_Emitido AndAlso Not RequestReason(4, MotivoEmitido) Then
                                Return
                            End If
                            MotivoAnulacion = MotivoEmitido
                            If MotivoEmitido = "" Then
                                If Not RequestReason(5, MotivoCocina) Then
                                    Return
                                End If
                                MotivoAnulacion = MotivoCocina
                            End If
                            If MotivoAnulacion <> "" Then
                                Exit For
                            End If
                        End If
                    Next
                End If

                ' Every cancellable line gets the same MotivoAnulacion, which may still be empty
                ' if no prompt produced one.
                If Anulables IsNot Nothing Then
                    For Each LinAnular As DsComandas.Comandas_LineasRow In Anulables
                        If OfferManager.ModoOferta = 6 Then
                            ' The offer bookkeeping runs before AnularLinea, so the handler
                            ' already sees the reduced sold count.
                            OfferManager.Oferta.UnidadesVendidas -= LinAnular.Unidades
                            _stockUpdateHandler?.Invoke(OfferManager.Oferta.DepartamentoCod, OfferManager.Oferta.DepartamentoDesc, OfferManager.Oferta.UnidadesOferta - OfferManager.Oferta.UnidadesVendidas)
                        End If
                        AnularLinea(MotivoAnulacion, LinAnular)
                    Next
                End If

                If NoAnulables IsNot Nothing Then
                    ' A single line shows its reason alone, and one kept line among several uses a
                    ' format text with its Descripcion and reason. Two or more kept lines are
                    ' listed under a heading text, one row each. Example: kept lines A and B give
                    ' the heading followed by "A: reason" and "B: reason".
                    If UnaLinea Then
                        If Not String.IsNullOrEmpty(Motivo) Then
                            MessageBoxError(Motivo, False, False)
                        End If
                    ElseIf NoAnulables.Length = 1 Then
                        MessageBoxError(String.Format(Traducs.Traducs.Traduc(17426), NoAnulables(0).Descripcion, Motivos(0)), False, False)
                    Else
                        Motivo = Traducs.Traducs.Traduc(17427)
                        Dim LinNoAnulada As DsComandas.Comandas_LineasRow
                        For Indice As Integer = 0 To NoAnulables.Length - 1
                            LinNoAnulada = NoAnulables(Indice)
                            Motivo = Motivo & vbCrLf & String.Format("{0}: {1}", LinNoAnulada.Descripcion, Motivos(Indice))
                        Next
                        MessageBoxError(Motivo, False, False)
                    End If
                End If

                ' This follow-up runs only when at least one line was cancelled. GuardarComanda() runs only
                ' while IsPrinting is False. LicenseKey gets the order (EnviarComanda) while printing,
                ' and Limpiar otherwise.
                If Anulables IsNot Nothing Then
                    If Not IsPrinting Then
                        CurrentOrder.GuardarComanda()
                    End If
                    If LicenseKey IsNot Nothing Then
                        If IsPrinting Then
                            LicenseKey.EnviarComanda(CurrentOrder)
                        Else
                            LicenseKey.Limpiar()
                        End If
                    End If
                    ' A single cancelled line raises QuantityChanged. A multi-line call passes the
                    ' kept lines to _linesHandler, or Nothing when all were cancelled.
                    If UnaLinea Then
                        RaiseEvent QuantityChanged()
                    Else
                        _linesHandler?.Invoke(NoAnulables)
                    End If
                End If
            End If
        End If

    End Sub

#End Region

End Class
