' Moves lines from the order open on this terminal (CurrentOrder) to the order of another table,
' either the whole order or a chosen set of lines. TransferLines first runs guard checks and
' confirmations, resolves the destination salon, and opens the destination as an Order2 through
' AbrirComanda, which fills DsDebeSer with the error text on failure. Each line goes through
' TraspasoRecibirLinea on the destination and then QuitarLinea on the source. A whole-order move
' also merges covers, tip, surcharge, discount, customer and kitchen header values. The
' destination is locked while lines move, then saved with Grabar before LiberarBloqueo releases
' it, and rejected lines are reported to the user.
Imports CapaDatos
Imports CapaDatosProcesos.ClienteWCFCocina
Imports CapaUtil
Imports System.Windows.Forms
Imports Traducs.Traducs

Partial Public Class OrderEntry
    Implements IDisposable, IEmisorMensajes, IProveedorDisenyosImpresion

    ''' <summary>
    ''' Asked to pick a salon when several salons hold the target table number; it receives the
    ''' candidate table, salonDestino and the abort flag.
    ''' </summary>
    Private _tableSelector As TableRefHandler
    ''' <summary>
    ''' Asked for the destination covers; it receives the chosen count, the estimate, the success
    ''' flag and whether the destination was empty.
    ''' </summary>
    Private _coversRequester As CoversRequestHandler

    Private WithEvents CurrentSession2 As LoyaltyCardService

    ''' <summary>
    ''' TransferLines raises none of these events; after a single-line move it raises
    ''' QuantityChanged, and otherwise the rejected lines go to _linesHandler.
    ''' </summary>
    Public Event OrderOpened2 As ContextHandler
    Public Event OrderUpdated2 As OrderUpdatedHandler
    Public Event OrderLocked As CustomerHandler
    Public Event OrderUnlocked As ArticleAmountHandler
    Public Event OrderPrinted As CodeHandler
    Public Event OrderCanceled As MessageFlagHandler
    Public Event LineAdded2 As LineAddedHandler
    Public Event LineRemoved3 As EndHandler
    Public Event LineChanged As LineChangedHandler
    Public Event LinesMoved As LinesMovedHandler
    Public Event TableChanged As OrderSummaryHandler
    Public Event CoversChanged As CoversChangedHandler
    Public Event PaymentAdded2 As DescribedAmountHandler
    Public Event PaymentRemoved2 As DescribedAmountCheckHandler
    Public Event DiscountApplied2 As ClearAllHandler
    Public Event TipChanged As GatewayOperationHandler
    Public Event SurchargeChanged As PaymentSetupHandler
    Public Event CustomerAssigned As CustomerAssignedHandler
    Public Event CustomerCleared2 As CustomerClearedHandler
    Public Event CourseSent As ClientPassHandler
    Public Event KitchenTicketPrinted As KitchenTicketPrintedHandler
    Public Event KitchenTicketCanceled As DocumentTotalsHandler
    Public Event WeblinkSynced As DocumentNumberedHandler
    Public Event BalanceChanged As BalanceChangedHandler
    Public Event SplitRequested As MessageRowHandler
    Public Event MergeRequested As IntNotifyHandler
    Public Event ReceiptRequested As MessageTableHandler
    Public Event ReceiptPrinted As FinalizeHandler
    Public Event MessageReceived As IndexedTextHandler
    Public Event CoversRequested As TableRefHandler
    Public Event TableRequested As CoversRequestedHandler
    Public Event ChangeRequested As CoversRequestHandler
    Public Event ConfirmationRequested As AmountAlertHandler
    Public Event ClosingRequested As AmountUpdateHandler
    Public Event SessionClosed As ConfirmationRequestedHandler
    Public Event SessionOpened As AmountSetHandler
    Public Event SubtotalChanged As FlagSetHandler
    Public Event RoundingChanged As PairTextHandler
    Public Event PrintJobQueued As FlagChangeHandler
    Public Event PrintJobDone As PairTextNotifyHandler
    Public Event DisplayUpdated As AmountShowHandler
    Public Event ScaleReading As BreakdownHandler
    Public Event WeightChanged As BreakdownFlagHandler
    Public Event TaxChanged As IntPairHandler
    Public Event PriceChanged2 As IntHandler
    Public Event StockChecked As PauseActionHandler
    Public Event StockLow As ExecuteHandler
    Public Event KitchenNotified As AmountLabelHandler
    Public Event BarNotified As RestartHandler
    Public Event ReservationLinked As KitchenEmissionHandler
    Public Event ReservationCleared As BarNotifiedHandler
    Public Event SplitDone As ReservationLinkedHandler
    Public Event MergeDone As IndexActionHandler

#Region "Transferir Lineas"
    ''' <summary>
    ''' A Nothing lineasSeleccionadas means the whole order. A salonDestino of 0 means the salon is
    ''' worked out below from the order type and configuration.
    ''' </summary>
    Private Sub TransferLines(mesaDestino As Integer, Optional salonDestino As Integer = 0, Optional lineasSeleccionadas() As DsComandas.Comandas_LineasRow = Nothing)

        ' Both values are passed to TraspasoRecibirLinea for every line. They are fixed once when
        ' PrecioTraspaso gives a value of 0 or more; otherwise they are looked up again for each
        ' line's PLU.
        Dim slPrecioBasico, slTipoIVA As Decimal
        ' Passed to PedirComensalesDestino. It then chooses between the repeated covers request
        ' and a single request.
        Dim bdLaComandaDestinoEstabaVacia As Boolean
        ' Filled by TraspasoRecibirLinea in the per-line path and forwarded to SaveOrderHeader for
        ' the same line.
        Dim LineaWeblinkDestino As Integer

        ' The transfer runs only while IsPrinting holds. It is checked again after saving, where
        ' False sends the terminal straight to its next sale.
        If Not IsPrinting Then Exit Sub

        ' Only bar and table orders can be transferred.
        If _orderType <> ModTiposTpv.TiposComanda.Barra AndAlso _orderType <> ModTiposTpv.TiposComanda.Mesa Then Exit Sub

        If _configuration.SistemaDeTrabajo(IsHandy) = ModTiposTpv.SistemasDeTrabajo.Tarifador Then Exit Sub

        If Not ConfigContext.TieneSerieMesas Then Exit Sub

        ' Table numbers outside 1 to 999 end the call without a message, for example 0 or 1000.
        If mesaDestino <= 0 OrElse mesaDestino > 999 Then Exit Sub

        ' Selecting every line counts as a whole-order transfer, with the whole-order checks and
        ' header merge. For example, picking all 4 of 4 lines takes this path, not the per-line
        ' one. A lone Nothing element or NumeroLineas = 1 does the same.
        Dim edTodasLasLineas As Boolean = lineasSeleccionadas Is Nothing OrElse CurrentOrder.NumeroLineas = 1 OrElse (lineasSeleccionadas.Length = 1 AndAlso lineasSeleccionadas(0) Is Nothing) OrElse lineasSeleccionadas.Length = CurrentOrder.Lineas_NumeroRegistros(1)
        ' This is also True when the single element is Nothing. It later chooses how rejections
        ' are reported and which notification follows the move.
        Dim bdUnaSolaLinea As Boolean = lineasSeleccionadas IsNot Nothing AndAlso lineasSeleccionadas.Length = 1

        ' These arrays start as Nothing and only grow through AnyadirAlArray and
        ' AgregarLineaArray. Nothing therefore means "no entries", and the checks further down
        ' rely on that.
        Dim DgVentasNormales() As DsComandas.Comandas_LineasRow = Nothing
        Dim DgVentasNoAdmitidas() As DsComandas.Comandas_LineasRow = Nothing
        Dim DgMotivosVentasNoAdmitidas() As String = Nothing
        ' Keeps only the most recent rejection reason. It is shown on its own when a single line
        ' was selected.
        Dim DsMotivoVentaNoAdmitida As String = ""

        ' An order already invoiced through Weblink cannot be moved, whether whole or in part.
        If CurrentOrder.Cabecera.ComandaFacturada_Weblink Then
            MessageBoxError(Traduc(23155), False, False)
            Exit Sub
        End If

        ' In the whole-order case, each blocking condition shows its message and returns before
        ' any destination is opened.
        If edTodasLasLineas Then
            If CurrentOrder.Cabecera.Regalo Then
                MessageBoxError(Traduc(9250), False, False)
                Exit Sub
            End If
            If _configuration.HasJalterix AndAlso CurrentOrder.Cabecera.Codigo_Cliente_Jalterix > 0 Then
                MessageBoxError(Traduc(14157), False, False)
                Exit Sub
            End If
            If CurrentOrder.TieneLineasServidor Then
                MessageBoxError(Traduc(14156), False, False)
                Exit Sub
            End If
            If CurrentOrder.Cabecera.Personal Then
                MessageBoxError(Traduc(9251), False, False)
                Exit Sub
            End If
            If CurrentOrder.PagosCubrenTotal Then
                MessageBoxError(Traduc(21401), False, False)
                Exit Sub
            End If

        Else
            ' Moving part of an order is allowed only from a table order. Bar orders can move only
            ' as a whole.
            If _orderType <> ModTiposTpv.TiposComanda.Mesa Then
                MessageBoxError(Traduc(9252), False, False)
                Exit Sub
            End If

            ' Each selected line is either rejected with a reason or queued as normal.
            ' DgMotivosVentasNoAdmitidas stays index-aligned with DgVentasNoAdmitidas, and the
            ' report below relies on that. Gift and staff lines are checked before PagosCubrenTotal, so they
            ' are recorded instead of stopping the transfer.
            For Each lin As DsComandas.Comandas_LineasRow In lineasSeleccionadas

                ' The loyalty-reward test comes before the plain gift test, so reward lines get
                ' their own message.
                If lin.Regalo AndAlso lin.LoyaltyId.Length > 0 Then
                    DsMotivoVentaNoAdmitida = "NO ES POSIBLE TRASPASAR ESTA LÍNEA PORQUE PERTENECE A UNA RECOMPENSA DE FIDELIZACIÓN."
                    zRutinas.AnyadirAlArray(DgMotivosVentasNoAdmitidas, DsMotivoVentaNoAdmitida)
                    Order2.AgregarLineaArray(DgVentasNoAdmitidas, lin)
                ElseIf lin.Regalo Then
                    DsMotivoVentaNoAdmitida = Traduc(9254)
                    zRutinas.AnyadirAlArray(DgMotivosVentasNoAdmitidas, DsMotivoVentaNoAdmitida)
                    Order2.AgregarLineaArray(DgVentasNoAdmitidas, lin)
                ElseIf lin.Personal Then
                    DsMotivoVentaNoAdmitida = Traduc(9255)
                    zRutinas.AnyadirAlArray(DgMotivosVentasNoAdmitidas, DsMotivoVentaNoAdmitida)
                    Order2.AgregarLineaArray(DgVentasNoAdmitidas, lin)
                ElseIf CurrentOrder.PagosCubrenTotal Then
                    MessageBoxError(Traduc(21402), False, False)
                    Exit Sub
                Else
                    Order2.AgregarLineaArray(DgVentasNormales, lin)
                End If
            Next

        End If

        ' For a table order the salon defaults to OrderNumber. The same value is compared with
        ' salonDestino later to tell whether the target is in another salon.
        If _orderType = ModTiposTpv.TiposComanda.Mesa AndAlso salonDestino = 0 Then
            salonDestino = OrderNumber
        End If


        ' A table that EsMesaDelSalon does not accept ends the call without a message.
        If Not EsMesaDelSalon(mesaDestino, salonDestino) Then Exit Sub

        ' With several matching rows, _tableSelector chooses and may ask to abort. One row gives
        ' its Codigo. Otherwise SalonPorDefecto supplies the salon.
        If _orderType <> ModTiposTpv.TiposComanda.Mesa AndAlso salonDestino = 0 AndAlso Not _configuration.TrabajaConUnSoloSalon(salonDestino, LinePrices) Then

            Dim seVaA_CrearUnaNuevaCuenta As Boolean = False
            Dim dtMesasBarra As DataTable = _configuration.SalonesConMesa(LinePrices, mesaDestino)
            ' K counts the salons returned for this table number. Several salons defer to
            ' _tableSelector, and exactly one salon is taken from its Codigo column.
            Dim K As Integer = dtMesasBarra.Select.Length

            If K > 1 Then
                ' When no selector is attached, salonDestino and the abort flag stay as they are,
                ' so the default salon below applies.
                If _tableSelector IsNot Nothing Then _tableSelector.Invoke(dtMesasBarra, salonDestino, seVaA_CrearUnaNuevaCuenta)

            ElseIf K = 1 Then
                salonDestino = dtMesasBarra.Rows(0)("Codigo")

            End If

            If seVaA_CrearUnaNuevaCuenta Then Exit Sub

            If salonDestino = 0 Then
                salonDestino = _configuration.SalonPorDefecto(LinePrices)
            End If
        End If
        ' This last fallback applies to any order type. If the value is still 0, the transfer
        ' cannot go ahead.
        If salonDestino = 0 Then salonDestino = OrderNumber

        If salonDestino = 0 Then Exit Sub

        ' The destination is recorded before the check for the same table, so even a move to the
        ' current place is remembered.
        RecordarDestino(salonDestino, mesaDestino)
        ' Moving to the same salon and table is a no-op.
        If CurrentOrder.Cabecera.Salon_Barra = salonDestino AndAlso CurrentOrder.Cabecera.Numero_Referencia = mesaDestino Then Exit Sub
        ' The destination must pass DestinoNoSeFactura, or the call returns.
        If Not DestinoNoSeFactura(New Decimal(mesaDestino), New Decimal(salonDestino)) Then Exit Sub

        ' When absc() holds on a handheld, only tables 1 to 3 are accepted; table 4 is refused
        ' with a message.
        If AppConfiguration.absc() AndAlso IsHandy AndAlso mesaDestino > 3 Then
            MessageBoxError(Traduc(9256), False, False)
            Exit Sub
        End If

        If edTodasLasLineas Then
            Dim DsMensaje As String

            ' AndAlso binds tighter than OrElse, so this reads (Mesa AndAlso another salon) OrElse
            ' Not TrabajaConVariosSalones(). The salon appears in the question only in that case.
            If _orderType = ModTiposTpv.TiposComanda.Mesa AndAlso salonDestino <> OrderNumber OrElse Not _configuration.TrabajaConVariosSalones() Then
                DsMensaje = String.Format(Traduc(9257), mesaDestino, salonDestino)
            Else
                DsMensaje = String.Format(Traduc(9259), mesaDestino)
            End If


            ' Any answer other than Yes cancels before the destination is opened.
            If MessageBoxPregunta(DsMensaje, MessageBoxButtons.YesNo, System.Windows.Forms.DialogResult.Yes) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
        End If


        ' Comprobamos si la mesa de destino aun existe 
        If salonDestino <> OrderNumber AndAlso _configuration.ObtenerSalon(salonDestino, LinePrices) Is Nothing Then
            MessageBoxError(String.Format(Traduc(9935), salonDestino), False, False)
            Exit Sub
        End If


        Dim DsDebeSer As String = ""
        ' Opens the destination order object. DsDebeSer collects the text to show if AbrirComanda
        ' fails.
        Dim TpvAlQueTranferir As New Order2(True, True, True, True, True, True, True, True, True)


        ' The destination is always opened as a table order, using the price type for table
        ' opening, even when the source is a bar order.
        If Not TpvAlQueTranferir.AbrirComanda(ModTiposTpv.TiposComanda.Mesa, salonDestino, mesaDestino, TerminalNumber, _sessionDate, TerminalId, TipoPrecioApertura(ModTiposTpv.TiposComanda.Mesa), DsDebeSer) Then
            MessageBoxError(DsDebeSer, False, False)
            Exit Sub
        ElseIf TpvAlQueTranferir.Cabecera.Personal Then
            DsDebeSer = Traducs.Traducs.Traduc(21592)
            MessageBoxError(DsDebeSer, False, False)
            TpvAlQueTranferir.LiberarBloqueo()
            Exit Sub
        Else

            ' Set only when the user accepts moving the source customer to a destination that has
            ' none. It later triggers CopiarCliente and the RelacionesPublicas capture.
            Dim bdPedirValidacion As Boolean = False


            Dim dg As DialogResult
            ' The customer question is asked only for whole-order moves where the source has a
            ' customer that differs from the destination's customer.
            If edTodasLasLineas AndAlso CurrentOrder.Cabecera.Codigo_Cliente > 0 AndAlso CurrentOrder.Cabecera.Codigo_Cliente <> TpvAlQueTranferir.Cabecera.Codigo_Cliente Then

                dg = MessageBoxPregunta(Traduc(9261), MessageBoxButtons.YesNoCancel, System.Windows.Forms.DialogResult.Yes)
                ' Cancel releases the destination that AbrirComanda opened.
                If dg = System.Windows.Forms.DialogResult.Cancel Then
                    TpvAlQueTranferir.LiberarBloqueo()
                    Exit Sub

                ElseIf dg = System.Windows.Forms.DialogResult.Yes Then

                    ' The destination already has a customer, so a second warning asks for
                    ' confirmation before going on.
                    If TpvAlQueTranferir.Cabecera.Codigo_Cliente > 0 Then
                        DsDebeSer = Traduc(9262) & vbNewLine & Traduc(4171)
                        dg = MessageBoxPregunta(DsDebeSer, MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.DialogResult.Yes)
                        If dg = System.Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                    Else
                        bdPedirValidacion = True
                    End If
                End If
            End If

            Dim bdPasarAlCliente_Market As Boolean = False
            ' This flag is read only in the whole-order path, where it triggers CopiarMarketplace.
            If CurrentOrder.Cabecera.Market = -9999 AndAlso TpvAlQueTranferir.Cabecera.Market <> -9999 Then
                bdPasarAlCliente_Market = True
            End If

            ' Lin is the destination sub-table receiving the lines. A -1 from ElegirSubmesaDestino means one past
            ' the value of MayorSubmesa().
            Dim Lin As Integer = 1

            ' The sub-table prompt appears only when the destination has more than one. For
            ' example, a -1 result with MayorSubmesa 3 sends the lines to sub-table 4.
            If TpvAlQueTranferir.TieneVariasSubmesas Then
                If Not ElegirSubmesaDestino(Lin, TpvAlQueTranferir, False, True, False, True) Then Exit Sub
                If Lin = -1 Then Lin = TpvAlQueTranferir.MayorSubmesa() + 1
            End If
            ' A bar source leaves combined and halves modes before its lines move.
            If _orderType = ModTiposTpv.TiposComanda.Barra Then
                ActivarModoCombinado(False)
                ActivarModoMitades(False)
            End If

            ' Surcharge and tip handling, and the discount source priority below, depend on the
            ' destination's TieneLineas being False.
            Dim bdSePuedePasarEl_Recargo_De_Propina As Boolean = Not TpvAlQueTranferir.TieneLineas

            ' A bar source has its waiter assigned to the destination table and sub-table.
            If _orderType <> ModTiposTpv.TiposComanda.Mesa Then
                AsignarCamareroMesa(TpvAlQueTranferir, Lin, salonDestino)
            End If

            ' Covers are asked only for a bar source whose destination has no covers and when PedirComensalesDestino
            ' holds.
            If _orderType <> ModTiposTpv.TiposComanda.Mesa AndAlso TpvAlQueTranferir.Cabecera.Comensales <= 0 AndAlso PedirComensalesDestino(salonDestino, bdLaComandaDestinoEstabaVacia) Then

                Dim bdLaSeleccionCars_estuvo_Bien As Boolean = False
                Dim ComensalesEstimados, SeleccionCars_ As Integer

                ' Comensales is at most 0 on this branch, so the estimate works out to 0; for
                ' example, -1 becomes 0.
                ComensalesEstimados = System.Math.Max(TpvAlQueTranferir.Cabecera.Comensales, 0)

                ' For an empty destination, the request repeats until it returns a non-zero count
                ' or marks the selection as done.
                If bdLaComandaDestinoEstabaVacia Then

                    Do While SeleccionCars_ = 0 AndAlso Not bdLaSeleccionCars_estuvo_Bien
                        If _coversRequester IsNot Nothing Then _coversRequester.Invoke(SeleccionCars_, ComensalesEstimados, bdLaSeleccionCars_estuvo_Bien, bdLaComandaDestinoEstabaVacia)
                    Loop

                Else

                    If _coversRequester IsNot Nothing Then _coversRequester.Invoke(SeleccionCars_, ComensalesEstimados, bdLaSeleccionCars_estuvo_Bien, bdLaComandaDestinoEstabaVacia)

                End If


                If Not bdLaSeleccionCars_estuvo_Bien Then
                    TpvAlQueTranferir.AsignarComensales(SeleccionCars_)
                    GuardarComensalesDestino(TpvAlQueTranferir, Lin, salonDestino)
                End If
            End If

            ' TraspasoRecibirLinea adds one entry per received line. The last entry gives the
            ' destination line number, and the whole list goes to EnviarTraspasoLineas.
            Dim LineasBarra As New List(Of CapaDatosCocina.ICocina.InfoTrapaso.LinTraspaso)

            ' Locked before any line moves. The lock is released only after Grabar.
            TpvAlQueTranferir.BloquearComanda()

            ' A result of 0 or more fixes the values for every line. A negative result, for
            ' example -1, switches to per-line lookups at each line.
            Dim d_PlazosDeEntrega As Decimal = PrecioTraspaso(ModTiposTpv.TiposComanda.Mesa)
            If d_PlazosDeEntrega >= 0 Then
                slPrecioBasico = d_PlazosDeEntrega
                slTipoIVA = IvaTraspaso(ModTiposTpv.TiposComanda.Mesa)
            End If

            ' Run once with the source and once with the destination, before any line moves.
            Monitor.__n00503d1e7c120998dfee0de4(CurrentOrder, Me._orderType, Me.OrderNumber, False)
            Monitor.__n1090827925b547e3aeaf9c6b(TpvAlQueTranferir)

            If Not edTodasLasLineas Then

                ' This is Nothing when every selected line was rejected. Nothing moves then, but
                ' the rejection report below is still shown.
                If DgVentasNormales IsNot Nothing Then

                    Dim RecargoTotal As Decimal

                    For Each Lin2 As DsComandas.Comandas_LineasRow In DgVentasNormales

                        ' The line is released from its parked state against the destination table
                        ' before the destination receives it.
                        DesaparcarLinea(Lin2, TpvAlQueTranferir.Cabecera.Mesa)
                        ' When abnl() holds, RelacionesPublicas is cleared on every line that is
                        ' not an Entrada.
                        If AppConfiguration.abnl() AndAlso Not Lin2.Entrada Then
                            Lin2.RelacionesPublicas = 0
                        End If

                        If d_PlazosDeEntrega < 0 Then
                            slPrecioBasico = _configuration.CodigoIvaArticulo(Lin2.PLU, GetCurrentPriceList())
                            slTipoIVA = _configuration.PorcentajeIvaArticulo(Lin2.PLU, GetCurrentPriceList())
                        End If

                        ' In a partial move every line goes to sub-table Lin, whatever its own
                        ' Submesa was.
                        TpvAlQueTranferir.TraspasoRecibirLinea(CurrentOrder, Lin2, CurrentOrder.Cabecera.IVA_Incluido, slPrecioBasico, slTipoIVA, Lin, LineasBarra, -1D, LineaWeblinkDestino)


                        ' LineasBarra is created with New, so the count decides here. The last
                        ' entry pairs the source line with the destination line it became.
                        If LineasBarra IsNot Nothing And LineasBarra.Count > 0 Then
                            Monitor.__n204aba6ed3039360c2304cca(Lin2.Linea, LineasBarra(LineasBarra.Count - 1).LinDestino, Lin)
                        End If

                        ' The relay is told about each line, with both headers' ids, salons,
                        ' tables and line numbers, before the line leaves the source.
                        AppSettingsHolder.Instancia.Relay.SaveOrderHeader(CurrentOrder.Cabecera.IdWeblink, TpvAlQueTranferir.Cabecera.IdWeblink, Convert.ToInt32(CurrentOrder.Cabecera.Salon_Barra), Convert.ToInt32(TpvAlQueTranferir.Cabecera.Salon_Barra), Convert.ToInt32(CurrentOrder.Cabecera.Mesa), Convert.ToInt32(TpvAlQueTranferir.Cabecera.Mesa), Convert.ToInt32(Lin2.Linea), LineaWeblinkDestino)
                        CurrentOrder.QuitarLinea(Lin2)
                    Next

                    ' 5.3 Traspaso del Recargo_Total y el Recargo_De_Pct.
                    If bdSePuedePasarEl_Recargo_De_Propina Then
                        ' A partial transfer never carries the source surcharge. Only a positive
                        ' salon surcharge from RecargoSalon is applied.
                        RecargoTotal = _configuration.RecargoSalon(salonDestino)
                        ' Only a positive salon value is applied; 0 or a negative value leaves the
                        ' destination surcharge untouched.
                        If RecargoTotal > 0 Then
                            TpvAlQueTranferir.AsignarRecargoSalon(RecargoTotal)
                        End If
                    End If
                End If

            Else
                Dim AnyadirTiposDeIva_Desdoblados As Boolean = False

                ' The question appears only when the destination is empty and the source has
                ' several sub-tables. Yes keeps each line's own Submesa in the loop below.
                If bdSePuedePasarEl_Recargo_De_Propina AndAlso
                   CurrentOrder.TieneVariasSubmesas AndAlso
                    MessageBoxPregunta(Traduc(20920), MessageBoxButtons.YesNo, System.Windows.Forms.DialogResult.Yes) = DialogResult.Yes Then
                    AnyadirTiposDeIva_Desdoblados = True
                End If

                ' The source is totalled before its header values are read for the merge.
                TotalizarOrigen(CurrentOrder, TpvAlQueTranferir.Cabecera.Mesa)

                Dim Comensales As Decimal = TpvAlQueTranferir.Cabecera.Comensales + CurrentOrder.Cabecera.Comensales
                ' The tips of both orders are added, for example 2 + 3 = 5, and the sum goes to
                ' [mod] after the lines move.
                Dim Propina As Decimal = TpvAlQueTranferir.Cabecera.Propina + CurrentOrder.Cabecera.Propina

                ' 5.2 Traspaso del Recargo_Total y el Recargo_De_Pct.

                Dim Recargo_De_Pct As Boolean = TpvAlQueTranferir.Cabecera.Recargo_De_Pct
                Dim Recargo As Decimal


                ' Surcharge priority: the destination's own percentage or total comes first. If
                ' that is zero and surcharges may pass, the salon value from RecargoSalon is used as a
                ' percentage. If still zero, the source's fixed total is used. For example,
                ' destination 0 and RecargoSalon 10 gives 10 %; RecargoSalon 0 and source total 5 gives a fixed 5.
                If Recargo_De_Pct Then
                    Recargo = TpvAlQueTranferir.Cabecera.Recargo_Pct

                Else
                    Recargo = TpvAlQueTranferir.Cabecera.Recargo_Total
                End If

                If bdSePuedePasarEl_Recargo_De_Propina AndAlso Recargo = 0 Then
                    Recargo = _configuration.RecargoSalon(salonDestino)
                    Recargo_De_Pct = Recargo > 0
                End If
                ' Second fallback: the source's fixed total is used as a fixed amount, never as a
                ' percentage.
                If bdSePuedePasarEl_Recargo_De_Propina AndAlso Recargo = 0 Then
                    Recargo = CurrentOrder.Cabecera.Recargo_Total
                    Recargo_De_Pct = False
                End If


                ' 3.2 Traspaso del Dto_Total y el Dto_De_Pct. TIENEN PRIORIDAD LOS QUE VIENEN DE LA MESA ORIGEN
                Dim Dto_De_Pct As Boolean = False
                Dim Dto As Decimal

                ' For an empty destination the source discount is copied as it is. Otherwise a
                ' destination percentage wins, and two fixed amounts are added, for example 3 + 2
                ' = 5. A destination with no discount at all leaves Dto at 0, which is not a
                ' percentage.
                If bdSePuedePasarEl_Recargo_De_Propina Then
                    If CurrentOrder.Cabecera.Dto_De_Pct Then
                        Dto_De_Pct = CurrentOrder.Cabecera.Dto_De_Pct
                        Dto = CurrentOrder.Cabecera.Dto_Pct
                    Else
                        Dto_De_Pct = CurrentOrder.Cabecera.Dto_De_Pct
                        Dto = CurrentOrder.Cabecera.Dto_Total
                    End If
                Else
                    If TpvAlQueTranferir.Cabecera.Dto_De_Pct Then
                        Dto_De_Pct = TpvAlQueTranferir.Cabecera.Dto_De_Pct
                        Dto = TpvAlQueTranferir.Cabecera.Dto_Pct
                    Else
                        If TpvAlQueTranferir.Cabecera.Dto_Total > 0 Then
                            If Not CurrentOrder.Cabecera.Dto_De_Pct AndAlso CurrentOrder.Cabecera.Dto_Total > 0 Then
                                Dto_De_Pct = TpvAlQueTranferir.Cabecera.Dto_De_Pct
                                Dto = CurrentOrder.Cabecera.Dto_Total + TpvAlQueTranferir.Cabecera.Dto_Total
                            Else
                                Dto_De_Pct = TpvAlQueTranferir.Cabecera.Dto_De_Pct
                                Dto = TpvAlQueTranferir.Cabecera.Dto_Total
                            End If
                        End If
                    End If
                End If

                ' Filled only when bdPedirValidacion holds and is passed to CopiarCliente.
                Dim EbeInternoAsociado As Decimal = 0

                ' Lines are read from the array that Select returns rather than from the table,
                ' because QuitarLinea removes each row from CurrentOrder inside this loop.
                Dim r() As DataRow = CurrentOrder.Lin(1).Select()
                For i As Integer = 0 To r.Length - 1
                    Dim Lin2 As DsComandas.Comandas_LineasRow = r(i)

                    ' With abnl() and a customer being moved, RelacionesPublicas is kept and
                    ' captured. Otherwise it is cleared on lines that are not Entrada.
                    If AppConfiguration.abnl() Then
                        If bdPedirValidacion Then
                            ' EbeInternoAsociado ends up holding the value of the last line
                            ' visited, which CopiarCliente receives.
                            EbeInternoAsociado = Lin2.RelacionesPublicas
                        Else
                            If Not Lin2.Entrada Then Lin2.RelacionesPublicas = 0
                        End If
                    End If
                    If d_PlazosDeEntrega < 0 Then
                        slPrecioBasico = _configuration.CodigoIvaArticulo(Lin2.PLU, GetCurrentPriceList())
                        slTipoIVA = _configuration.PorcentajeIvaArticulo(Lin2.PLU, GetCurrentPriceList())
                    End If


                    If AnyadirTiposDeIva_Desdoblados Then
                        TpvAlQueTranferir.TraspasoRecibirLinea(CurrentOrder, Lin2, CurrentOrder.Cabecera.IVA_Incluido, slPrecioBasico, slTipoIVA, Lin2.Submesa, LineasBarra, -1D, 0)
                    Else
                        TpvAlQueTranferir.TraspasoRecibirLinea(CurrentOrder, Lin2, CurrentOrder.Cabecera.IVA_Incluido, slPrecioBasico, slTipoIVA, Lin, LineasBarra, -1D, 0)
                    End If


                    If LineasBarra IsNot Nothing And LineasBarra.Count > 0 Then
                        Monitor.__n204aba6ed3039360c2304cca(Lin2.Linea, LineasBarra(LineasBarra.Count - 1).LinDestino, Lin)
                    End If

                    ' The row is removed from the source only after the destination has received
                    ' it.
                    CurrentOrder.QuitarLinea(Lin2)
                Next

                ' Covers are added together, for example 4 at the destination plus 2 from the
                ' source gives 6. The source header still holds its covers after its lines are
                ' removed.
                TpvAlQueTranferir.AsignarComensales(TpvAlQueTranferir.Cabecera.Comensales + CurrentOrder.Cabecera.Comensales)

                ' A negative line total flips the sign of the surcharge, for example a total of
                ' -20 with a surcharge of 5 gives -5.
                If TpvAlQueTranferir.Cabecera.Total_Lineas < 0 Then
                    Recargo = Recargo * -1
                End If
                TpvAlQueTranferir.AsignarRecargo(Recargo, Recargo_De_Pct)
                TpvAlQueTranferir.AsignarDescuento(Dto, Dto_De_Pct)
                TpvAlQueTranferir.[mod](Propina)


                If bdPedirValidacion Then

                    TpvAlQueTranferir.CopiarCliente(CurrentOrder.Cabecera.Codigo_Cliente, CurrentOrder.Cabecera.Nombre_Cliente, CurrentOrder.Cabecera.Nombre_Fiscal_Largo, CurrentOrder.Cabecera.SubCliente, CurrentOrder.Cabecera.Nombre_SubCliente, CurrentOrder.Cabecera.Direccion_Entrega,
                                          CurrentOrder.Cabecera.CP_Cliente, CurrentOrder.Cabecera.Poblacion_Cliente, CurrentOrder.Cabecera.Provincia_Cliente, CurrentOrder.Cabecera.Pais_Cliente, CurrentOrder.Cabecera.Tel_Fijo_Cliente, CurrentOrder.Cabecera.Tel_Movil_Cliente,
                                          CurrentOrder.Cabecera.Email_Cliente, CurrentOrder.Cabecera.CIF_Cliente, CurrentOrder.Cabecera.TipoDocumento_Cliente, CurrentOrder.Cabecera.PaisResidencia_Cliente, EbeInternoAsociado, CurrentOrder.Cabecera.Codigo_Cliente_Pago)

                End If
                If bdPasarAlCliente_Market Then TpvAlQueTranferir.CopiarMarketplace(CurrentOrder.Cabecera)

                ' Kitchen order number, turn and cancellation reference are inherited only when
                ' the destination has none (0 or less).
                If TpvAlQueTranferir.Cabecera.Num_Comanda_Cocina <= 0 Then
                    TpvAlQueTranferir.Cabecera.Num_Comanda_Cocina = CurrentOrder.Cabecera.Num_Comanda_Cocina
                End If

                If TpvAlQueTranferir.Cabecera.SuTurno <= 0 Then
                    TpvAlQueTranferir.Cabecera.SuTurno = CurrentOrder.Cabecera.SuTurno
                End If

                If TpvAlQueTranferir.Cabecera.NumeroReferenciaAnulaciones <= 0 Then
                    TpvAlQueTranferir.Cabecera.NumeroReferenciaAnulaciones = CurrentOrder.Cabecera.NumeroReferenciaAnulaciones
                End If

                ' This Monitor call is made only when the source is a table order.
                If _orderType = ModTiposTpv.TiposComanda.Mesa Then
                    Monitor.__n6ce853c83e9d762f8c51a53d(Me, TpvAlQueTranferir, Lin)
                End If

                ' A whole-order move notifies the relay once with the totals. A partial move
                ' notified it per line through SaveOrderHeader instead.
                AppSettingsHolder.Instancia.Relay.SaveOrderTotals(CurrentOrder.Cabecera.IdWeblink, TpvAlQueTranferir.Cabecera.IdWeblink, Convert.ToInt32(CurrentOrder.Cabecera.Salon_Barra), Convert.ToInt32(TpvAlQueTranferir.Cabecera.Salon_Barra), Convert.ToInt32(CurrentOrder.Cabecera.Mesa), Convert.ToInt32(TpvAlQueTranferir.Cabecera.Mesa))

            End If

            ' The destination is re-totalled on both paths, even when no line moved.
            TpvAlQueTranferir.TotalizarComanda_Ajustes()

            If DgVentasNoAdmitidas IsNot Nothing Then
                ' With a single selected line, the reason stored while classifying it is shown as
                ' it is.
                If bdUnaSolaLinea Then
                    If Not String.IsNullOrEmpty(DsMotivoVentaNoAdmitida) Then
                        MessageBoxError(DsMotivoVentaNoAdmitida, False, False)
                    End If
                ElseIf DgVentasNoAdmitidas.Length = 1 Then
                    ' A single rejected line among several selected is shown with its Descripcion
                    ' and reason through format text 17430.
                    MessageBoxError(String.Format(Traduc(17430), DgVentasNoAdmitidas(0).Descripcion, DgMotivosVentasNoAdmitidas(0)), False, False)
                Else
                    DsMotivoVentaNoAdmitida = Traduc(17431)
                    ' Builds one message with a "Descripcion: reason" line per rejection, using
                    ' the index alignment of the two arrays.
                    For i As Integer = 0 To DgVentasNoAdmitidas.Length - 1
                        Dim RR_Lin As DsComandas.Comandas_LineasRow = DgVentasNoAdmitidas(i)
                        DsMotivoVentaNoAdmitida = DsMotivoVentaNoAdmitida & vbNewLine & String.Format("{0}: {1}", RR_Lin.Descripcion, DgMotivosVentasNoAdmitidas(i))
                    Next

                    MessageBoxError(DsMotivoVentaNoAdmitida, False, False)

                End If
            End If

            ' The follow-up runs only if something moved, meaning either a whole-order move or at
            ' least one accepted line.
            If edTodasLasLineas OrElse DgVentasNormales IsNot Nothing Then

                ' Sends the move to Monitor with the waiter, the sub-table and the collected
                ' LineasBarra entries.
                Monitor.EnviarTraspasoLineas(CurrentOrder, TpvAlQueTranferir, CurrentWaiter, Lin, LineasBarra.ToArray)

                ' AsignarReferenciaAnulaciones runs only when TieneLineas holds and no NumeroReferenciaAnulaciones is set.
                If TpvAlQueTranferir.TieneLineas And (TpvAlQueTranferir.Cabecera.NumeroReferenciaAnulaciones <= 0) Then
                    TpvAlQueTranferir.AsignarReferenciaAnulaciones(SettingsHeaderValidator.SiguienteReferenciaAnulaciones())
                End If

                ' The destination is saved before its lock is released.
                TpvAlQueTranferir.Grabar(False, True, True, True)

                TpvAlQueTranferir.LiberarBloqueo()

                ' When IsPrinting no longer holds, the source's saved order is deleted and the
                ' ticket and scale display are reset. The next sale is then prepared and the
                ' method returns without further notifications.
                If Not IsPrinting Then
                    CurrentOrder.BorrarComandaGuardada()
                    TicketPrinter.FinalizarTicket()

                    ScaleLock.BalanzaPC_InicializarDisplayBalanza()

                    ' Combined mode survives only when the order is split and the terminal is set
                    ' not to turn it off on closing a ticket.
                    PrepararSiguienteVenta(IsSplit AndAlso _configuration.TerminalSettings.NoDesactivar_Combinado_AL_Cerrar_Ticket, False, False, False, Nothing)
                    Exit Sub
                End If

                ' A single-line move raises QuantityChanged. Otherwise _linesHandler receives the
                ' rejected lines, which may be Nothing.
                If bdUnaSolaLinea Then
                    RaiseEvent QuantityChanged()
                Else
                    If _linesHandler IsNot Nothing Then _linesHandler.Invoke(DgVentasNoAdmitidas)
                End If

                ' LicenseKey, when present, receives the source order after the move.
                If LicenseKey IsNot Nothing Then LicenseKey.EnviarComanda(CurrentOrder)
            End If
        End If

    End Sub
#End Region

End Class
