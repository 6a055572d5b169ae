' Splits an order and bills it in parts. BillOrder works in a loop: on each pass a line-adding
' handler picks a part. That part is then settled, or its lines are moved to another table or
' sub-table, until the handler accepts, the lines run out or a move ends the work. DivideBill gets
' a whole set of tickets from a split handler in one call and then settles or moves each ticket in
' turn. Both methods use the same checks, work on an extracted sub-table when the order is
' prepaid, and save and lock the order before touching lines. Both end by notifying the kitchen
' and calling PrepararSiguienteVenta.
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports Traducs

Partial Public Class OrderEntry
    Implements IDisposable, IEmisorMensajes, IProveedorDisenyosImpresion

#Region "Declares"

    ''' <summary>
    ''' Delegate called when a BillOrder pass ends with the handler accepting the part. It receives
    ''' the order total including tip, rounded by FPrecioParaTotal, and PrepaidAmount. When it is
    ''' Nothing, the notice is skipped.
    ''' </summary>
    Private _totalChangedHandler As TotalShownHandler

    ''' <summary>
    ''' Delegate called with the new _submesaNumber after BillOrder moves a part's lines into a new
    ''' sub-table of CurrentOrder. When it is Nothing, the notice is skipped.
    ''' </summary>
    Private _subtableChangedHandler As IndexActionHandler

#End Region

    ''' <summary>
    ''' Bills the current order, or the prepaid sub-table, one part per loop pass. Variables
    ''' declared outside the loop, such as documentType and the amounts, keep their values between
    ''' passes and go back into the handler on the next pass.
    ''' </summary>
    Private Sub BillOrder()
        Dim isSubtable As Boolean = False
        ' When IsPrepaid is set, order becomes the extracted sub-table and not CurrentOrder.
        ' isSubtable then decides whether the sub-table is restored, whether tables are released
        ' and whether MoverSubmesa is applied.
        Dim order As Order2 = CurrentOrder
        If IsPrepaid Then
            order = CurrentOrder.ExtraerSubmesa(_submesaNumber)
            isSubtable = True
        End If
        ' An order with no lines, or an empty extracted sub-table, leaves the method without any
        ' message.
        If order.TieneLineas Then
            Dim bolPuedeRealizarAccion As Boolean
            Dim terminal As Integer
            Dim kitchenNumber As Integer
            Dim salon As Decimal
            Dim reference As Decimal
            Dim commandType As TiposComanda
            Dim documentType As TiposDocumento
            Dim invoiced As Boolean
            Dim movedLines As Boolean
            Dim finished As Boolean
            Dim doInvoice As Boolean
            Dim linkTables As Boolean
            Dim netAmount As Decimal
            Dim vatAmount As Decimal
            Dim surchargeAmount As Decimal
            ' Only order types 0 and 1 are handled here. Any other _orderType makes the method do
            ' nothing.
            If ((_orderType = 0) OrElse (_orderType = 1)) Then
                ' The checks run in order and the first failing one shows its message and stops.
                ' Only when all of them pass does PuedeFacturarPorPartes decide whether billing
                ' goes on.
                If ComprobarImporteMaximoComanda(order) = False Then
                    ' Traduc(9905) and Traduc(22691) are joined by a blank line into one format
                    ' string. The configured maximum billing amount fills its placeholder.
                    MessageBoxError(String.Format(Traduc(9905) & vbCrLf + vbCrLf + Traduc(22691), zDecimales.bDecPrecioParaTotal(AppState.GeneralParams.ImporteMaximoFacturarComanda)), False, False)
                ElseIf order.Cabecera.ComandaFacturada_Weblink Then
                    MessageBoxError(Traduc(23155), False, False)
                ElseIf ArticleSelection.IsEnabled Then
                    MessageBoxError(Traduc(9401), False, False)
                ElseIf order.Cabecera.Regalo Then
                    MessageBoxError(Traduc(9402), False, False)
                ElseIf order.TieneLineasAparcadas Then
                    MessageBoxError(Traduc(13779), False, False)
                ElseIf order.PagosCubrenTotal Then
                    MessageBoxError(Traduc(21403), False, False)
                ElseIf PuedeFacturarPorPartes(order) Then
                    Dim canProceed As Boolean = True
                    ComprobarEnviadaCocina(order, canProceed)
                    ' The question is asked only on a handheld when ComprobarEnviadaCocina cleared canProceed.
                    ' Answering No stops billing.
                    If Not IsHandy OrElse canProceed OrElse MessageBoxPregunta(Traduc(14844), Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.DialogResult.No) <> Windows.Forms.DialogResult.No Then
                        ' The order must be saved before it is split. Locking, deselecting and
                        ' discarding the pending line happen only after a successful save, so a
                        ' failed save leaves the screen state untouched.
                        If GuardarAntesDeDividir(order) Then
                            CurrentOrder.BloquearComanda()
                            DeseleccionarLinea()
                            DescartarLineaPendiente()
                            Dim monitorKey As String = ""
                            ' Header values are read before the loop because the loop may copy a
                            ' backup over CurrentOrder or delete the saved order. The kitchen
                            ' notice after the loop uses these captured values.
                            commandType = CurrentOrder.Cabecera.Tipo
                            ' The monitor key and terminal are read only when this Monitor check
                            ' returns True. Otherwise monitorKey stays empty and terminal stays 0.
                            If Monitor.__n2ef149c55017fc182f679350() Then
                                monitorKey = CurrentOrder.ClaveMonitor.ToString
                                terminal = CInt(CurrentOrder.Cabecera.Terminal)
                            End If
                            salon = CurrentOrder.Cabecera.Salon_Barra
                            reference = CurrentOrder.Cabecera.Numero_Referencia
                            kitchenNumber = CInt(CurrentOrder.Cabecera.Num_Comanda_Cocina)
                            Dim weblink As Integer = CurrentOrder.Cabecera.Weblink
                            Dim weblinkId As String = CurrentOrder.Cabecera.IdWeblink
                            documentType = 0
                            invoiced = False
                            movedLines = False
                            finished = False
                            Do
                                ' A fresh backup is made on every pass. For TiposComanda.Comanda
                                ' it is a full copy of CurrentOrder as it stood at the start of
                                ' that pass; for other types it stays an empty Order2.
                                Dim backup As New Order2(False, False, False, False, False, False, False, False, False)
                                If _orderType = TiposComanda.Comanda Then
                                    backup = New Order2(True, True, True, True, True, True, True, True, True)
                                    zDatos.CopiaMto(backup, CurrentOrder)
                                End If
                                ' bolPuedeRealizarAccion starts True. With no line-adding handler
                                ' the first pass reaches the accept branch and the loop ends.
                                bolPuedeRealizarAccion = True
                                Dim sale As SalesDocumentBase = New AnonymousLoyaltyAccount()
                                Dim newOrder As New Order2(True, True, True, True, True, True, True, True, True)
                                ' Copying the field into a local before the Nothing check means
                                ' the delegate invoked is the same one that was checked.
                                Dim addingHandler As LineAddingHandler = _lineAddingHandler
                                If addingHandler IsNot Nothing Then
                                    ' The handler gets the order, an empty newOrder to fill with
                                    ' the chosen part, the sale document and the results of the
                                    ' last settlement. Its outputs drive the rest of the pass.
                                    addingHandler.Invoke(order, newOrder, doInvoice, linkTables, sale, bolPuedeRealizarAccion, documentType, netAmount, vatAmount, surchargeAmount)
                                End If
                                ' While bolPuedeRealizarAccion is True, the handler has accepted
                                ' without taking a part. The total is reported and the loop ends
                                ' with nothing settled or moved.
                                If bolPuedeRealizarAccion Then
                                    Dim totalHandler As TotalShownHandler = _totalChangedHandler
                                    If totalHandler IsNot Nothing Then
                                        totalHandler.Invoke(zDecimales.FPrecioParaTotal(CurrentOrder.Cabecera.Total_Con_Propina), PrepaidAmount)
                                    End If
                                    finished = True
                                Else
                                    ' For a prepaid sub-table, the extracted lines are put back
                                    ' into CurrentOrder before the part is settled or moved.
                                    If isSubtable Then CurrentOrder.RestaurarSubmesa(_submesaNumber, order)
                                    ' A part that is not invoiced is moved instead. Settlement
                                    ' that fails also falls back to moving the lines.
                                    Dim moveLines As Boolean = Not doInvoice
                                    Monitor.__nd920626070a55e8d5189725e(CurrentOrder)
                                    If doInvoice Then
                                        ' SettleOrder gets a zero amount and ticket index -1. If
                                        ' it fails, DeshacerCierreParte undoes the partial close
                                        ' of newOrder.
                                        If Not SettleOrder(newOrder, Decimal.Zero, sale, -1, False) Then
                                            DeshacerCierreParte(newOrder)
                                            moveLines = True
                                        Else
                                            invoiced = True
                                            ' The document type and the net, VAT and surcharge
                                            ' amounts of the sale just made are kept, so the
                                            ' handler sees them on the next pass.
                                            documentType = _lastSale._documentType
                                            netAmount = _lastSale._net
                                            vatAmount = _lastSale._vat
                                            surchargeAmount = _lastSale._surcharge
                                        End If
                                        ' When order.TieneLineas turns False after lines were taken, the
                                        ' loop ends.
                                        If order.TieneLineas = False Then
                                            finished = True
                                            If isSubtable = False Then
                                                ' The joined table is released and the saved order
                                                ' deleted when nothing was moved back, or when the
                                                ' table separation setting is not 1. A non-subtable
                                                ' order that has run out of lines needs both.
                                                If moveLines = False OrElse AppState.GeneralParams.EnSeparacionDeMesas_Tpv <> 1 Then
                                                    LiberarMesaUnida(CurrentOrder.Cabecera.Salon_Barra, CurrentOrder.Cabecera.Numero_Referencia, True)
                                                    CurrentOrder.BorrarComandaGuardada()
                                                    RefrescarPantallas(False, False)
                                                End If
                                            End If
                                        End If
                                    End If
                                    If moveLines Then
                                        ' For _orderType 1 the separation setting picks the
                                        ' target. With 0 the lines go to another table chosen by
                                        ' the user; with any other value they go to a new
                                        ' sub-table of the same order.
                                        If _orderType = 1 Then
                                            If AppState.GeneralParams.EnSeparacionDeMesas_Tpv = 0 Then
                                                Dim newTable As Decimal
                                                newTable = CDec(ElegirMesaDestino(OrderNumber, True))
                                                ' ElegirMesaDestino returning zero or less means no
                                                ' table was chosen. The error is shown and the loop
                                                ' ends.
                                                If newTable <= 0 Then
                                                    MessageBoxError(Traduc(9404), False, False)
                                                    finished = True
                                                    bolPuedeRealizarAccion = True
                                                Else
                                                    ' newOrder is re-keyed to the chosen table under the
                                                    ' current order number and terminal, and then saved
                                                    ' as its own order.
                                                    newOrder.CambiarClavePrincipal(newOrder.Cabecera.Tipo, OrderNumber, newTable, TerminalNumber)
                                                    ' MoverSubmesa(1, -1) is applied only when the new table
                                                    ' differs from the current one.
                                                    If isSubtable AndAlso Not (newTable = _tableNumber) Then
                                                        newOrder.MoverSubmesa(1, -1)
                                                    End If
                                                    newOrder.Grabar(False, True, True, True)
                                                    ' With linkTables the new table is joined to
                                                    ' OrderNumber. Otherwise the table is only marked as
                                                    ' occupied.
                                                    If linkTables Then AddJoinedTable(CInt(newTable), OrderNumber)
                                                    ' The original table is released when the main
                                                    ' order, not a sub-table, has no lines left. The
                                                    ' salon and reference captured before the loop are
                                                    ' used here.
                                                    If Not isSubtable = True AndAlso order.TieneLineas = False Then LiberarMesaUnida(salon, reference, True)
                                                    If Not linkTables Then MarcarMesaOcupada(CInt(newTable), CInt(newOrder.Cabecera.Salon_Barra), True, 0)
                                                End If
                                            Else
                                                ' The new sub-table number is one above MayorSubmesa. If MayorSubmesa
                                                ' is 2, the lines go to sub-table 3.
                                                Dim subtable As Integer = CurrentOrder.MayorSubmesa + 1
                                                For Each rwLinAct In newOrder.Lin(1).Select
                                                    Dim row As CapaDatos.DsComandas.Comandas_LineasRow = rwLinAct
                                                    zDatos.CopiaDataRow(CurrentOrder.Lin(1).NewRow, row)
                                                    row.Linea = CurrentOrder.Lineas_MaximoValorEntero(1, "") + 1
                                                    row.Submesa = subtable
                                                    zDatos.CopiaDataRowEnTabla(CurrentOrder.Lin(1), row)
                                                Next
                                                ' Totals are recalculated after the rows are added
                                                ' and before newOrder's payments are merged. The
                                                ' order then reflects both lines and payments.
                                                CurrentOrder.TotalizarComanda_Ajustes()
                                                Monitor.__nd920626070a55e8d5189725e(CurrentOrder)
                                                CurrentOrder.AgregarPagosComanda(newOrder.Lin(9))
                                                _submesaNumber = subtable
                                                Dim subtableHandler As IndexActionHandler = _subtableChangedHandler
                                                If subtableHandler IsNot Nothing Then
                                                    subtableHandler.Invoke(_submesaNumber)
                                                End If
                                            End If
                                            ' After a move to a table or sub-table the loop always
                                            ' ends, and movedLines triggers the kitchen notice and
                                            ' next-sale setup.
                                            finished = True
                                            movedLines = True
                                        Else
                                            ' CurrentOrder returns to its state before this pass,
                                            ' and the loop repeats until PagosCubrenTotal is set.
                                            zDatos.CopiaMto(CurrentOrder, backup)
                                            Monitor.__nd920626070a55e8d5189725e(CurrentOrder)
                                            ' The backup restores lines but not newOrder's
                                            ' payments, so those are added on top. The pass
                                            ' repeats until payments cover the total.
                                            CurrentOrder.AgregarPagosComanda(newOrder.Lin(9))
                                            If CurrentOrder.PagosCubrenTotal = True Then finished = True
                                        End If
                                    End If
                                End If
                            Loop Until finished
                            ' The refresh, kitchen notice and next-sale setup run only if at least
                            ' one part was invoiced or moved. Otherwise the order stays as the
                            ' loop left it.
                            If invoiced OrElse movedLines Then
                                If invoiced Then
                                    RefreshPendingItems()
                                    RefreshScreen()
                                End If
                                If invoiced OrElse movedLines Then
                                    ' The monitor call uses the key, kitchen number, terminal and
                                    ' salon captured before the loop.
                                    If Monitor.__n2ef149c55017fc182f679350() Then Monitor.__nbddb71a2a0af6d29d915a821(monitorKey, kitchenNumber, terminal, salon)
                                    AvisarCocinaDivision(commandType, kitchenNumber, False)
                                End If
                                ' In read-only mode for order type 1, the pending and other
                                ' screens are refreshed when lines were invoiced but not moved.
                                If movedLines = False AndAlso IsReadOnly = True AndAlso _orderType = 1 Then
                                    RefreshPendingScreens(False, False)
                                    RefrescarPantallas(False, False)
                                End If
                                ' The combined mode is kept after closing only if the order is
                                ' split and the terminal setting tells it not to switch combined
                                ' mode off.
                                Dim keepCombined As Boolean = IsSplit AndAlso _configuration.TerminalSettings.NoDesactivar_Combinado_AL_Cerrar_Ticket
                                PrepararSiguienteVenta(keepCombined, invoiced, False, False, Nothing)
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Splits a bar order into several tickets in one step. Each non-empty ticket is settled, or
    ''' its lines are moved to a table or sub-table. The new table or sub-table numbers are then
    ''' reported in one message.
    ''' </summary>
    Private Sub DivideBill()
        Dim isSubtable As Boolean = False
        Dim order As Order2 = CurrentOrder
        If IsPrepaid Then
            order = CurrentOrder.ExtraerSubmesa(_submesaNumber)
            isSubtable = True
        End If
        ' Only TiposComanda.Barra orders with lines are divided. Every other case leaves at once.
        If order.TieneLineas AndAlso _orderType = TiposComanda.Barra Then
            'REGION VALIDACIONES
            If ComprobarImporteMaximoComanda(order) = False Then
                MessageBoxError(String.Format(Traduc(9905) & vbCrLf + vbCrLf + Traduc(22691), zDecimales.bDecPrecioParaTotal(AppState.GeneralParams.ImporteMaximoFacturarComanda)), False, False)
            ElseIf order.Cabecera.ComandaFacturada_Weblink Then
                MessageBoxError(Traduc(23155), False, False)
            ElseIf ArticleSelection.IsEnabled Then
                MessageBoxError(Traduc(9393), False, False)
            ElseIf order.Cabecera.Regalo Then
                MessageBoxError(Traduc(9394), False, False)
            ElseIf order.TieneLineasAparcadas Then
                MessageBoxError(Traduc(13778), False, False)
            ElseIf order.PagosCubrenTotal Then
                MessageBoxError(Traduc(21404), False, False)
            ElseIf PuedeFacturarPorPartes(order) = True Then
                Dim canProceed As Boolean = True
                ComprobarEnviadaCocina(order, canProceed)
                ' Nothing is locked or changed unless GuardarAntesDeDividir succeeds.
                If GuardarAntesDeDividir(order) = True Then
                    CurrentOrder.BloquearComanda()
                    DeseleccionarLinea()
                    DescartarLineaPendiente()
                    Dim monitorKey As String = ""
                    Dim terminal As Integer
                    Dim commandType As TiposComanda
                    Dim salon As Decimal
                    commandType = CurrentOrder.Cabecera.Tipo
                    If Monitor.__n2ef149c55017fc182f679350() Then
                        monitorKey = CurrentOrder.ClaveMonitor.ToString
                        terminal = CInt(CurrentOrder.Cabecera.Terminal)
                        salon = CurrentOrder.Cabecera.Salon_Barra
                    End If
                    Dim kitchenNumber As Integer = CInt(CurrentOrder.Cabecera.Num_Comanda_Cocina)
                    Dim weblink As Integer = CurrentOrder.Cabecera.Weblink
                    Dim weblinkId As String = CurrentOrder.Cabecera.IdWeblink
                    ' cancelled starts True, so with no split handler, or one that leaves it True,
                    ' nothing is deleted or billed.
                    Dim cancelled As Boolean = True
                    Dim doInvoice As Boolean
                    Dim linkTables As Boolean
                    ' These one-slot arrays are placeholders that the handler fills. sales and
                    ' ticketIndexes may be shorter than splitOrders, which is why each index is
                    ' checked before use.
                    Dim splitOrders(0) As Order2
                    Dim sales(0) As SalesDocumentBase
                    Dim ticketIndexes(0) As Decimal
                    Dim splitHandler As LinesSplitHandler = _linesSplitHandler
                    If splitHandler IsNot Nothing Then
                        splitHandler.Invoke(order, splitOrders, doInvoice, linkTables, sales, ticketIndexes, cancelled)
                    End If
                    If cancelled = False Then
                        ' The original is cleared before the tickets are processed. The whole
                        ' order deletes its saved copy; a sub-table is removed from CurrentOrder
                        ' and the totals are recalculated.
                        If isSubtable = False Then
                            CurrentOrder.BorrarComandaGuardada()
                        Else
                            CurrentOrder.QuitarSubmesa(_submesaNumber)
                            CurrentOrder.TotalizarComanda_Ajustes()
                        End If
                        Monitor.__nd920626070a55e8d5189725e(CurrentOrder)
                        If splitOrders.Length > 0 Then
                            Dim ticketNumbers() As String = Nothing ' quito el slot, para que me diga con  Nothing (null) que no hay ningún ticket metido en el array
                            Dim invoiced As Boolean = False
                            For index = 0 To splitOrders.Length - 1
                                Dim splitOrder As Order2 = splitOrders(index)
                                ' A ticket with no lines is skipped. It neither settles nor counts
                                ' as a ticket in the message.
                                If splitOrder.TieneLineas Then
                                    ' Each ticket starts with an anonymous sale. When sales has no
                                    ' entry for this index, the anonymous sale is the one settled.
                                    Dim sale As SalesDocumentBase = New AnonymousLoyaltyAccount()
                                    Dim ticketIndex As Integer
                                    If index <= sales.Length - 1 Then
                                        If sales(index) IsNot Nothing AndAlso sales(index).IsEnabled Then
                                            ' If an earlier ticket already carries an enabled sale
                                            ' with the same BaseAmount, this ticket gets the one
                                            ' from LoyaltyAccountFactory.LoadDocument. If that result is
                                            ' not enabled, sales(index) is used.
                                            For previous = 0 To index - 1
                                                If sales(previous) IsNot Nothing AndAlso sales(previous).IsEnabled AndAlso sales(previous).IsEnabled AndAlso sales(index).IsEnabled AndAlso (sales(previous).BaseAmount = sales(index).BaseAmount) Then
                                                    sale = LoyaltyAccountFactory.LoadDocument(sales(index).BaseAmount)
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                        If sale.IsEnabled = False Then sale = sales(index)
                                    End If
                                    ticketIndex = -1
                                    ' A ticket with no matching entry in ticketIndexes is settled
                                    ' with index -1.
                                    If index <= ticketIndexes.Length - 1 Then ticketIndex = CInt(ticketIndexes(index))
                                    PrepararParte(splitOrder)
                                    Dim moveLines As Boolean
                                    moveLines = Not doInvoice
                                    If doInvoice Then
                                        ' A failed settlement undoes the partial close and moves
                                        ' the ticket's lines instead. invoiced becomes True if at
                                        ' least one ticket settles.
                                        If Not SettleOrder(splitOrder, 0, sale, ticketIndex, False) Then
                                            DeshacerCierreParte(splitOrder)
                                            moveLines = True
                                        Else
                                            invoiced = True
                                        End If
                                    End If
                                    If moveLines Then
                                        ' With the division setting at 0, each moved ticket goes
                                        ' to a table; with any other value it goes to a new
                                        ' sub-table of CurrentOrder.
                                        If AppState.GeneralParams.EnDivisionDeMesas_Tpv = 0 Then
                                            Dim newTable As Decimal
                                            newTable = CDec(_tableNumber)
                                            ' The first ticket that moves lines keeps the current
                                            ' table number, and only later ones ask ElegirMesaDestino for a new
                                            ' table. ticketNumbers stays Nothing until the first
                                            ' ticket is recorded, so it also marks the first
                                            ' ticket. With three tickets in this mode, the first
                                            ' stays on _tableNumber and the second and third get
                                            ' new tables.
                                            If ticketNumbers IsNot Nothing Then newTable = CDec(ElegirMesaDestino(OrderNumber, True))
                                            If newTable <= 0 Then
                                                MessageBoxError(Traduc(9398), False, False)
                                                ' When no table is chosen, the method ends at once.
                                                ' The kitchen notice, the ticket message and
                                                ' PrepararSiguienteVenta do not run for this or
                                                ' later tickets.
                                                Exit Sub
                                            Else
                                                ' A ticket becomes a separate saved order unless a
                                                ' prepaid sub-table would land on the current table.
                                                ' In that case its lines are merged back into
                                                ' CurrentOrder.
                                                If isSubtable = False OrElse newTable <> _tableNumber Then
                                                    splitOrder.CambiarClavePrincipal(splitOrder.Cabecera.Tipo, OrderNumber, newTable, TerminalNumber)
                                                    ' MoverSubmesa(1, -1) is applied only when the ticket lands
                                                    ' on a table other than the current one.
                                                    If Not (newTable = _tableNumber) Then
                                                        splitOrder.MoverSubmesa(1, -1)
                                                    End If
                                                    splitOrder.Grabar(False, True, True, True)
                                                Else
                                                    For Each rwLinAct In splitOrder.Lin(1).Select
                                                        Dim row As CapaDatos.DsComandas.Comandas_LineasRow = rwLinAct
                                                        ' Each line is received with the ticket's
                                                        ' VAT-included flag and its own VAT code, rate and
                                                        ' sub-table.
                                                        CurrentOrder.TraspasoRecibirLinea(splitOrder, row, splitOrder.Cabecera.IVA_Incluido, row.Codigo_IVA, row.IVA, row.Submesa)
                                                    Next
                                                    Monitor.__nd920626070a55e8d5189725e(CurrentOrder)
                                                End If
                                                ' The array grows by one slot for each moved ticket.
                                                ' With two numbers recorded, the upper bound 1
                                                ' becomes 2 and the new number goes into slot 2.
                                                If ticketNumbers Is Nothing Then
                                                    ReDim ticketNumbers(0)
                                                Else
                                                    ReDim Preserve ticketNumbers(ticketNumbers.GetUpperBound(0) + 1)
                                                End If
                                                ticketNumbers(ticketNumbers.GetUpperBound(0)) = newTable.ToString
                                                If linkTables Then AddJoinedTable(CInt(newTable), OrderNumber)
                                            End If
                                        Else
                                            ' The lines of each ticket go to the sub-table one
                                            ' above MayorSubmesa. They are renumbered after the highest
                                            ' existing line so line numbers stay unique.
                                            Dim subtable As Integer = CurrentOrder.MayorSubmesa + 1
                                            ' CurrentOrder can be empty here after its saved copy
                                            ' was deleted earlier in this method. It is reopened
                                            ' with the current type, number, table, terminal,
                                            ' session date and opening price type before lines are
                                            ' added.
                                            If CurrentOrder.HayDatos = False Then CurrentOrder.AbrirComanda(_orderType, OrderNumber, _tableNumber, TerminalNumber, _sessionDate, TerminalId, TipoPrecioApertura(_orderType), "")
                                            For Each rwLinAct In splitOrder.Lin(1).Select
                                                Dim sourceRow As CapaDatos.DsComandas.Comandas_LineasRow = rwLinAct
                                                Dim row As CapaDatos.DsComandas.Comandas_LineasRow = CurrentOrder.Lin(1).NewRow
                                                zDatos.CopiaDataRow(row, sourceRow)
                                                row.Linea = CurrentOrder.Lineas_MaximoValorEntero(1, "") + 1
                                                row.Submesa = subtable
                                                zDatos.CopiaDataRowEnTabla(CurrentOrder.Lin(1), row)
                                            Next
                                            CurrentOrder.TotalizarComanda_Ajustes()
                                            Monitor.__nd920626070a55e8d5189725e(CurrentOrder)
                                            ' Each ticket's payments are added after its lines, so
                                            ' the new sub-table carries both.
                                            CurrentOrder.AgregarPagosComanda(splitOrder.Lin(9))
                                            If ticketNumbers Is Nothing Then
                                                ReDim ticketNumbers(0)
                                            Else
                                                ReDim Preserve ticketNumbers(ticketNumbers.GetUpperBound(0) + 1)
                                            End If
                                            ticketNumbers(ticketNumbers.GetUpperBound(0)) = subtable.ToString
                                        End If
                                    End If
                                End If
                            Next
                            If invoiced Then
                                RefreshPendingItems()
                                RefreshScreen()
                            End If
                            ' The kitchen is notified once after all tickets, with values captured
                            ' before any of them were processed.
                            If Monitor.__n2ef149c55017fc182f679350() Then Monitor.__nbddb71a2a0af6d29d915a821(monitorKey, kitchenNumber, terminal, salon)
                            AvisarCocinaDivision(commandType, kitchenNumber, False)
                            If isSubtable = False AndAlso order.TieneLineas = False Then LiberarMesaUnida(OrderNumber, _tableNumber, True)
                            If ticketNumbers IsNot Nothing AndAlso ticketNumbers.Length > 0 Then

                                Dim ticketList As String
                                Dim message, lastTicket As String
                                message = ""

                                ' With one ticket the message names that single number. With
                                ' several, the last one is named apart from the rest. The table
                                ' mode messages also include OrderNumber.
                                Select Case ticketNumbers.Length
                                    Case 1
                                        ticketList = ticketNumbers(0)
                                        lastTicket = ""
                                        If AppState.GeneralParams.EnDivisionDeMesas_Tpv = 0 Then
                                            message = String.Format(Traduc(9399), ticketList, OrderNumber)
                                        Else
                                            message = String.Format(Traduc(20446), ticketList)
                                        End If
                                    Case Else
                                        'REGION ORDENACION sino en el mensaje sale la cifra mayor al final
                                        Array.Sort(ticketNumbers)
                                        lastTicket = ticketNumbers(ticketNumbers.GetUpperBound(0))
                                        ' The new length equals the old upper bound, so the last
                                        ' element is dropped. It is already held in lastTicket.
                                        ' With "3", "5", "7" the list reads "3, 5" and lastTicket
                                        ' is "7".
                                        Call Array.Resize(ticketNumbers, ticketNumbers.GetUpperBound(0) - 1 + 1)
                                        'ENDREGION
                                        ticketList = Join(ticketNumbers, ", ")
                                        If AppState.GeneralParams.EnDivisionDeMesas_Tpv = 0 Then
                                            message = String.Format(Traduc(9400), ticketList, lastTicket, OrderNumber)
                                        Else
                                            message = String.Format(Traduc(20447), ticketList, lastTicket)
                                        End If
                                End Select
                                MostrarAviso(message, False)
                            End If
                            'si completo todas las lineas de todas las comandas las junto en una
                            If isSubtable = True OrElse (AppState.GeneralParams.EnDivisionDeMesas_Tpv = 1 AndAlso order.TieneLineas) Then
                                Dim firstSubtable As Integer = 0
                                ' The sub-table to start from is MayorSubmesa when NumeroSubmesas is 1, otherwise 0.
                                If CurrentOrder.NumeroSubmesas = 1 Then
                                    firstSubtable = CurrentOrder.MayorSubmesa
                                End If
                                ' When SeleccionarSubmesa succeeds, the final PrepararSiguienteVenta call is skipped.
                                If SeleccionarSubmesa(firstSubtable, False, True, True) Then
                                    GoTo Salto
                                End If
                            End If

                            Dim keepCombined As Boolean
                            keepCombined = IsSplit AndAlso _configuration.TerminalSettings.NoDesactivar_Combinado_AL_Cerrar_Ticket
                            PrepararSiguienteVenta(keepCombined, invoiced, False, False, Nothing) 'hay que seguir en el TPV despues de separar tickets, porque al ir a tomar el total de la comanda, hay error xq apunta a una comanda nula
                        End If
                    End If
                End If
            End If
        End If

' Reached by GoTo only after SeleccionarSubmesa succeeds; every other path to this label falls
' through to the end of the method.
Salto:
    End Sub


    ''' <summary>
    ''' Declared WithEvents, so methods with a Handles clause on this field follow whatever instance
    ''' is assigned to it. Assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents ActiveOrderContext As DeviceSession2

#Region "Eventos"

    ''' <summary>
    ''' Listeners attach with AddHandler or a Handles clause. Raising an event that has no listeners
    ''' does nothing.
    ''' </summary>
    Public Event OrderOpened3 As OrderOpenedHandler

    Public Event OrderClosed2 As OrderClosedHandler

    Public Event LinesChanged As DecimalTableCheckHandler

    Public Event DiscountApplied3 As BackHandler

    Public Event PaymentRegistered As NextHandler

    ''' <summary>
    ''' Its handler type is ApplyHandler, so listeners must match that delegate's signature and not
    ''' one named after the split.
    ''' </summary>
    Public Event SplitCompleted As ApplyHandler

    Public Event MergeCompleted As MergeCompletedHandler

    Public Event TableChanged2 As DateRefHandler

    Public Event PrintRequested As PrintRequestedHandler

    Public Event ErrorRaised2 As ErrorRaisedHandler

    Public Event ClientChanged As AmountRequestHandler

    ''' <summary>
    ''' Typed as ReleaseHandler. Its arguments follow that delegate, not the event's name.
    ''' </summary>
    Public Event SubtableCreated As ReleaseHandler

    Public Event InvoiceIssued As InvoiceIssuedHandler

    Public Event CancelRequested As CancelRequestedHandler

    Public Event ReceiptPrinted2 As ReceiptPrintedHandler

    Public Event StockUpdated As AppointmentHandler

    Public Event ConfirmRequested As AmountAcceptHandler

    Public Event ItemRemoved2 As DatedAmountHandler

    Public Event DeliveryStarted As DeliveryStartedHandler

    Public Event DeliveryCompleted As DeliveryCompletedHandler

    Public Event TicketRefreshed As AmountMessageHandler

    ''' <summary>
    ''' The last of the order events. Like the others, it fixes only the delegate type that
    ''' listeners must match.
    ''' </summary>
    Public Event SessionEnded2 As CounterCheckHandler

#End Region

End Class
